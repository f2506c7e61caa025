' Modal notice shown before printing a 1094-C, reminding the user to mark the Authoritative
' Transmittal; the label text is built when the form loads. The caller passes the host view model
' and optionally a filer, and RecipId and msgResult are public for the caller to use. Print sets
' msgResult to True and closes. Update sets it to False, closes the notice and the host's forms,
' reloads the host's data and filers, then shows a 1095-B DataList for RecipId, reusing an open
' DataList if there is one.
Option Strict On
Option Explicit On


Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Friend Class Print1094Cmsg
    Inherits System.Windows.Forms.Form


    Private _CurrMdiHostVm As MdiHostVM
    Private _SelectedFiler As FilerVm
    Private _SelectedIrsForm As IrsFormType
    ''' <summary>
    ''' Recipient key held as text; cmdUpdate_Click converts it to Integer for the DataList and also
    ''' stores it as the selected recipient name.
    ''' </summary>
    Public RecipId As String


    Public Property CurrMdiHostVm As MdiHostVM
        Get
            Return _CurrMdiHostVm
        End Get
        Set(value As MdiHostVM)
            _CurrMdiHostVm = value
        End Set
    End Property


    Public Property SelectedFiler() As FilerVm
        Get
            Return _SelectedFiler
        End Get
        Set(value As FilerVm)
            _SelectedFiler = value
        End Set
    End Property

    Public Property SelectedIrsForm As IrsFormType
        Get
            Return _SelectedIrsForm
        End Get
        Set(value As IrsFormType)
            _SelectedIrsForm = value
        End Set
    End Property

    ''' <summary>
    ''' True when the user chose Print and False after Update; it stays False until a button is
    ''' clicked.
    ''' </summary>
    Public msgResult As Boolean

    Public Sub New(currentMdiHostVm As MdiHostVM, Optional currentFiler As FilerVm = Nothing)
        CurrMdiHostVm = currentMdiHostVm
        SelectedFiler = currentFiler

        InitializeComponent()

    End Sub


    Private Sub frmACAmsg_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        AuthoritativeContent()
    End Sub

    Private Sub AuthoritativeContent()

        lblAuthoritative.Text = "You have selected to print a 1094-C.  Please make sure to mark this form "

        lblAuthoritative.Text = lblAuthoritative.Text & "as the ""Authoritative Transmittal"" on line 19 "
        lblAuthoritative.Text = lblAuthoritative.Text & "and complete lines 20 and 21 if this is the only 1094-C form "
        lblAuthoritative.Text = lblAuthoritative.Text & "you will be submitting for this employer." & vbNewLine & vbNewLine
        lblAuthoritative.Text = lblAuthoritative.Text & "If you are submitting more than one 1094-C form for "
        lblAuthoritative.Text = lblAuthoritative.Text & "this employer, make sure at least one and only one of "
        lblAuthoritative.Text = lblAuthoritative.Text & "the 1094-C's submitted is marked as the "
        lblAuthoritative.Text = lblAuthoritative.Text & """Authoritative Transmittal."""
    End Sub

    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        msgResult = False
        Dim WidthValue As Integer = 1080
        Dim HeightValue As Integer = 635
        Me.Close()
        MdiHost.CloseForms()
        ' Reloaded after the host's forms are closed and before the DataList is looked up or
        ' created.
        CurrMdiHostVm.GetData()
        CurrMdiHostVm.GetFilers()
        Dim existingForm = DirectCast(MdiHost.MdiChildren.FirstOrDefault(Function(f) f.[GetType]() Is DataList.GetType()), DataList)

        If existingForm IsNot Nothing Then
            ' A DataList already on the 1095-B form only gets focus. One on another form type is
            ' removed from the host's owned forms, then resized and shown below as it is.
            If existingForm.SelectedIrsForm = IrsFormType.ALE1095BForm Then
                existingForm.Focus()
                Exit Sub
            Else
                MdiHost.RemoveOwnedForm(existingForm)
            End If
        End If

        If existingForm Is Nothing Then
            ' CType needs RecipId to be numeric text, such as "12" becoming 12; other text throws.
            existingForm = New DataList(CurrMdiHostVm, IrsFormType.ALE1095BForm, CType(RecipId, Integer)) With {.MdiParent = MdiHost}
            MdiHost.picQuickHelp.Visible = False
            existingForm.selectdRecipName = RecipId

        End If

        Threading.Thread.Sleep(100)
        ' The fixed 1080 by 635 size applies to a reused or a new DataList alike.
        existingForm.Width = WidthValue
        existingForm.Height = HeightValue
        existingForm.Show()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        msgResult = True
        ' Closed first: under Mono only closing gives the other windows back from ShowDialog.
        Close()
        Dispose()
    End Sub

End Class

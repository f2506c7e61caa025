Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Payer and recipient list of one form type, beside the form's entry control. The left grid lists
''' recipients whose forms are not ready to file, the right one those that are; column 0 of both is
''' the recipient Id.
''' </summary>
Public Class DataList
    Private ReadOnly _currMdiHostVm As MdiHostVM
    Private ReadOnly _recipId As Integer

    Public Property SelectedIrsForm As IrsFormType
    Public Property SelectedFiler As FilerVm
    Public selectdRecipName As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal currentMdiHostVm As MdiHostVM, ByVal formType As IrsFormType)
        Me.New(currentMdiHostVm, formType, 0)
    End Sub

    Public Sub New(ByVal currentMdiHostVm As MdiHostVM, ByVal formType As IrsFormType, ByVal recipId As Integer)
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
        SelectedIrsForm = formType
        _recipId = recipId
    End Sub

    ''' <summary>
    ''' Refills both recipient grids for SelectedFiler and SelectedIrsForm.
    ''' </summary>
    Public Sub CollectingRecipients()
        Throw New NotImplementedException("Form entry")
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class

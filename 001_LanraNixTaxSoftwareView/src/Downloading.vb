Imports System.Net
Imports System.ComponentModel
Imports LanraNix.TaxSoftware.UpdateCheck
Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Stays open and refuses to close until the update checker reports the download complete.
''' </summary>
Public Class Downloading
    Inherits Form
    Private checker As UpdateChecker
    Public ByUser As Boolean = True
    Private _finished As Boolean = False
    Public CurrMdiHostVm As MdiHostVM = New MdiHostVM

    Public Sub New(Version As String, ProductId As Integer)
        MyBase.New()
        InitializeComponent()

        'this is the only form that should call this - presently. If other forms use this, have to add provate var to save the version no previously passed by the new() sub.
        checker = New UpdateChecker(Version, ProductId)
        AddHandler checker.DownloadProgressChanged, AddressOf DownloadProgressChanged
        AddHandler checker.DownloadFileCompleted, AddressOf DownloadFileCompleted

        'Start the update check in a background thread
        Try
            checker.PerformCheckAsynch()
        Catch ex As Exception
        End Try

    End Sub


    Private Sub Downloading_Load(sender As Object, e As EventArgs) Handles Me.Load
        Text = "Program update is currently downloaded"

    End Sub
    ''' <summary>
    ''' The form is shown only once the first progress report arrives, so a check that finds nothing
    ''' to download never displays it.
    ''' </summary>
    Private Sub DownloadProgressChanged(sender As Object, e As DownloadProgressChangedEventArgs)
        Show()
        'Report back current progress
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ' Percent of bytes received, so 250 of 1000 bytes sets the bar to 25.
        If e.TotalBytesToReceive > 0 Then
            ProgressBar1.Value = (e.BytesReceived / e.TotalBytesToReceive) * 100
        End If
        MdiHostVM.bUpdate = True

    End Sub
    Private Sub DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        ' Only a completion without user state ends the wait. The finished flag is set before
        ' Close so FormClosing lets this close through.
        If e.UserState Is Nothing Then
            ByUser = False
            Me._finished = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Every close, including one from the owner, is cancelled until the download has finished.
    ''' </summary>
    Private Sub Downloading_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If _finished Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

End Class

Imports System.ComponentModel
Imports System.Configuration
Imports System.IO
Imports System.Net

Namespace UpdateCheck

    ''' <summary>
    ''' Asks the update server (App.config setting UpdateServer: a URL or a folder relative to the
    ''' program) for the newest installer of a product. The server holds, per product id, a file
    ''' "&lt;productId&gt;.txt" naming the installer "&lt;name&gt;_&lt;version&gt;_&lt;md5&gt;.msi".
    ''' </summary>
    Public Class UpdateChecker

        Private ReadOnly _currentVersion As String
        Private ReadOnly _productId As Integer

        ''' <summary>
        ''' File name of a newer installer, or "".
        ''' </summary>
        Public Property NewVersionFile As String = String.Empty

        Public Event DownloadProgressChanged As DownloadProgressChangedEventHandler
        Public Event DownloadFileCompleted As AsyncCompletedEventHandler

        Public Sub New(currentVersion As String, productId As Integer)
            _currentVersion = currentVersion
            _productId = productId
        End Sub

        Private Shared Function ServerUri() As Uri
            Dim address = ConfigurationManager.AppSettings("UpdateServer")
            If String.IsNullOrEmpty(address) Then Return Nothing
            Dim uri As Uri = Nothing
            If Not Uri.TryCreate(address, UriKind.Absolute, uri) Then
                uri = New Uri(Path.Combine(ViewModel._BaseVM.ProgramDirectory, address))
            End If
            If Not uri.AbsoluteUri.EndsWith("/") Then uri = New Uri(uri.AbsoluteUri & "/")
            Return uri
        End Function

        ''' <summary>
        ''' Sets NewVersionFile to the server's installer when its version is above the current one.
        ''' </summary>
        Public Sub CheckNewVersion()
            NewVersionFile = String.Empty
            Try
                Dim server = ServerUri()
                If server Is Nothing Then Return
                Dim name As String
                Using client As New WebClient()
                    name = client.DownloadString(New Uri(server, _productId & ".txt")).Trim()
                End Using
                Dim parts = Path.GetFileNameWithoutExtension(name).Split("_"c)
                If parts.Length > 2 AndAlso New Version(parts(1)) > New Version(_currentVersion) Then
                    NewVersionFile = name
                End If
            Catch ex As Exception
                NewVersionFile = String.Empty
            End Try
        End Sub

        ''' <summary>
        ''' Downloads a newer installer into the Updates folder; the events are raised on the
        ''' calling (UI) thread.
        ''' </summary>
        Public Sub PerformCheckAsynch()
            CheckNewVersion()
            If NewVersionFile = String.Empty Then Return
            Dim target = Path.Combine(ViewModel._BaseVM.ProgramDirectory, "Updates", NewVersionFile)
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            Dim client As New WebClient()
            AddHandler client.DownloadProgressChanged, Sub(s, e) RaiseEvent DownloadProgressChanged(Me, e)
            AddHandler client.DownloadFileCompleted, Sub(s, e)
                                                         client.Dispose()
                                                         RaiseEvent DownloadFileCompleted(Me, e)
                                                     End Sub
            client.DownloadFileAsync(New Uri(ServerUri(), NewVersionFile), target)
        End Sub

    End Class

End Namespace

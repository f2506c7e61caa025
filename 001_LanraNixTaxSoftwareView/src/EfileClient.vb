Imports System.ServiceModel
Imports LanraNix.TaxSoftware.EfileService

''' <summary>
''' Ends an e-file service client after use: a faulted client is aborted, any other is closed, and
''' aborted if closing fails. Nothing (no client made yet) is passed over.
''' </summary>
Friend Module EfileClient
    Friend Sub CloseOrAbort(client As EfileServiceClient)
        If client Is Nothing Then Return
        If client.State = CommunicationState.Faulted Then
            client.Abort()
        Else
            Try
                client.Close()
            Catch
                client.Abort()
            End Try
        End If
    End Sub
End Module

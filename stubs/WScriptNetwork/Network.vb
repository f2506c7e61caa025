' Stand-in for the Windows Script Host COM object WScript.Network (only SetDefaultPrinter, used by Printers.vb).
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Namespace WScript

    ''' <summary>Found by CreateObject("WScript.Network"); sets the default print queue through CUPS.</summary>
    <ComVisible(True), ProgId("WScript.Network")>
    Public Class Network

        ''' <summary>Makes the named installed printer the default (lpoptions -d); an unknown name throws "There is no printer called ...".</summary>
        Public Sub SetDefaultPrinter(name As String)
            If Not PrinterSettings.InstalledPrinters.Cast(Of String)().Contains(name) Then
                Throw New ArgumentException("There is no printer called """ & name & """.")
            End If
            Dim info As New ProcessStartInfo("lpoptions", "-d """ & name & """") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
            Using p = Process.Start(info)
                Dim err = p.StandardError.ReadToEnd()
                p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                If p.ExitCode <> 0 Then Throw New InvalidOperationException(err)
            End Using
        End Sub
    End Class
End Namespace

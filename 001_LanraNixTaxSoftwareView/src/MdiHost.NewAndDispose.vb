' Builds the form's controls in the constructor through InitializeComponent, and on disposal
' releases the designer's component container before the base form's own cleanup.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

Partial Friend Class MdiHost
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public CurrMdiHostVm As New MdiHostVM
    Dim interval As Object = CType(86400000, Object)
    ''' <summary>
    ''' Joined once for the type, so every MdiHost instance shares this one path.
    ''' </summary>
    Private Shared updateScriptPath As String = Common.ConstantString.UpdateScriptFilePath & Common.ConstantString.UpdateScriptFileName

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Skipped when called from finalization (Disposing False), so other managed objects are
        ' not touched there.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

End Class

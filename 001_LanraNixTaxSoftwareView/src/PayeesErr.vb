Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' List of the rows an import refused.
''' </summary>
Public Class PayeesErr
    Private ReadOnly _currMdiHostVm As MdiHostVM

    Public Sub New(ByVal currentMdiHostVm As MdiHostVM)
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
    End Sub
End Class

Namespace ViewModel

    ''' <summary>
    ''' Declares no members; everything it offers comes from _BaseVM.
    ''' </summary>
    Public Class AboutThisSoftwareVM
        Inherits _BaseVM
    End Class

End Namespace

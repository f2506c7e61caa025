Namespace ViewModel

    ''' <summary>
    ''' View model of the unused CrystalViewer form; it has no members.
    ''' </summary>
    Public Class CrystalViewerVM

        Public Sub New()
        End Sub

    End Class

End Namespace

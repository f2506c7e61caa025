Namespace ViewModel

    ''' <summary>
    ''' The "E-File Here!" pop-up's "do not show again" choice.
    ''' </summary>
    Public Class EfileEncourageVm

        Public Sub New()
        End Sub

        Public Sub UpdateEfilePopUp()
            Throw New NotImplementedException("E-file: send forms")
        End Sub

    End Class

End Namespace

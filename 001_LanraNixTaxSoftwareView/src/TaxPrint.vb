Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Tax form printing: payer, recipients, form, copy and page orientation. The parameterless
''' constructor serves the default instance, which RollOverMsg reads.
''' </summary>
Public Class TaxPrint
    Private ReadOnly _currMdiHostVm As MdiHostVM
    Private ReadOnly _currentFiler As FilerVm
    Private ReadOnly _currentRecipient As RecipientVM

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal currentMdiHostVm As MdiHostVM, ByVal currentFiler As FilerVm, ByVal currentRecipient As RecipientVM)
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
        _currentFiler = currentFiler
        _currentRecipient = currentRecipient
    End Sub
End Class

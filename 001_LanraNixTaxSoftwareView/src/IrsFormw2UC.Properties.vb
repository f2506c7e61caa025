' Exposes the user control's labels as public WithEvents fields, and lets outside code read and
' replace the host view model the control keeps in a private field.
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.EfileService
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsFormw2UC
    Inherits UserControl

#Region "Properties"


    ''' <summary>
    ''' Because these fields are WithEvents, any Handles clauses for a label are attached to
    ''' whatever control the field holds. Assigning a new label moves those handlers to it, and
    ''' assigning Nothing detaches them.
    ''' </summary>
    Public WithEvents Label59 As Label
    Public WithEvents Label93 As Label
    Public WithEvents Label94 As Label
    Public WithEvents Label5 As Label
    Public WithEvents Label1 As Label
    Public WithEvents Label4 As Label
    Public WithEvents lblInstruction As Label
    Public WithEvents Label44 As Label
    Public WithEvents Label45 As Label
    Public WithEvents Label68 As Label
    Public WithEvents Label67 As Label
    Public WithEvents Label95 As Label
    Public WithEvents Label96 As Label
    Public WithEvents Label13 As Label
    Public WithEvents Label69 As Label
    Public WithEvents Label11 As Label
    Public WithEvents Label12 As Label
    Public WithEvents Label14 As Label
    Public WithEvents Label41 As Label
    Public WithEvents Label19 As Label
    Public WithEvents Label15 As Label
    Public WithEvents Label31 As Label
    Public WithEvents Label24 As Label
    Public WithEvents Label16 As Label
    Public WithEvents Label46 As Label

    Public Property CurrentMdiHostVm As MdiHostVM
        Get
            Return _currMdiHostVm
        End Get
        Set(value As MdiHostVM)
            ' The value is stored unchecked and no change notification is raised, so callers must
            ' re-read the property after replacing it.
            _currMdiHostVm = value
        End Set
    End Property

#End Region

End Class

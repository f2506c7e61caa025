Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsFormw2UC
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls directly. WithEvents ties any
    ''' Handles clause that names one of these fields to whatever instance the field holds right
    ''' now. Assigning a new control to the field moves those handlers off the old control and onto
    ''' the new one. Setting the field to Nothing leaves the handlers with no source.
    ''' </summary>
    Friend WithEvents lblSSNMessage As Global.System.Windows.Forms.Label
    Friend WithEvents lblTaxCount As Global.System.Windows.Forms.Label
    Friend WithEvents Label40 As Global.System.Windows.Forms.Label
    Friend WithEvents Label38 As Global.System.Windows.Forms.Label
    Friend WithEvents Label28 As Global.System.Windows.Forms.Label
    Friend WithEvents Label3 As Global.System.Windows.Forms.Label
    Friend WithEvents Label23 As Global.System.Windows.Forms.Label
    Friend WithEvents Label21 As Global.System.Windows.Forms.Label
    Friend WithEvents Label18 As Global.System.Windows.Forms.Label
    Friend WithEvents Label17 As Global.System.Windows.Forms.Label
    Friend WithEvents Label34 As Global.System.Windows.Forms.Label
    Friend WithEvents Label29 As Global.System.Windows.Forms.Label
    Friend WithEvents Label27 As Global.System.Windows.Forms.Label
    Friend WithEvents Label6 As Global.System.Windows.Forms.Label
    Friend WithEvents Label33 As Global.System.Windows.Forms.Label
    Friend WithEvents Label30 As Global.System.Windows.Forms.Label
    Friend WithEvents Label37 As Global.System.Windows.Forms.Label
    Friend WithEvents Label7 As Global.System.Windows.Forms.Label
    ''' <summary>
    ''' Each Panel is a container, so its child controls move with it, are clipped to its bounds and
    ''' are hidden when its Visible is False. Disposing a panel also disposes the controls inside
    ''' it. Moving a field between panels therefore changes both where it appears and when it is
    ''' shown.
    ''' </summary>
    Friend WithEvents Panel2 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel3 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel4 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel9 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel10 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel11 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel12 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel13 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel16 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel17 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel18 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel19 As Global.System.Windows.Forms.Panel
    Friend WithEvents Label8 As Global.System.Windows.Forms.Label
    Friend WithEvents Label22 As Global.System.Windows.Forms.Label
    Friend WithEvents Panel6 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel21 As Global.System.Windows.Forms.Panel
    Friend WithEvents Label42 As Global.System.Windows.Forms.Label
    Friend WithEvents Label43 As Global.System.Windows.Forms.Label
    Friend WithEvents Label2 As Global.System.Windows.Forms.Label
    Friend WithEvents lblFormYear As Global.System.Windows.Forms.Label
    Friend WithEvents Label53 As Global.System.Windows.Forms.Label
    Friend WithEvents Label54 As Global.System.Windows.Forms.Label
    Friend WithEvents Label47 As Global.System.Windows.Forms.Label
    Friend WithEvents Label39 As Global.System.Windows.Forms.Label
    Friend WithEvents Label55 As Global.System.Windows.Forms.Label
    Friend WithEvents Label56 As Global.System.Windows.Forms.Label
    Friend WithEvents Panel24 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel7 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel8 As Global.System.Windows.Forms.Panel
    Friend WithEvents Panel14 As Global.System.Windows.Forms.Panel
    ''' <summary>
    ''' A FlowLayoutPanel places its children one after another in its flow direction and wraps them
    ''' by default. Their order in its Controls collection, not their Location values, decides where
    ''' each one appears. Inserting, removing or reordering a child shifts every control that comes
    ''' after it.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel1 As Global.System.Windows.Forms.FlowLayoutPanel

    ''' <summary>
    ''' Both view-model references start as Nothing with each new instance, the same as BBEVM and
    ''' _VM.
    ''' </summary>
    Private _currMdiHostVm As MdiHostVM
    ''' <summary>
    ''' Neither view-model field is declared WithEvents, so no Handles clause can bind to their
    ''' events. Any handler attached with AddHandler stays on the old object after the field is
    ''' reassigned, unless it is first removed with RemoveHandler.
    ''' </summary>
    Private _currentRecipientVm As RecipientVM

    ''' <summary>
    ''' BBEVM is Nothing until assigned, so any member access on it before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private BBEVM As BaseBusinessEntityVm
    ''' <summary>
    ''' Both counters start at zero with each new instance of the control.
    ''' </summary>
    Private _readyFillNum As Integer
    ''' <summary>
    ''' Both counters are 32-bit signed Integers. With Visual Basic's default integer overflow
    ''' checking, incrementing one past Integer.MaxValue throws an OverflowException instead of
    ''' wrapping to a negative value.
    ''' </summary>
    Private _fillNum As Integer
    ''' <summary>
    ''' payerId is zero until assigned, so code reading it cannot tell an unset id from one set to
    ''' zero.
    ''' </summary>
    Private payerId As Integer
End Class

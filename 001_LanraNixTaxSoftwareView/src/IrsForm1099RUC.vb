Option Explicit On
Imports LanraNix.TaxSoftware.ViewModel
Imports System.IO.IsolatedStorage
Imports LanraNix.TaxSoftware.EfileService
Imports System.Security.Cryptography
Imports LanraNix.TaxSoftware.UpdateCheck
Imports LanraNix.TaxSoftware.Enums

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm1099RUC
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets methods of this class attach to each control's events through Handles
    ''' clauses, and Friend makes the controls reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here on types are written unqualified; no Imports line in this file names
    ''' System.Windows.Forms, so Label, Panel, CheckBox and TextBox resolve through project-level
    ''' imports.
    ''' </summary>
    Friend WithEvents Label42 As Label
    Friend WithEvents Panel20 As Panel
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Panel21 As Panel
    Friend WithEvents Label55 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Panel22 As Panel
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents chkIsFATCA As CheckBox
    Friend WithEvents lblEfileMsg As Label
    ''' <summary>
    ''' Each box name ends in 1 or 2, giving two parallel sets of state and local entries.
    ''' </summary>
    Friend WithEvents txtStateTaxWithheld2 As TextBox
    Friend WithEvents txtStateTaxWithheld1 As TextBox
    Friend WithEvents txtStateDistribution2 As TextBox
    Friend WithEvents txtStateDistribution1 As TextBox
    Friend WithEvents txtLocalTaxWithheld2 As TextBox
    Friend WithEvents txtLocalTaxWithheld1 As TextBox
    Friend WithEvents txtLocal2 As TextBox
    Friend WithEvents txtLocal1 As TextBox
    Friend WithEvents txtLocalDistribution2 As TextBox
    Friend WithEvents txtLocalDistribution1 As TextBox
    Friend WithEvents Label63 As Label
    Friend WithEvents Panel23 As Panel
    Friend WithEvents Label64 As Label
    Friend WithEvents Panel25 As Panel

    ''' <summary>
    ''' Reference fields start as Nothing and Integer fields as 0 until assigned, so code reading
    ''' them must allow for those defaults.
    ''' </summary>
    Private _CurrMdiHostVM As MdiHostVM
    Private _CurrentRecipientVM As RecipientVM
    Private changeCode As Integer
    Private mintCount As Integer
    Private BBEVM As BaseBusinessEntityVm
    Private ReadyFillNum As Integer
    Private FillNum As Integer
    Private payerId As Integer
End Class

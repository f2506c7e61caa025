' Declares designer-managed members of a Windows Forms user control: three panels, plus private
' view-model references and integer fields that hold state for the control.
Imports LanraNix.TaxSoftware.ViewModel
Imports System.ServiceModel
Imports System.ComponentModel


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm1099miscUC
  Inherits System.Windows.Forms.UserControl

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  ''' <summary>
  ''' With WithEvents, event handlers for these panels can be bound through Handles clauses.
  ''' </summary>
  Friend WithEvents PnlVertical2 As Panel
  Friend WithEvents PnlVertical1 As Panel
  Friend WithEvents PnlVertical3 As Panel

#Region "Declarations"
  ''' <summary>
  ''' At class level, Dim makes these fields private.
  ''' </summary>
  Dim selectFiler As FilerVm
  Dim _CurrMdiHostVM As MdiHostVM
  Dim _CurrentRecipientVM As RecipientVM
  Dim mintCount As Integer
  Private BBEVM As BaseBusinessEntityVm
  Private ReadyFillNum As Integer
  Private FillNum As Integer
  Private payerId As Integer
#End Region

End Class

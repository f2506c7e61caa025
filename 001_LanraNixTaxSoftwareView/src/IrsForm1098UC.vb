' Designer half of a WinForms user control, which disposes its designer component container before
' the base control and holds a panel, view-model references and integer fields as the control's
' state.
Imports System.ComponentModel
Imports LanraNix.TaxSoftware.Utilities.ValidationEngine
Imports LanraNix.TaxSoftware.ViewModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IrsForm1098UC
    Inherits System.Windows.Forms.UserControl

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skip the container when called from a finalizer (disposing False) or when no
            ' designer components were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs in Finally so the base control is still disposed if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel16 As Panel

    Private _CurrMdiHostVM As MdiHostVM
    Private _CurrentRecipientVM As RecipientVM
    Private BBEVM As ViewModel.BaseBusinessEntityVm
    Private changeCode As Integer
    Private ReadyFillNum As Integer
    Private FillNum As Integer
    Private payerId As Integer
End Class

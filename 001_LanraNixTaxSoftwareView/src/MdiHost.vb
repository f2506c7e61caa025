' Declares the controls and state of the designer-generated partial MdiHost form: popup menu items
' named after tax forms and grouped by separators, main menu entries, a Timer, a quick-help
' picture box, and a private Mutex. Each control field is declared WithEvents, so methods anywhere
' in the partial class can attach to its events with Handles clauses rather than AddHandler calls.
' The Imports apply only to this file, even though the class is split across files.
#Region " Imports"

Imports System.IO.File
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports System.Data.SqlClient
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.EfileService
Imports System.Threading
Imports System.Data.SQLite
Imports LanraNix.Utilities.View
Imports System.Xml.Serialization
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class MdiHost
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets other code in the same assembly reach these menu items directly, not only
    ''' this form.
    ''' </summary>
    Friend WithEvents popupW2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupW2c As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemACA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1095B As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1095C As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1094B As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1094C As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1096 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupW3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupW3c As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can update these
    ''' controls directly.
    ''' </summary>
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents mnuMaster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPayerRecipients As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTotals As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents picQuickHelp As System.Windows.Forms.PictureBox
    Friend WithEvents mnuDivider5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuUpgradeToXL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAboutEfileAcct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExportPayerList As System.Windows.Forms.ToolStripMenuItem

#Region " Private Fields "

    ''' <summary>
    ''' Holds a System.Threading.Mutex reference, which is Nothing until assigned.
    ''' </summary>
    Private objMutex As Mutex
#End Region


End Class

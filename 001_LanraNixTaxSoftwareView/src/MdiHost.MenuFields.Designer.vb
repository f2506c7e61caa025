Partial Class MdiHost
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainCommonDialogSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MainCommonDialogOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MainCommonDialogPreview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents MainCommonDialogPrint As System.Drawing.Printing.PrintDocument


    Public WithEvents MainMenuStrip1 As System.Windows.Forms.MenuStrip
    Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuData As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuManageFilersAndRecipients As System.Windows.Forms.ToolStripMenuItem

    Public WithEvents mnuPayeeErr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FTECalculator As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTaxForm As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuNonEmpForm As ToolStripMenuItem
    Public WithEvents mnu1098 As ToolStripMenuItem
    Public WithEvents mnu1098E As ToolStripMenuItem
    Public WithEvents mnu1098T As ToolStripMenuItem
    Public WithEvents mnuSepTax1 As ToolStripSeparator
    Public WithEvents mnu1099A As ToolStripMenuItem
    Public WithEvents mnu1099B As ToolStripMenuItem
    Public WithEvents mnu1099C As ToolStripMenuItem
    Public WithEvents mnu1099Cap As ToolStripMenuItem
    Public WithEvents mnu1099Div As ToolStripMenuItem
    Public WithEvents mnu1099G As ToolStripMenuItem
    Public WithEvents mnu1099Int As ToolStripMenuItem
    Public WithEvents mnu1099Ltc As ToolStripMenuItem
    Public WithEvents mnu1099misc As ToolStripMenuItem
    Public WithEvents mnu1099Oid As ToolStripMenuItem
    Public WithEvents mnu1099Patr As ToolStripMenuItem
    Public WithEvents mnu1099Q As ToolStripMenuItem
    Public WithEvents mnu1099R As ToolStripMenuItem
    Public WithEvents mnu1099S As ToolStripMenuItem
    Public WithEvents mnu1099Sa As ToolStripMenuItem
    Public WithEvents mnuSepTax2 As ToolStripSeparator
    Public WithEvents mnuW2g As ToolStripMenuItem
    Public WithEvents mnuSepTax3 As ToolStripSeparator
    Public WithEvents mnu3921 As ToolStripMenuItem
    Public WithEvents mnu3922 As ToolStripMenuItem
    Public WithEvents mnuSepTax4 As ToolStripSeparator
    Public WithEvents mnu5498 As ToolStripMenuItem
    Public WithEvents mnu5498Esa As ToolStripMenuItem
    Public WithEvents mnu5498sa As ToolStripMenuItem
    Public WithEvents mnuSepTax5 As ToolStripSeparator
    Public WithEvents mnuEmpForms As ToolStripMenuItem
    Public WithEvents mnuW2 As ToolStripMenuItem
    Public WithEvents mnuW2c As ToolStripMenuItem
    Public WithEvents mnuSepTax6 As ToolStripSeparator
    Public WithEvents mnuACA As ToolStripMenuItem
    Public WithEvents mnu1095B As ToolStripMenuItem
    Public WithEvents mnu1095C As ToolStripMenuItem
    Public WithEvents mnuSepTax7 As ToolStripSeparator
    Public WithEvents mnuTransmittalForms As ToolStripMenuItem
    Public WithEvents mnu1094B As ToolStripMenuItem
    Public WithEvents mnu1094C As ToolStripMenuItem
    Public WithEvents mnu1096 As ToolStripMenuItem
    Public WithEvents mnuW3 As ToolStripMenuItem
    Public WithEvents mnuW3C As ToolStripMenuItem
    Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTaxPrint As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEfile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEfileAccount As System.Windows.Forms.ToolStripMenuItem
End Class

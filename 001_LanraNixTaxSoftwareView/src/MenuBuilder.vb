''' <summary>
''' Shows the Tax Forms menu and context-menu items of the edition on the main window (the
''' default instance of MdiHost). Group headings and separators follow the items they belong to.
''' </summary>
Friend Class MenuBuilder

    Friend Shared ReadOnly TfpForms As String() = {"1096", "1098", "1098-T", "1099-B", "1099-C", "1099-DIV", "1099-INT", "1099-MISC", "1099-R", "1099-S", "W-2", "W-3"}
    Friend Shared ReadOnly AcaForms As String() = {"1094-B", "1094-C", "1095-B", "1095-C"}

    ''' <summary>
    ''' LaserLink: every form, and the printer setup for the LaserLink program.
    ''' </summary>
    Public Sub menuLSL()
        Dim host = My.Forms.MdiHost
        ShowForms(host.mnuTaxForm.DropDownItems, Nothing)
        ShowForms(host.mnuPopup1.Items, Nothing)
        host.FTECalculator.Visible = False
        host.mnuTaxPrinter.Visible = True
        host.mnuTaxPrinter.Enabled = True
    End Sub

    ''' <summary>
    ''' TFP: the twelve forms of the TFP edition.
    ''' </summary>
    Public Sub menuTFP()
        Dim host = My.Forms.MdiHost
        ShowForms(host.mnuTaxForm.DropDownItems, TfpForms)
        ShowForms(host.mnuPopup1.Items, TfpForms)
        host.FTECalculator.Visible = False
        host.mnuTaxPrinter.Visible = False
    End Sub

    ''' <summary>
    ''' ACA: the 1094 and 1095 forms, the FTE calculator and company/employee wording.
    ''' </summary>
    Public Sub menuACA()
        Dim host = My.Forms.MdiHost
        ShowForms(host.mnuTaxForm.DropDownItems, AcaForms)
        ShowForms(host.mnuPopup1.Items, AcaForms)
        host.FTECalculator.Visible = True
        host.mnuTaxPrinter.Visible = False
        host.mnuManageFilersAndRecipients.Text = "Manage Companies && Employees"
    End Sub

    ''' <summary>
    ''' Shows the form items whose text is in forms (all when Nothing). A heading (a bold item) is
    ''' shown when a form of its group is, a separator when forms are shown on both sides of it.
    ''' </summary>
    Private Shared Sub ShowForms(items As ToolStripItemCollection, forms As String())
        Dim isForm = Function(item As ToolStripItem) TypeOf item Is ToolStripMenuItem AndAlso Not item.Font.Bold
        Dim groups As New List(Of List(Of ToolStripItem)) From {New List(Of ToolStripItem)}
        For Each item As ToolStripItem In items
            If TypeOf item Is ToolStripSeparator Then
                groups.Add(New List(Of ToolStripItem) From {item})
            Else
                groups.Last().Add(item)
            End If
        Next
        Dim anyShown = False
        For Each group In groups
            Dim shown = False
            For Each item In group.Where(isForm)
                item.Visible = forms Is Nothing OrElse forms.Contains(item.Text)
                shown = shown OrElse item.Available
            Next
            For Each item In group.Where(Function(i) Not isForm(i))
                item.Visible = shown AndAlso (anyShown OrElse TypeOf item IsNot ToolStripSeparator)
            Next
            anyShown = anyShown OrElse shown
        Next
    End Sub

End Class

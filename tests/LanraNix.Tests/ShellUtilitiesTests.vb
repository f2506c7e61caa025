Imports System.ComponentModel

''' <summary>
''' The database update window at start, the instruction documents the program opens and the FTE
''' calculator.
''' </summary>
Public Class ShellUtilitiesTests

    ''' <summary>
    ''' A database whose UpdateControl holds no version (its vwFilers of an older shape) is upgraded
    ''' in the update window at start, once, and stamped; the next start opens no window.
    ''' </summary>
    <Fact>
    Public Sub StartUpgradesAnOldDatabaseInTheUpdateWindowOnce()
        TestDatabase.CreateRegistered()
        TestDatabase.Execute("DELETE FROM UpdateControl; DROP VIEW vwFilers;
            CREATE VIEW vwFilers AS SELECT Filer.Id, TaxId, EntityName1 AS name1, CompOfficeCode AS location FROM Filer INNER JOIN BusinessEntity ON Filer.FilerEntityId = BusinessEntity.Id;")
        Dim windows As New HashSet(Of DbUpdate)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub() windows.UnionWith(Application.OpenForms.OfType(Of DbUpdate)())
        timer.Start()
        For start = 1 To 2
            Dim host = TestWindows.ShowMainWindow()
            Assert.True(host.mnuTaxForm.Enabled)
            Assert.Equal(1, windows.Count)
            Assert.Equal("1", TestDatabase.Value("SELECT COUNT(*) FROM UpdateControl WHERE Version = 1"))
            Assert.Equal("1", TestDatabase.Value("SELECT COUNT(*) FROM sqlite_master WHERE name = 'vwFilers' AND sql LIKE '%EmployerFaxNum%'"))
            TestWindows.CloseMainWindow(host)
        Next
        timer.Stop()
    End Sub

    ''' <summary>
    ''' Every instruction document the code opens is beside the program: each choice of Help &gt; Tax
    ''' Form Instructions in each edition reaches the document call with an existing file (Mono then
    ''' refuses to run it, but does not miss it), and each form's "Official ... IRS Instructions" name.
    ''' </summary>
    <Fact>
    Public Sub EveryInstructionDocumentTheCodeOpensShips()
        TestDatabase.Create()
        Dim missing As New List(Of String)
        For Each edition In {(1, "LaserLink for 2018"), (2, "TFP for 2018"), (3, "2018 ACA Software by LanraNix")}
            TestDatabase.Execute("UPDATE Setting SET SoftwareId = @Id, SoftwareTitle = @Title;", New SQLiteParameter("@Id", edition.Item1), New SQLiteParameter("@Title", edition.Item2))
            Using dialog As New Instructions
                dialog.Show()
                Dim panel = {dialog.pnLaserLink, dialog.pnTFP, dialog.pnlACA}.Single(Function(p) p.Visible)
                For Each choice In panel.Controls.OfType(Of RadioButton)()
                    choice.Checked = True
                    Try
                        dialog.cmdDisplay.PerformClick()
                    Catch ex As Win32Exception When ex.NativeErrorCode <> 2
                    Catch ex As Win32Exception
                        missing.Add(edition.Item2 & ": " & choice.Text)
                    End Try
                Next
            End Using
        Next
        Assert.Empty(missing)

        Dim folder = Path.GetDirectoryName(GetType(Instructions).Assembly.Location)
        Dim formVms = GetType(_BaseIrsFormVM).Assembly.GetTypes().Where(Function(t) t.IsSubclassOf(GetType(_BaseIrsFormVM)) AndAlso Not t.IsAbstract)
        Assert.NotEmpty(formVms)
        For Each vmType In formVms
            Dim constructor = vmType.GetConstructors().First()
            Dim vm = constructor.Invoke(New Object(constructor.GetParameters().Length - 1) {})
            For Each name In vmType.GetProperties().Where(Function(p) p.Name.EndsWith("Instruction")).Select(Function(p) CStr(p.GetValue(vm)))
                Assert.True(File.Exists(Path.Combine(folder, DirectCast(vm, _BaseIrsFormVM).StrFolder, name)), vmType.Name & ": " & name)
            Next
        Next
    End Sub

    ''' <summary>
    ''' A month's FTE count is its full-time employees plus its part-time hours over 120; the year's is
    ''' the average of the twelve months.
    ''' </summary>
    <Fact>
    Public Sub FteCountsPartTimeHoursInUnitsOf120()
        Using calculator As New FteCalculator
            calculator.Show()
            Dim months = calculator.dgvMonths.Rows
            Assert.Equal(12, months.Count)
            For Each entry In {(0, "10", "60", "10.50"), (1, "10", "120", "11.00"), (2, "10", "300", "12.50"), (3, "", "90", "0.75")}
                months(entry.Item1).Cells("colFullTime").Value = entry.Item2
                months(entry.Item1).Cells("colPartTimeHours").Value = entry.Item3
                Assert.Equal(entry.Item4, months(entry.Item1).Cells("colFte").Value)
            Next
            Assert.Equal("2.90", calculator.lblYearFte.Text)
        End Using
    End Sub

End Class

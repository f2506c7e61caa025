' A report viewer window whose public fields hold the form code, report kind, copy, format,
' layout, page, margins and filing options for the report to show. DisplayViewer takes the report,
' form, copy, continuation, layout and page names as arguments and also reads the Format field. It
' branches first on whether a copy name was given, then on the form code and report kind. With no
' copy name and the totals report, it hides btReport and changes the caption. When the window
' closes, the tables held by _dataset1 are removed, so the dataset is left empty.
Imports LanraNix.TaxSoftware.ViewModel

Public Class CrystalViewer
    Private _vm As CrystalViewerVM
    ''' <summary>
    ''' In this code _dataset1 is read only when the window closes; if nothing has assigned it,
    ''' closing skips the cleanup.
    ''' </summary>
    Private _dataset1 As DataSet
    ''' <summary>
    ''' Public settings that other code can fill in before the window is shown; DisplayViewer reads
    ''' Format, and only for a preprinted w2 report.
    ''' </summary>
    Public Form As String
    Public Report As String
    Public Copy As String
    Public Format As String
    Public Continuation As String
    Public PrintLayout As String
    Public Page As String
    Public IsMethod As Integer
    Public StateFiling As Boolean
    ''' <summary>
    ''' Margins are plain integers; this class enforces no unit or range on them.
    ''' </summary>
    Public TopMargin As Integer
    Public BottomMargin As Integer
    Public LeftMargin As Integer
    Public RightMargin As Integer

    Private Sub CrystalViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Every parameter is a ByRef string, and the optional ones default to the empty string, so a
    ''' call that omits copyName takes the no-copy branch below. Each test is an exact string match
    ''' against fixed codes such as "1099misc" or "Preprinted", so callers must pass these
    ''' spellings.
    ''' </summary>
    Private Sub DisplayViewer(ByRef reportName As String, Optional ByRef formName As String = "", Optional ByRef copyName As String = "", Optional ByRef continuationText As String = "", Optional ByRef layoutName As String = "", Optional ByRef pageName As String = "")
        Dim vm As New CrystalViewerVM
        ' With no copy name, the report name alone picks the window setup; otherwise the form code
        ' and report kind are examined.
        If copyName = "" Then

            Select Case reportName
                ' For the totals report, btReport is hidden so its click handler cannot be reached
                ' by a click, and the caption changes; any other name leaves both as designed.
                Case "Totals Report"
                    btReport.Visible = False
                    Me.Text = "View totals Reports"
            End Select

        Else
            ' Each form code is tested in its own If rather than an ElseIf chain, so every test
            ' runs, but at most one matches because the codes all differ.
            If formName = "1098" Then
                If reportName = "Preprinted" Then
                End If
            End If

            If formName = "1098e" Then
                If reportName = "Preprinted" Then
                End If
            End If

            If formName = "1098t" Then
                If reportName = "Preprinted" Then
                End If
            End If

            If formName = "1099a" Then
                If reportName = "Preprinted" Then
                End If
            End If

            If formName = "1099b" Then
                If reportName = "Preprinted" Then
                End If
            End If

            If formName = "1099c" Then
                If reportName = "Preprinted" Then
                End If
            End If

            If formName = "1099cap" Then
                If reportName = "Preprinted" Then
                End If
            End If

            If formName = "1099div" Then
                If reportName = "Preprinted" Then
                End If
            End If

            If formName = "1099g" Then
            End If

            If formName = "1099int" Then
            End If

            If formName = "1099ltc" Then
            End If

            If formName = "1099misc" Then
            End If

            If formName = "1099oid" Then
            End If

            If formName = "1099patr" Then
            End If

            If formName = "1099q" Then
            End If

            If formName = "1099r" Then
            End If

            If formName = "1099s" Then
            End If

            If formName = "1099sa" Then
            End If

            If formName = "3921" Then
            End If

            If formName = "3922" Then
            End If

            If formName = "5498" Then
            End If

            If formName = "5498esa" Then
            End If

            If formName = "5498sa" Then
            End If

            If formName = "w2g" Then
            End If

            If formName = "1096" Then
            End If

            If formName = "w2" Then
            End If

            If formName = "w3" Then
            End If

            If formName = "w3c" Then
            End If

            If formName = "w2c" Then
            End If

            ' For the 1095 forms the choice goes further: first by preprinted output, then by
            ' continuationText, which is compared with the text "False" rather than a Boolean,
            ' then by a portrait layout.
            If formName = "1095b" Then
                If reportName = "Preprinted" Then
                    If continuationText = "False" Then
                        If layoutName = "Portrait" Then
                        End If
                    End If
                ElseIf continuationText = "False" Then
                    If layoutName = "Portrait" Then
                    End If
                ElseIf layoutName = "Portrait" Then
                End If
            End If

            If formName = "1095c" Then
                If reportName = "Preprinted" Then
                    If continuationText = "False" Then
                        If layoutName = "Portrait" Then
                        End If
                    End If
                ElseIf continuationText = "False" Then
                    If layoutName = "Portrait" Then
                    End If
                ElseIf layoutName = "Portrait" Then
                End If
            End If

            If formName = "1094b" Then
            End If

            If formName = "1094c" Then
            End If
        End If


        ' This test picks out report names other than the four output kinds Error, LaserGenerated,
        ' Preprinted and Efile.
        If reportName <> "Error" And reportName <> "LaserGenerated" And reportName <> "Preprinted" And reportName <> "Efile" Then
        End If

        If reportName = "Master Database Report" Then
        End If

        ' For preprinted output, Format is consulted only when the form is w2 and only for the
        ' value "Other".
        If reportName = "Preprinted" Then
            If formName = "w2" Then
                If Format = "Other" Then
                End If
            End If

            ' The next two tests overlap: 1096 passes both, since it is none of the excluded
            ' codes, while w3 passes only the second.
            If formName <> "w2c" AndAlso formName <> "w3c" AndAlso formName <> "w3" Then
                If formName = "1096" Then
                End If
            End If

            If formName <> "w2c" AndAlso formName <> "w3c" Then
                If formName = "1096" Then
                End If
            End If
        End If

        ' These codes carry a hyphen and a trailing 2, so they never match the 1095b or 1095c
        ' tests above.
        If formName = "1095-B2" Or formName = "1095-C2" Then
        End If
    End Sub


    Private Sub btReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btReport.Click

    End Sub

    Private Sub CrystalViewer_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Tables are removed from the last index down until none remain, so each RemoveAt targets
        ' a valid index as the count shrinks; the dataset object itself is kept and only emptied.
        If _dataset1 IsNot Nothing Then
            Do While _dataset1.Tables.Count > 0
                _dataset1.Tables.RemoveAt(_dataset1.Tables.Count - 1)
            Loop
        End If

    End Sub
End Class

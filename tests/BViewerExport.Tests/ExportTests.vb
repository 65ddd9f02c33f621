''' <summary>
''' Loads and parses the three stub reports, then exports DE_BTESTS twice through frmMain's save
''' dialog, once with each filter, and reads back the written files. SaveAs has to be called before
''' each export click because the save dialog is modal and is answered from a timer.
''' </summary>
Public Class ExportTests

    ''' <summary>Answers the save dialog with a file name and the filter at filterIndex (1-based).</summary>
    Private Shared Sub SaveAs(ByVal open As OpenForm, ByVal fileName As String, ByVal filterIndex As Integer)
        open.AnswerNextModal(
            Sub(dialog)
                ' Only exact ComboBox instances are kept, leaving the file-name box and the filter
                ' list; the one with two items is taken as the filter list.
                Dim boxes = OpenForm.ControlsOf(dialog).OfType(Of ComboBox)().Where(Function(box) box.GetType() Is GetType(ComboBox)).ToList()
                Dim filterBox = boxes.Single(Function(box) box.Items.Count = 2)
                ' The filter index is 1-based and SelectedIndex is 0-based, so filterIndex 2
                ' selects index 1.
                filterBox.SelectedIndex = filterIndex - 1
                boxes.Single(Function(box) box IsNot filterBox).Text = fileName
                ' The Save button is found by its text, so this works only while the dialog labels
                ' it "Save".
                OpenForm.ControlsOf(dialog).OfType(Of Button)().Single(Function(button) button.Text = "Save").PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub ExportWritesTheParsedRowsAsTabOrCommaSeparatedText()
        Using open As New OpenForm()
            open.AddStubReports()
            open.Form.tsbtnLoad.PerformClick()
            open.Form.tsbtnParseReports.PerformClick()
            Dim columns = open.Form.DsBViewerExport.DE_BTESTS.Columns.Cast(Of DataColumn)().Select(Function(column) column.ColumnName)

            Dim tabFile = Path.Combine(open.Folder, "export.txt")
            SaveAs(open, tabFile, 1)
            open.Form.tsbtnExport.PerformClick()
            Dim lines = File.ReadAllLines(tabFile)
            ' One heading line plus one line for each of the three stub reports.
            Assert.Equal(4, lines.Length)
            Assert.Equal(String.Join(ControlChars.Tab, columns), lines(0))
            ' Null fields keep their separators, and a value holding a comma is quoted in tab output too.
            Assert.All(lines, Sub(line) Assert.Equal(columns.Count, line.Split(ControlChars.Tab).Length))
            Assert.Contains(lines, Function(line) line.Contains(ControlChars.Tab & """Old rib fracture, healed""" & ControlChars.Tab))

            Dim commaFile = Path.Combine(open.Folder, "export.csv")
            SaveAs(open, commaFile, 2)
            open.Form.tsbtnExport.PerformClick()
            lines = File.ReadAllLines(commaFile)
            Assert.Equal(4, lines.Length)
            ' The heading line lists every DE_BTESTS column in table order, joined with commas.
            Assert.Equal(String.Join(",", columns), lines(0))
            Assert.Contains(lines, Function(line) line.Contains(",""Old rib fracture, healed"","))
            ' The empty field after M shows that an unset value is written as nothing between two
            ' commas.
            Assert.Contains(lines, Function(line) line.Contains(",Brown,Carl,P-1003,19550708,M,,"))
        End Using
    End Sub

End Class

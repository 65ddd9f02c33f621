''' <summary>
''' Tests frmMain's load button on reports in the source folder. Each test checks the rows added to
''' dtReportsIn, where each report file ends up and the event-log lines read through
''' OpenForm.EventLog. With move files ticked, a loaded report goes to an archive subfolder named
''' after its reader's surname. A bad surname or a missing source folder stops the load instead.
''' </summary>
Public Class LoadTests

    <Fact>
    Public Sub LoadArchivesEachReportUnderItsReaderAndLogsIt()
        Using open As New OpenForm()
            open.AddStubReports()
            open.Form.tsbtnLoad.PerformClick()

            ' One dtReportsIn row for each of the three report files.
            Assert.Equal(3, open.Form.DsBViewerExport.dtReportsIn.Count)
            Assert.Empty(Directory.GetFiles(open.Source))
            ' Reports keep their file names and are grouped by reader surname: two under Smith,
            ' one under Jones.
            Assert.Equal({"Garcia_Rosa_P-1002.csv", "Miller_Henry_P-1001.csv"}, Directory.GetFiles(Path.Combine(open.Archive, "Smith")).Select(AddressOf Path.GetFileName).OrderBy(Function(name) name))
            Assert.Equal({"Brown_Carl_P-1003.csv"}, Directory.GetFiles(Path.Combine(open.Archive, "Jones")).Select(AddressOf Path.GetFileName))
            ' The log is sorted before comparing because the test does not depend on load order.
            Assert.Equal({"Brown_Carl_P-1003.csv: File loaded.", "Garcia_Rosa_P-1002.csv: File loaded.", "Miller_Henry_P-1001.csv: File loaded."}, open.EventLog().OrderBy(Function(line) line))
        End Using
    End Sub

    <Fact>
    Public Sub LoadWithoutMoveFilesLeavesTheReportInTheSourceFolder()
        Using open As New OpenForm()
            open.WriteReport("report.csv")
            ' OpenForm ticks move files, so this test has to untick it after construction.
            open.Form.cbMoveFiles.Checked = False
            open.Form.tsbtnLoad.PerformClick()

            Assert.Equal(1, open.Form.DsBViewerExport.dtReportsIn.Count)
            Assert.True(File.Exists(Path.Combine(open.Source, "report.csv")))
            ' Directory.GetFiles throws on a missing folder, so this also expects the Smith folder
            ' to exist even though nothing was moved.
            Assert.Empty(Directory.GetFiles(Path.Combine(open.Archive, "Smith")))
            Assert.Equal({"report.csv: File loaded."}, open.EventLog())
        End Using
    End Sub

    <Fact>
    Public Sub LoadLogsAHeadingThatTheReportsTableLacks()
        Using open As New OpenForm()
            open.WriteReport("report.csv", "ShoeSize=11")
            open.Form.tsbtnLoad.PerformClick()

            Assert.Equal(1, open.Form.DsBViewerExport.dtReportsIn.Count)
            ' The unknown heading is logged before "File loaded.", and the report still loads.
            Assert.Equal({"report.csv: Unknown column, data lost. ShoeSize is invalid.", "report.csv: File loaded."}, open.EventLog())
        End Using
    End Sub

    <Fact>
    Public Sub LoadLogsASurnameThatLeavesTheArchiveFolderAndKeepsItsReport()
        Using open As New OpenForm()
            ' "..\x" would climb out of the archive folder into the test folder, which is why the
            ' test also looks for a folder x there.
            open.WriteReport("report.csv", "ReaderLastName=..\x")
            open.Form.tsbtnLoad.PerformClick()

            ' Only the error line is logged, with no "File loaded."
            Assert.Equal({"report.csv: Error: Reader surname ..\x does not name a folder inside the archive folder."}, open.EventLog())
            Assert.True(File.Exists(Path.Combine(open.Source, "report.csv")))
            Assert.False(Directory.Exists(Path.Combine(open.Folder, "x")))
        End Using
    End Sub

    <Fact>
    Public Sub LoadFromAMissingSourceFolderShowsAnErrorBox()
        Using open As New OpenForm()
            open.Form.tbSourceReportsFolder.Text = Path.Combine(open.Folder, "missing")
            Dim caption As String = Nothing
            open.AnswerNextModal(Sub(box)
                                         caption = box.Text
                                         box.Close()
                                     End Sub)
            open.Form.tsbtnLoad.PerformClick()

            Assert.Equal("Error", caption)
            ' The missing folder is reported only in the box; nothing reaches the event log.
            Assert.Empty(open.EventLog())
        End Using
    End Sub

End Class

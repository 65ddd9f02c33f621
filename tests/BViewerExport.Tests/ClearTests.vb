''' <summary>
''' Tests frmMain's clear-reports button against a fresh copy of the stub BViewer folders built
''' inside each test's own folder, then compares the files left behind. Clear builds that tree and
''' presses the button, so it must run before BViewerFiles reads the tree. While it runs, Clear
''' points the current directory at the test folder and puts it back afterwards. The last test
''' checks where the archive-folder dialog opens.
''' </summary>
Public Class ClearTests

    ''' <summary>
    ''' Lays out the stub BViewer folders (stubs/BViewer) plus an old study in Data, where the
    ''' code's C:\Program Files (x86)\BViewer paths resolve from the current folder, runs the
    ''' clear button there and gives back the caption of the message box it shows.
    ''' </summary>
    Private Shared Function Clear(ByVal open As OpenForm) As String
        ' Stubs are copied one file at a time, keeping the part of each path below BViewer. For
        ' example, the stub at ".../BViewer/Data/Study.sdy" lands at BViewer(open) &
        ' "/Data/Study.sdy".
        Dim stubs = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BViewer")
        For Each stub In Directory.GetFiles(stubs, "*", SearchOption.AllDirectories)
            Dim target = BViewer(open) & stub.Substring(stubs.Length)
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            File.Copy(stub, target)
        Next
        ' An extra study in Data lets the first test tell that Data was emptied before BlankData
        ' was copied back, not just overwritten.
        File.WriteAllText(BViewer(open) & "/Data/Old.sdy", "old study")

        Dim caption As String = Nothing
        ' The Finally block restores the starting directory even if the click throws, because
        ' later tests run in the same process.
        Dim startedIn = Environment.CurrentDirectory
        Environment.CurrentDirectory = open.Folder
        Try
            ' PerformClick does nothing unless the button can be selected, and a control on a tab
            ' page that isn't showing is not visible.
            open.Form.tcMain.SelectedTab = open.Form.tabSettings
            ' The answer must be set up before the click, because the click does not return until
            ' the box it opens is closed.
            open.AnswerNextModal(Sub(box)
                                         caption = box.Text
                                         box.Close()
                                     End Sub)
            open.Form.btnClearReports.PerformClick()
        Finally
            Environment.CurrentDirectory = startedIn
        End Try
        ' A box with no title gives "", while Nothing means no box appeared, so the first test
        ' fails if no box is shown.
        Return caption
    End Function

    Private Shared Function BViewer(ByVal open As OpenForm) As String
        ' The code's Windows path is appended as plain text, so "C:" becomes an ordinary folder
        ' under the test folder.
        Return open.Folder & "/C:/Program Files (x86)/BViewer"
    End Function

    ''' <summary>Each file in the BViewer folders as "Folder/Name".</summary>
    Private Shared Function BViewerFiles(ByVal open As OpenForm) As String()
        ' The + 1 drops the leading separator. Sorting makes the result independent of the order
        ' the file system lists files in.
        Return Directory.GetFiles(BViewer(open), "*", SearchOption.AllDirectories).Select(Function(name) name.Substring(BViewer(open).Length + 1)).OrderBy(Function(name) name).ToArray()
    End Function

    <Fact>
    Public Sub ClearEmptiesDataAndReportsAndRestoresTheBlankData()
        Using open As New OpenForm()
            Assert.Equal("", Clear(open))
            ' Old.sdy and Reports/Study.png are gone, and Data holds only a copy of the blank
            ' study.
            Assert.Equal({"BlankData/Study.sdy", "Data/Study.sdy"}, BViewerFiles(open))
            Assert.Equal(File.ReadAllText(BViewer(open) & "/BlankData/Study.sdy"), File.ReadAllText(BViewer(open) & "/Data/Study.sdy"))
        End Using
    End Sub

    <Fact>
    Public Sub ClearWithAReportStillInTheSourceFolderChangesNothing()
        Using open As New OpenForm()
            open.WriteReport("report.csv")
            ' A report still waiting in the source folder makes clear show an Error box instead.
            Assert.Equal("Error", Clear(open))
            ' Nothing was deleted: Old.sdy and the report image are still there.
            Assert.Equal({"BlankData/Study.sdy", "Data/Old.sdy", "Data/Study.sdy", "Reports/Study.png"}, BViewerFiles(open))
            Assert.StartsWith("Study: P-1001", File.ReadAllText(BViewer(open) & "/Data/Study.sdy"))
        End Using
    End Sub

    <Fact>
    Public Sub TheArchiveButtonOpensTheFolderDialogOnTheArchiveFolder()
        Using open As New OpenForm()
            open.Form.tcMain.SelectedTab = open.Form.tabSettings
            Dim openedOn As String = Nothing
            open.AnswerNextModal(Sub(dialog)
                                         ' SelectedPath is read while the dialog is still open, so
                                         ' it shows the folder the dialog started on.
                                         openedOn = open.Form.dialogArchiveFolder.SelectedPath
                                         dialog.Close()
                                     End Sub)
            open.Form.btnArchiveFolder.PerformClick()

            Assert.Equal(open.Archive, openedOn)
            ' The dialog is closed without a choice, and the text box still holds the archive
            ' folder.
            Assert.Equal(open.Archive, open.Form.tbArchiveReportsFolder.Text)
        End Using
    End Sub

End Class

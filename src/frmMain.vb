' Loads comma-separated report files from a source folder into the dataset, with one report row
' per file, and records each file's outcome in the event log table. Each loaded file can then be
' moved into an archive subfolder named after the reader surname read from that file.
' IsWithinFolder checks that this subfolder resolves inside the archive folder before anything is
' created or moved. Folder and filter choices are restored from application settings when the form
' loads and saved when it closes.
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub tsbtnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnLoad.Click
        Dim diReportOut As DirectoryInfo
        Dim sArchiveTempFolder As String = tbArchiveReportsFolder.Text

        Try
            'Clear out the previous load first
            DsBViewerExport.dtReportsIn.Clear()
            DsBViewerExport.DE_BTESTS.Clear()
            DsBViewerExport.dtEventLog.Clear()

            'Basic datatable - might not be best but is functional
            Dim diSource As New DirectoryInfo(tbSourceReportsFolder.Text)
            ' The filter text is used as a wildcard pattern on the top folder only. A missing
            ' source folder throws here, so the outer handler shows it and no file is loaded.
            Dim aryFiles As FileInfo() = diSource.GetFiles(tbSourceFilenameFilter.Text)
            Dim fiFile As FileInfo
            For Each fiFile In aryFiles
                Dim oSR As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
                Try
                    'Helpful link http://www.xtremevbtalk.com/showthread.php?t=365970
                    oSR = New Microsoft.VisualBasic.FileIO.TextFieldParser(fiFile.FullName)
                    oSR.TextFieldType = FileIO.FieldType.Delimited
                    oSR.Delimiters = New String() {","}
                    Dim arySourceHeader As String()
                    Dim arySourceValues As String()
                    ' The row is created before parsing so the archive step below can read the
                    ' surname from it.
                    Dim rwReportRead = DsBViewerExport.dtReportsIn.NewdtReportsInRow
                    Dim j As Integer

                    'First line is headings, line 2 is the values
                    If Not oSR.EndOfData Then
                        arySourceHeader = oSR.ReadFields
                        If Not oSR.EndOfData Then
                            Try
                                arySourceValues = oSR.ReadFields

                                For j = 0 To arySourceValues.Count - 1
                                    ' Values are matched to table columns by header name, not by
                                    ' position, so column order in the file does not matter.
                                    If rwReportRead.Table.Columns.Contains(arySourceHeader(j).ToString) Then
                                        rwReportRead.Item(arySourceHeader(j).ToString) = arySourceValues(j)
                                    Else
                                        DsBViewerExport.dtEventLog.AdddtEventLogRow("Unknown column, data lost. " & arySourceHeader(j).ToString & " is invalid.", fiFile.Name)
                                    End If
                                Next
                            Catch MessageException As FileIO.MalformedLineException
                                ' After a malformed values line, the row is still added below,
                                ' with no values read from that line.
                                DsBViewerExport.dtEventLog.AdddtEventLogRow("Error: Line " & MessageException.Message & " is invalid.", fiFile.Name)
                            End Try
                            rwReportRead.EndEdit()
                            DsBViewerExport.dtReportsIn.AdddtReportsInRow(rwReportRead)
                        End If
                    End If

                    oSR.Close()
                    oSR.Dispose()

                    'Build the temp archive folder
                    If tbArchiveReportsFolder.Text.Substring(tbArchiveReportsFolder.Text.Length - 1, 1) = "\" Then
                        sArchiveTempFolder = tbArchiveReportsFolder.Text & rwReportRead.ReaderLastName
                    Else
                        sArchiveTempFolder = tbArchiveReportsFolder.Text & "\" & rwReportRead.ReaderLastName
                    End If

                    ' The surname comes from file content, so a value such as "..\Other" would
                    ' resolve outside the archive folder. That file is logged as an error and is
                    ' neither moved nor given a folder.
                    If Not IsWithinFolder(tbArchiveReportsFolder.Text, sArchiveTempFolder) Then
                        Throw New IOException("Reader surname " & rwReportRead.ReaderLastName & " does not name a folder inside the archive folder.")
                    End If

                    diReportOut = New DirectoryInfo(sArchiveTempFolder)
                    If Not diReportOut.Exists Then
                        diReportOut.Create()
                    End If

                    If cbMoveFiles.Checked = True Then
                        ' MoveTo throws if a file with the same name is already in the target
                        ' folder. The error is logged and the file stays in the source folder.
                        fiFile.MoveTo(sArchiveTempFolder & "\" & fiFile.Name)
                    End If

                    DsBViewerExport.dtEventLog.AdddtEventLogRow("File loaded.", fiFile.Name)

                Catch Exception As Exception
                    ' A failure before the Close above must not leave the file held open.
                    If oSR IsNot Nothing Then oSR.Close()
                    DsBViewerExport.dtEventLog.AdddtEventLogRow("Error: " & Exception.Message, fiFile.Name)
                End Try
            Next
        Catch Exception As Exception
            ' This is reached only by errors outside the per-file handler, such as clearing the
            ' tables or listing the source folder.
            MessageBox.Show("Error: " & Exception.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Both paths are made absolute and trailing separators are trimmed, so "C:\A\" equals "C:\A".
    ''' The folder itself counts as inside it. Appending a separator before the prefix test stops
    ''' "C:\Archive2" from matching "C:\Archive". Comparisons ignore case.
    ''' </summary>
    Private Shared Function IsWithinFolder(ByVal sBaseFolder As String, ByVal sPath As String) As Boolean
        Dim sFullBase As String = Path.GetFullPath(sBaseFolder).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar)
        Dim sFullPath As String = Path.GetFullPath(sPath).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar)
        If String.Equals(sFullPath, sFullBase, StringComparison.OrdinalIgnoreCase) Then
            Return True
        End If
        Return sFullPath.StartsWith(sFullBase & Path.DirectorySeparatorChar, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Sub btnSourceFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSourceFolder.Click
        ' The dialog opens at the current path, and the box changes only when the user confirms
        ' with OK.
        dialogSourceFolder.SelectedPath = tbSourceReportsFolder.Text
        If dialogSourceFolder.ShowDialog() = Windows.Forms.DialogResult.OK Then
            tbSourceReportsFolder.Text = dialogSourceFolder.SelectedPath
        End If
    End Sub

    Private Sub btnArchiveFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArchiveFolder.Click
        dialogArchiveFolder.SelectedPath = tbArchiveReportsFolder.Text
        If dialogArchiveFolder.ShowDialog() = Windows.Forms.DialogResult.OK Then
            tbArchiveReportsFolder.Text = dialogArchiveFolder.SelectedPath
        End If
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' These settings are read back into the boxes in frmMain_Load, so edits carry over to the
        ' next run.
        My.Settings.SourceReportsFolder = tbSourceReportsFolder.Text
        My.Settings.ParsedReportsFolder = tbArchiveReportsFolder.Text
        My.Settings.SourceFilenameFilter = tbSourceFilenameFilter.Text

        My.Settings.Save()
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        tbSourceReportsFolder.Text = My.Settings.SourceReportsFolder
        tbArchiveReportsFolder.Text = My.Settings.ParsedReportsFolder
        tbSourceFilenameFilter.Text = My.Settings.SourceFilenameFilter
    End Sub

End Class

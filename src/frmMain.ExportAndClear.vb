' Exports a DataTable to a delimited text file and resets the viewer's working folders between
' exams. The export button asks for a file and a format, chooses tab or comma from the filter
' index, and passes the export table to DataTable2Text, which writes a header line and then one
' line per row. The clear button refuses to run while the source reports folder still holds files.
' It then deletes the .sdy data and .png reports and copies the blank .sdy templates back into the
' data folder. Dispose releases the designer component container before the base form.
Imports System.io
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub tsbtnParseReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnParseReports.Click
        Convert_AXT_BTests()

    End Sub

    ''' <summary>
    ''' Writes every column name and then every row, one line each, joined by sepChar; the Finally
    ''' block closes the writer even when writing throws partway.
    ''' </summary>
    Public Sub DataTable2Text(ByVal table As DataTable, ByVal sFilename As String, ByVal sepChar As String)
        Dim writer As StreamWriter = Nothing
        Try
            writer = New StreamWriter(sFilename)

            ' first write a line with the columns name
            Dim sep As String = ""
            Dim builder As New System.Text.StringBuilder
            For Each col As DataColumn In table.Columns
                builder.Append(sep).Append(col.ColumnName)
                ' sep starts empty so the first field has no leading separator, then becomes
                ' sepChar; columns A and B with "," give the header "A,B".
                sep = sepChar
            Next
            writer.WriteLine(builder.ToString())

            ' then write all the rows
            Dim val As String
            For Each row As DataRow In table.Rows
                sep = ""
                builder = New System.Text.StringBuilder

                For Each col As DataColumn In table.Columns

                    If Not IsDBNull(row(col.ColumnName)) Then
                        val = CType(row(col.ColumnName), String)
                        ' A value holding a comma, the separator, a quote or a line break is quoted,
                        ' with its quotes doubled, whatever the separator, so tab output gets quotes too.
                        If val.IndexOfAny(("," & sepChar & ControlChars.Quote & ControlChars.CrLf).ToCharArray()) >= 0 Then
                            ' The value is wrapped in quotes and inner quotes are doubled, so He
                            ' said "hi" is written as "He said ""hi""".
                            builder.Append(sep).Append(ControlChars.Quote).Append(val.Replace(ControlChars.Quote, ControlChars.Quote & ControlChars.Quote)).Append(ControlChars.Quote)
                        Else
                            builder.Append(sep).Append(val)
                        End If
                    Else
                        ' A null cell adds only the separator, which keeps the columns aligned:
                        ' with a comma, the row (1, null, 3) becomes "1,,3".
                        builder.Append(sep)
                    End If
                    sep = sepChar
                Next
                writer.WriteLine(builder.ToString())
            Next
        Finally
            If Not writer Is Nothing Then writer.Close()
        End Try
    End Sub

    Private Sub tsbtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnExport.Click
        Dim delimiter As String = ControlChars.Tab
        Me.dialogExportFile.Filter = "Tab Delimited (txt)|*.txt|Comma Separated Values (csv)|*.csv"

        If (Me.dialogExportFile.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            ' FilterIndex is 1-based, so 1 is the tab-delimited entry and any other choice gives
            ' comma separation.
            If (Me.dialogExportFile.FilterIndex = 1) Then
                delimiter = ControlChars.Tab
            Else
                delimiter = ","
            End If
            DataTable2Text(Me.DsBViewerExport.DE_BTESTS, Me.dialogExportFile.FileName, delimiter)
        End If
    End Sub

    Private Sub btnClearReports_Click(sender As System.Object, e As System.EventArgs) Handles btnClearReports.Click


        Dim dirSource As New System.IO.DirectoryInfo(tbSourceReportsFolder.Text)
        Dim dirBViewerData As New System.IO.DirectoryInfo("C:\Program Files (x86)\BViewer\Data")
        Dim dirBViewerReports As New System.IO.DirectoryInfo("C:\Program Files (x86)\BViewer\Reports")
        Dim dirBViewerBlankData As New System.IO.DirectoryInfo("C:\Program Files (x86)\BViewer\BlankData")

        ' Any exception, including the guard thrown when the source folder still has files, skips
        ' the remaining steps and is shown in a message box; files already deleted stay deleted.
        Try


            'clear BViewerdata
            If dirSource.GetFiles().Length > 0 Then Throw New Exception("Reports have not been moved or archived. Clear failed.")


            'remove all data from BVIewerData
            Dim fisData As System.IO.FileInfo() = dirBViewerData.GetFiles("*.sdy")
            Dim i As Integer
            For i = 0 To fisData.Length - 1
                fisData(i).Delete()
            Next


            'remove all reports from BViewerReports
            Dim fisRpts As System.IO.FileInfo() = dirBViewerReports.GetFiles("*.png")
            For i = 0 To fisRpts.Length - 1
                fisRpts(i).Delete()
            Next


            'restore all blank data files


            Dim fisBlankData As System.IO.FileInfo() = dirBViewerBlankData.GetFiles("*.sdy")
            For i = 0 To fisBlankData.Length - 1

                ' CopyTo without the overwrite flag throws if the target exists, so this restore
                ' relies on the earlier loop having deleted the .sdy files in the data folder.
                fisBlankData(i).CopyTo(dirBViewerData.FullName + "\" + fisBlankData(i).Name)
            Next

            MessageBox.Show("BViewer is ready for the next exam.")

        Catch ex As Exception
            MessageBox.Show("Error: " + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, the component container is left alone and only the base
            ' form's cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

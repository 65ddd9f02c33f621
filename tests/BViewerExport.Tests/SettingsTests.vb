''' <summary>
''' Checks that frmMain fills its source-folder, archive-folder and filename-filter boxes from
''' My.Settings when shown, and that values typed into them come back on the next start. Because it
''' changes shared settings, it ends with Reset.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SettingsTypedOnTheSettingsTabComeBackAtTheNextStart()
        ' The settings are set before the form is built so the first Show has them to read.
        BViewerExport.My.Settings.SourceReportsFolder = "saved-in"
        BViewerExport.My.Settings.ParsedReportsFolder = "saved-archive"
        BViewerExport.My.Settings.SourceFilenameFilter = "*.dat"
        Dim form As New BViewerExport.frmMain()
        form.Show()
        Assert.Equal({"saved-in", "saved-archive", "*.dat"}, {form.tbSourceReportsFolder.Text, form.tbArchiveReportsFolder.Text, form.tbSourceFilenameFilter.Text})
        form.tbSourceReportsFolder.Text = "reports-in"
        form.tbArchiveReportsFolder.Text = "reports-archive"
        form.tbSourceFilenameFilter.Text = "*.txt"
        form.Close()

        ' Reload drops what is held in memory and reads back what the close saved.
        BViewerExport.My.Settings.Reload()
        Dim nextForm As New BViewerExport.frmMain()
        nextForm.Show()
        Assert.Equal({"reports-in", "reports-archive", "*.txt"}, {nextForm.tbSourceReportsFolder.Text, nextForm.tbArchiveReportsFolder.Text, nextForm.tbSourceFilenameFilter.Text})
        nextForm.Close()
        ' Reset returns the shared settings to their defaults for later runs.
        BViewerExport.My.Settings.Reset()
    End Sub

End Class

Public Class SettingsTests

    <Fact>
    Public Sub SettingsTypedOnTheSettingsTabComeBackAtTheNextStart()
        Dim form As New BViewerExport.frmMain()
        form.Show()
        Assert.Equal(BViewerExport.My.Settings.SourceFilenameFilter, form.tbSourceFilenameFilter.Text)
        form.tbSourceReportsFolder.Text = "reports-in"
        form.tbArchiveReportsFolder.Text = "reports-archive"
        form.tbSourceFilenameFilter.Text = "*.txt"
        form.Close()

        Dim nextForm As New BViewerExport.frmMain()
        nextForm.Show()
        Assert.Equal("reports-in", nextForm.tbSourceReportsFolder.Text)
        Assert.Equal("reports-archive", nextForm.tbArchiveReportsFolder.Text)
        Assert.Equal("*.txt", nextForm.tbSourceFilenameFilter.Text)
        nextForm.Close()
        BViewerExport.My.Settings.Reset()
    End Sub

End Class

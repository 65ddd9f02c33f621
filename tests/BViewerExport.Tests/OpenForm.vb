''' <summary>
''' A shown frmMain over a folder of its own: source\ holds the reports to load, archive\ is the
''' archive folder, and "move files" is ticked. Disposing closes the form and deletes the folder.
''' </summary>
Friend NotInheritable Class OpenForm
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "bvx-" & Path.GetRandomFileName())
    Public ReadOnly Source As String = Path.Combine(Folder, "source")
    Public ReadOnly Archive As String = Path.Combine(Folder, "archive")
    Public ReadOnly Form As New BViewerExport.frmMain()
    Private answerTimer As Timer

    Public Sub New()
        Directory.CreateDirectory(Source)
        Directory.CreateDirectory(Archive)
        Form.Show()
        Form.tbSourceReportsFolder.Text = Source
        Form.tbArchiveReportsFolder.Text = Archive
        Form.tbSourceFilenameFilter.Text = "*.csv"
        Form.cbMoveFiles.Checked = True
    End Sub

    ''' <summary>Copies the stub reports (stubs/reports) into the source folder.</summary>
    Public Sub AddStubReports()
        For Each report In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "reports"))
            File.Copy(report, Path.Combine(Source, Path.GetFileName(report)))
        Next
    End Sub

    ''' <summary>
    ''' Writes a report into the source folder: the stub report Garcia_Rosa_P-1002.csv (nothing
    ''' abnormal) with each "Heading=Value" change applied; a heading it lacks is appended.
    ''' </summary>
    Public Sub WriteReport(ByVal fileName As String, ByVal ParamArray changes() As String)
        Dim lines = File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "reports", "Garcia_Rosa_P-1002.csv"))
        Dim headings As New List(Of String)(lines(0).Split(","c))
        Dim values As New List(Of String)(lines(1).Split(","c))
        For Each change In changes
            Dim heading = change.Substring(0, change.IndexOf("="c))
            Dim value = change.Substring(heading.Length + 1)
            If value.Contains(",") Then value = ControlChars.Quote & value & ControlChars.Quote
            If Not headings.Contains(heading) Then
                headings.Add(heading)
                values.Add("")
            End If
            values(headings.IndexOf(heading)) = value
        Next
        File.WriteAllLines(Path.Combine(Source, fileName), {String.Join(",", headings), String.Join(",", values)})
    End Sub

    Public Function EventLog() As String()
        Return Form.DsBViewerExport.dtEventLog.Select(Function(row) row.File & ": " & row.Message).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If answerTimer IsNot Nothing Then answerTimer.Dispose()
        Form.Close()
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' Runs answer on the next modal window (message box or dialog) from a timer on this thread,
    ''' so that the click which opens the window can return once answer has closed it. A timer
    ''' whose window never opened stops when the form is disposed.
    ''' </summary>
    Public Sub AnswerNextModal(ByVal answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        answerTimer = timer
        AddHandler timer.Tick,
            Sub()
                For Each window As Form In Application.OpenForms
                    If window.Modal Then
                        timer.Stop()
                        answer(window)
                        Return
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    ''' <summary>Every control inside a window, at any depth.</summary>
    Public Shared Function ControlsOf(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(child) {child}.Concat(ControlsOf(child)))
    End Function

End Class

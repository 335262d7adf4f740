''' <summary>Each job of the program, through the Explorer form as the program joins it, on
''' sample.sav, which pspp makes from sample.sps.</summary>
Public Class ExplorerTests
    ''' <summary>
    ''' Built once, on first use of the class: MakeSample runs pspp on a copy of sample.sps in a
    ''' fresh temp folder and returns the path of the sample.sav written there, so every test opens
    ''' the same file.
    ''' </summary>
    Private Shared ReadOnly Sample As String = MakeSample()
    ''' <summary>
    ''' Every test hands its form work to this one queue, so all forms are made, used and disposed
    ''' on the same thread, one test at a time.
    ''' </summary>
    Private Shared ReadOnly UiWork As BlockingCollection(Of Action) = StartUiThread()

    Private Shared Function MakeSample() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        File.Copy("sample.sps", Path.Combine(dir, "sample.sps"))
        ' WaitForExit keeps the path from being returned before pspp has finished writing
        ' sample.sav.
        Process.Start(New ProcessStartInfo("pspp", "sample.sps") With {.WorkingDirectory = dir, .UseShellExecute = False}).WaitForExit()
        Return Path.Combine(dir, "sample.sav")
    End Function

    ''' <summary>One thread for every form, as the program has one for its window.</summary>
    Private Shared Function StartUiThread() As BlockingCollection(Of Action)
        Dim work As New BlockingCollection(Of Action)
        ' Takes queued actions in the order they were added and runs each to its end before the
        ' next; as a background thread it does not keep the test process alive.
        Dim ui As New Thread(Sub()
                                 For Each item As Action In work.GetConsumingEnumerable()
                                     item()
                                 Next
                             End Sub) With {.IsBackground = True}
        ' Windows Forms controls and dialogs need a single-threaded apartment, and the state must
        ' be set before Start.
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Return work
    End Function

    ''' <summary>Runs steps on a new Explorer on the form thread, and throws what they threw.</summary>
    Private Shared Sub WithForm(ByVal steps As Action(Of Explorer))
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            UiWork.Add(Sub()
                           Try
                               Using form As New Explorer()
                                   steps(form)
                               End Using
                           Catch e As Exception
                               ' Capture keeps the original stack trace, so the rethrow on the
                               ' test thread points at the failing step.
                               failure = ExceptionDispatchInfo.Capture(e)
                           End Try
                           ' Set runs whether the steps threw or not, so Wait below always
                           ' returns.
                           done.Set()
                       End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Shows the form, whose Load starts the engine, and opens the sample as the
    ''' file dialog's OK does.</summary>
    Private Shared Sub Open(ByVal form As Explorer, Optional ByVal file As String = Nothing)
        form.Show()
        form.SelectDataFile.FileName = If(file, Sample)
        ' Calls the protected OnFileOk through reflection, so the form's FileOk handler runs with
        ' the chosen name without showing a dialog; a new CancelEventArgs is not cancelled.
        GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.SelectDataFile, {New CancelEventArgs()})
    End Sub

    Private Shared Function Row(ByVal grid As DataGridView, ByVal index As Integer) As String()
        ' CStr of an empty cell's Nothing stays Nothing, which is why some expected rows hold
        ' Nothing rather than "".
        Return Enumerable.Range(0, grid.ColumnCount).Select(Function(c) CStr(grid.Item(c, index).Value)).ToArray()
    End Function

    <Fact>
    Public Sub StartGreetsAndStartsTheEngine()
        WithForm(Sub(form)
                     form.Show()
                     Assert.Equal("Statistical Explorer", form.Text)
                     Assert.Contains("Choose a data file", form.Greeting.Text)
                     Assert.True(Directory.Exists(Explorer.TEMPDIR))
                     Assert.NotNull(p.SPSSP)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingAFileListsLabelsOrNames()
        WithForm(Sub(form)
                     Open(form)
                     form.Variables.SelectedIndex = 2
                     ' A path with an apostrophe; reloading clears the selection on the way.
                     Dim quoted As String = Path.Combine(Path.GetDirectoryName(Sample), "O'Neil.sav")
                     File.Copy(Sample, quoted, True)
                     Open(form, quoted)
                     ' One variable shows a label and two show their names.
                     Assert.Equal({"Test score", "city", "pet"}, form.Variables.Items.Cast(Of String)())
                     Assert.Equal("Click on a variable", form.varhint.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ScaleVariableShowsDescriptivesAndHistogram()
        WithForm(Sub(form)
                     Open(form)
                     form.Variables.SelectedIndex = 0
                     ' Ten of the sample's eleven cases are valid, and 10 / 11 shows as 90.9%.
                     Assert.Equal({"10", "90.9%", "5.50", "5.50", "3.03"}, Row(form.ScaleStats, 0))
                     Assert.True(form.ScaleStats.Visible)
                     ' The OMS OUTFILE scale.* gives the chart folder scale_files, and the count
                     ' restarts at each OMS, so the first chart is 000.jpg.
                     Assert.Equal(Explorer.TEMPDIR & "/scale_files/000.jpg", form.chart.ImageLocation)
                     Assert.True(File.Exists(form.chart.ImageLocation))
                 End Sub)
    End Sub

    <Fact>
    Public Sub CategoricalVariableShowsTopThreeByCount()
        WithForm(Sub(form)
                     Open(form)
                     form.Variables.SelectedIndex = 1
                     ' The first two columns carry no value label; the next three hold the values
                     ' by count, highest first: 4, 3, 2.
                     Assert.Equal({Nothing, Nothing, "Rome", "Oslo", "Lima"}, Row(form.catstats, 0))
                     Assert.Equal({"10", "90.91%", "4", "3", "2"}, Row(form.catstats, 1))
                     Assert.True(File.Exists(form.chart.ImageLocation))
                 End Sub)
    End Sub

    <Fact>
    Public Sub StringVariableLeavesFreeSlotsBlank()
        WithForm(Sub(form)
                     Open(form)
                     form.Variables.SelectedIndex = 2
                     ' Only two values exist, so the third slot is blank; the N of 11 (100.00%)
                     ' comes from summing the frequency table, as pspp gives a string variable no
                     ' Statistics table.
                     Assert.Equal({Nothing, Nothing, "cat", "dog", ""}, Row(form.catstats, 0))
                     Assert.Equal({"11", "100.00%", "6", "5", ""}, Row(form.catstats, 1))
                 End Sub)
    End Sub

    <Fact>
    Public Sub LeavingTheFormStopsTheEngine()
        WithForm(Sub(form)
                     Open(form)
                     ' Raises Leave through the protected OnLeave; a stopped engine has cleared
                     ' its variables, so the count falls to 0.
                     GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {EventArgs.Empty})
                     Assert.Equal(0, p.SPSSP.GetVariableCount())
                 End Sub)
    End Sub

    <Fact>
    Public Sub PlugInStartsAndStopsTheEngine()
        ' No assertions: the test passes if PlugIn returns without throwing.
        Call New PASW_Statistics_().PlugIn()
    End Sub
End Class

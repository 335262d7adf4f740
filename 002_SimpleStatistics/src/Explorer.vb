''' <summary>
''' Lets the user open a data file, lists its variables by label, and shows summary statistics and a
''' chart for whichever variable is clicked. Loading a file submits commands through p.SPSSP and
''' fills four parallel arrays (names, measurement levels, labels, types) whose index matches the
''' Variables list items, so one selected index reads all four. Selecting an item sends scale
''' variables to scalevar and all others to catvar. Both route output tables to an XML workspace
''' named scaleoutput and a JPG chart under TEMPDIR, read values back with XPath queries, and fill a
''' grid. TEMPDIR is created on load and the engine is stopped when the form is left or closed.
''' </summary>
Public Class Explorer
    ''' <summary>
    ''' These four arrays share one index with the Variables list and are filled together in
    ''' SelectDataFile_FileOk, so reordering one without the others breaks the lookups in
    ''' Variables_SelectedValueChanged.
    ''' </summary>
    Public varnames() As String
    Public varmls() As String
    Public varlabels() As String
    Public vartypes() As Integer
    ''' <summary>
    ''' Per-user temp folder used by both analyses; the chart image is read back from its
    ''' scale_files subfolder.
    ''' </summary>
    Public Shared ReadOnly TEMPDIR As String = IO.Path.Combine(IO.Path.GetTempPath(), "SimpleStatistics")
    Public Const VARHINTTEXT As String = "Click on a variable"


    Private Sub SelectDataFile_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SelectDataFile.FileOk
        Dim nvars As Integer
        Dim i As Integer

        ' sender is the file dialog, and late binding reads its filename property.
        Label1.Text = sender.filename
        Variables.Items.Clear()
        p.SPSSP.Submit("SET UNICODE ON.")
        ' Single quotes in the path are doubled so the quoted command literal stays intact, e.g. a
        ' file named it's.sav is sent as 'it''s.sav'.
        p.SPSSP.Submit("GET FILE='" + Replace(sender.filename, "'", "''") + "'.")
        nvars = p.SPSSP.GetVariableCount()
        ReDim varnames(nvars)
        ReDim varmls(nvars)
        ReDim varlabels(nvars)
        ReDim vartypes(nvars)
        ' Slot i in every array matches list item i because items are added in this same loop
        ' order.
        For i = 0 To nvars - 1
            varnames(i) = p.SPSSP.GetVariableName(i)
            varmls(i) = p.SPSSP.GetVariableMeasurementLevel(i)
            varlabels(i) = p.SPSSP.GetVariableLabel(i)
            ' An unlabeled variable is listed by its name instead, e.g. label "" with name age
            ' shows as age.
            If varlabels(i) = "" Then
                varlabels(i) = varnames(i)
            End If
            vartypes(i) = p.SPSSP.GetVariableType(i)
            Variables.Items.Add(varlabels(i))
        Next
        ' Results from the previous file are hidden so nothing stale shows beside the new variable
        ' list.
        varhint.Text = VARHINTTEXT
        varhint.Visible = True
        VarlabelValue.Visible = False
        Varlabel.Visible = False
        chart.Visible = False
        ScaleStats.Visible = False
        catstats.Visible = False

    End Sub


    Private Sub ChooseData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChooseData.Click
        SelectDataFile.ShowDialog()
    End Sub

    Private Sub Explorer_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Leave, Me.FormClosed
        p.SPSSP.StopSPSS()
    End Sub

    Private Sub Explorer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The folder must exist before any chart output is written into it.
        My.Computer.FileSystem.CreateDirectory(TEMPDIR)
        Main()
    End Sub

    Private Sub Variables_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Variables.SelectedValueChanged
        Dim i, vtype As Integer
        Dim varname, mlevel As String

        ' SelectedIndex is -1 after the list is cleared or when nothing is selected, so the
        ' handler returns before indexing the arrays.
        i = Variables.SelectedIndex
        If i < 0 Then
            Exit Sub
        End If
        varname = varnames(i)
        mlevel = varmls(i)
        vtype = vartypes(i)
        varhint.Visible = False
        Me.Cursor = Cursors.WaitCursor
        ' Only the exact text "Scale" takes the descriptive path; any other level is treated as
        ' categorical and passes its type along.
        If mlevel = "Scale" Then
            scalevar(varname)
        Else
            catvar(varname, vtype)
        End If
        VarlabelValue.Text = varlabels(i)
        Varlabel.Visible = True
        VarlabelValue.Visible = True
        varhint.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Sub scalevar(ByVal var As String)
        Dim commands As Array

        ' Tables go to an in-memory XML workspace that the XPath queries below read; OMSEND closes
        ' both destinations so the workspace and image are complete before querying.
        Dim istart As String = "OMS SELECT TABLES/DESTINATION FORMAT=OXML XMLWORKSPACE='scaleoutput'."
        Dim ochart As String = "OMS SELECT CHARTS /DESTINATION FORMAT=OXML IMAGES=YES" & vbLf & "IMAGEFORMAT=JPG CHARTSIZE=75 CHARTFORMAT=IMAGE" & vbLf & "OUTFILE = '" & TEMPDIR & "/scale.xml'."
        Dim examine As String = "EXAMINE VARIABLES=" & var &
        "/PLOT HISTOGRAM" & vbLf & "/STATISTICS DESCRIPTIVES EXTREME(3)."
        Dim iend As String = "OMSEND."
        Dim valid0, Mean0, Median0, StdDev0 As String
        Dim stddevs(), validcs(), means(), medians() As String

        commands = {istart, ochart, examine, iend}
        chart.ImageLocation = Nothing  'needed to close the previously open picture file
        ' The old image is removed so the previous variable's chart cannot be shown again if no
        ' new one is written.
        If My.Computer.FileSystem.FileExists(TEMPDIR & "/scale_files/000.jpg") Then
            My.Computer.FileSystem.DeleteFile(TEMPDIR & "/scale_files/000.jpg")
        End If
        p.SPSSP.Submit(commands)
        valid0 = "//pivotTable[@subType='Case Processing Summary']//cell/@text"
        Mean0 = "//pivotTable[@subType='Descriptives']//category[@text='Mean']//cell/@text"
        Median0 = "//pivotTable[@subType='Descriptives']//category[@text='Median']//cell/@text"
        StdDev0 = "//pivotTable[@subType='Descriptives']//category[@text='Std. Deviation']//cell/@text"
        ' Each query returns cell texts in document order; the first two Case Processing Summary
        ' cells fill the first two grid columns, and only the first cell of each descriptive row
        ' is used.
        validcs = p.SPSSP.EvaluateXPath("scaleoutput", "/", valid0)
        means = p.SPSSP.EvaluateXPath("scaleoutput", "/", Mean0)
        stddevs = p.SPSSP.EvaluateXPath("scaleoutput", "/", StdDev0)
        medians = p.SPSSP.EvaluateXPath("scaleoutput", "/", Median0)

        ' The grid keeps a single row that is overwritten for each scale variable.
        If ScaleStats.Rows.Count = 0 Then
            ScaleStats.Rows.Add()
        End If

        ScaleStats.Item(0, 0).Value = validcs(0)
        ScaleStats.Item(1, 0).Value = validcs(1)
        ScaleStats.Item(2, 0).Value = means(0)
        ScaleStats.Item(3, 0).Value = medians(0)
        ScaleStats.Item(4, 0).Value = stddevs(0)
        ScaleStats.AutoResizeColumns()
        catstats.Visible = False
        ScaleStats.Visible = True
        ' Shown from the fixed path where the chart destination is expected to write its first
        ' image.
        chart.ImageLocation = TEMPDIR & "/scale_files/000.jpg"
        Greeting.Visible = False
        chart.Visible = True
    End Sub


    Sub catvar(ByVal var As String, ByVal vtype As Integer)
        Dim values(), counts() As String
        Dim freq0, freq02, stats0 As String
        Dim stats() As String
        Dim commands As Array
        Dim i, jmax As Integer
        Dim ipct As Double
        Dim nvalid, nmissing As Double


        ' Same output routing as scalevar, so both share the workspace name and image path.
        Dim istart As String = "OMS SELECT TABLES/DESTINATION FORMAT=OXML XMLWORKSPACE='scaleoutput'."
        Dim ochart As String = "OMS SELECT CHARTS /DESTINATION FORMAT=OXML IMAGES=YES" & vbLf & "IMAGEFORMAT=JPG CHARTSIZE=75 CHARTFORMAT=IMAGE" & vbLf & "OUTFILE = '" & TEMPDIR & "/scale.xml'."
        Dim frequencies As String = "FREQUENCIES VARIABLES=" & var &
        "/FORMAT DFREQ/BARCHART FREQ."
        Dim iend As String = "OMSEND."

        commands = {istart, ochart, frequencies, iend}
        chart.ImageLocation = Nothing  'needed to close the previously open picture file
        If My.Computer.FileSystem.FileExists(TEMPDIR & "/scale_files/000.jpg") Then
            My.Computer.FileSystem.DeleteFile(TEMPDIR & "/scale_files/000.jpg")
        End If
        p.SPSSP.Submit(commands)
        If vtype > 0 Then
            freq0 = "//pivotTable[@subType='Frequencies']//group[@text='Valid']/group/group/category/@text"
        Else
            freq0 = "//pivotTable[@subType='Frequencies']//group[@text='Valid']/group/group/category/@text"
        End If
        values = p.SPSSP.EvaluateXPath("scaleoutput", "/", freq0)
        If vtype > 0 Then
            ' The path to the Frequency cells depends on the type: positive vtype searches at any
            ' depth below the second group, other values pass through the category level first.
            freq02 = "//pivotTable[@subType='Frequencies']//group[@text='Valid']/group//category[@text='Frequency']/cell/@text"
        Else
            freq02 = "//pivotTable[@subType='Frequencies']//group[@text='Valid']/group/group/category//category[@text='Frequency']/cell/@text"
        End If

        counts = p.SPSSP.EvaluateXPath("scaleoutput", "/", freq02)
        stats0 = "//pivotTable[@subType='Statistics']//cell/@text"
        stats = p.SPSSP.EvaluateXPath("scaleoutput", "/", stats0)

        ' Two rows are created once; row 0 holds category values and row 1 the matching counts, in
        ' columns 2 to 4.
        If catstats.Rows.Count = 0 Then
            catstats.Rows.Add(2)
        End If


        catstats.Item(0, 1).Value = stats(0)
        ' The first two Statistics cells are read as valid and missing counts; e.g. 90 valid and
        ' 10 missing give 0.9, shown as 90.00%.
        nvalid = CDbl(stats(0))
        nmissing = CDbl(stats(1))
        ipct = nvalid / (nvalid + nmissing)
        catstats.Item(1, 1).Value = Format(ipct, "Percent")

        ' DFREQ orders categories most frequent first, so columns 2 to 4 show the top three; with
        ' fewer counts, e.g. UBound 1, column 4 is blanked.
        jmax = UBound(counts)
        For i = 0 To 2
            If i <= jmax Then
                catstats.Item(2 + i, 0).Value = values(i)
                catstats.Item(2 + i, 1).Value = counts(i)
            Else
                catstats.Item(2 + i, 0).Value = ""
                catstats.Item(2 + i, 1).Value = ""
            End If
        Next
        ScaleStats.Visible = False
        catstats.Visible = True
        chart.ImageLocation = TEMPDIR & "/scale_files/000.jpg"
        Greeting.Visible = False
        chart.Visible = True
        ' Focus goes back to the list so arrow keys keep stepping through the variables.
        Variables.Focus()
    End Sub


    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
End Class

''' <summary>The light controls on the form: spectrum, PAR scenario, schedule list, clouds.</summary>
Public Class LightTests
    ' Puts an entry into the schedule editor: times "HH:mm" and the levels in row order.
    Private Shared Sub Edit(ByVal f As DrasaRex.Form1, ByVal start As String, ByVal [stop] As String, ParamArray levels() As Integer)
        ' A picker needs a whole Date, so the "HH:mm" text is parsed to a TimeSpan and added to
        ' today's midnight. Only the time part shows in the list row.
        f.DateTimePicker6.Value = Date.Today.Add(TimeSpan.Parse(start))
        f.DateTimePicker7.Value = Date.Today.Add(TimeSpan.Parse([stop]))
        ' The levels go to the controls in this order: 4, 6, 9, 8, 10, 11, 12, 13. Note that 9
        ' comes before 8. Row A shows 011 to 018 in the order the levels were passed, so this
        ' array follows the row's column order.
        Dim n() As NumericUpDown = {Level(f, 4), Level(f, 6), f.NumericUpDown9, f.NumericUpDown8, f.NumericUpDown10, f.NumericUpDown11, f.NumericUpDown12, f.NumericUpDown13}
        ' Exactly eight levels must be passed. Fewer throws IndexOutOfRangeException, and any
        ' extra levels are ignored.
        For i As Integer = 0 To 7
            n(i).Value = levels(i)
        Next
    End Sub

    ' NumericUpDown4 and 6 are Private in the designer part; they are found by name.
    Private Shared Function Level(ByVal f As DrasaRex.Form1, ByVal n As Integer) As NumericUpDown
        ' Find with True searches nested containers too. Single throws when there is no match or
        ' more than one, so a renamed or duplicated control fails here rather than later.
        Return CType(f.Controls.Find("NumericUpDown" & n, True).Single(), NumericUpDown)
    End Function

    ' Inserts entry A at row 1, then entry B at row 1: B, A, placeholders.
    Private Shared Sub InsertTwo(ByVal f As DrasaRex.Form1)
        ' Selecting a row loads it into the editor, so Edit has to come after the selection. In
        ' the other order, the selection would overwrite the values just typed.
        f.ListBox1.SelectedIndex = 0
        Edit(f, "06:30", "08:00", 11, 12, 13, 14, 15, 16, 17, 18)
        f.Button19.PerformClick()
        ' Inserting at row 1 again pushes A down to row 2.
        f.ListBox1.SelectedIndex = 0
        Edit(f, "09:00", "10:00", 70, 70, 70, 70, 70, 70, 70, 70)
        f.Button19.PerformClick()
    End Sub

    ''' <summary>
    ''' List rows after the two-digit row number: each field is preceded by three spaces, times are
    ''' HH:mm, and levels are padded to three digits.
    ''' </summary>
    Private Const A As String = "   06:30   08:00   011   012   013   014   015   016   017   018"
    Private Const B As String = "   09:00   10:00   070   070   070   070   070   070   070   070"
    Private Const Placeholder As String = "   00:00   23:59   100   100   100   100   100   100   100   100"

    <Fact>
    Public Sub ALightLevelRedrawsTheSpectrum()
        Dim f As DrasaRex.Form1 = StartForm()
        Level(f, 6).Value = 30
        ' 450 nm: blue 1 + blue 2/20 + blue 3/200 + white = 30 + 5 + 0.5 + 100
        Assert.Equal(136.0, f.Chart4.Series("spektrum").Points.First(Function(p) p.XValue = 450).YValues(0))
        ' The series holds 28 points after the redraw.
        Assert.Equal(28, f.Chart4.Series("spektrum").Points.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub AScenarioFileLoadsAndItsChartShowsTheTickedColours()
        ' Rows 1-4 are periods (white 10, 20, 30, 40; blue 1 five less; the rest 50), rows 5-40
        ' the 00:00-23:59 rows that end the chart.
        Dim fields As New Text.StringBuilder
        ' Minutes after midnight: 360 is 06:00, 480 is 08:00, 720 is 12:00, 1080 is 18:00 and 1320
        ' is 22:00. Period i runs from times(i) to times(i + 1).
        Dim times() As Integer = {360, 480, 720, 1080, 1320}
        For i As Integer = 0 To 39
            If i < 4 Then
                ' Ten fields per row: start, stop, then eight levels, each followed by a comma.
                ' For i = 1 this gives "480,720,20,15,50,...", which the list shows as row 02 with
                ' 08:00 12:00 020 015.
                fields.Append(times(i) & "," & times(i + 1) & "," & (10 * i + 10) & "," & (10 * i + 5) & ",50,50,50,50,50,50,")
            Else
                ' 0 to 1439 minutes is 00:00 to 23:59.
                fields.Append("0,1439,100,100,100,100,100,100,100,100,")
            End If
        Next
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "light-test.pss")
        ' The comma list is written inside a minimal RTF document.
        IO.File.WriteAllText(file, "{\rtf1\ansi " & fields.ToString() & "}")
        Dim f As DrasaRex.Form1 = StartForm()
        ' Only white is ticked at first, so blue 1 (CheckBox20) starts with an empty series.
        f.CheckBox19.Checked = True
        For Each c As CheckBox In {f.CheckBox20, f.CheckBox21, f.CheckBox22, f.CheckBox23, f.CheckBox24, f.CheckBox25, f.CheckBox26}
            c.Checked = False
        Next
        ' Button75 loads the file whose path is handed to Dialogs.
        Dialogs(Sub() f.Button75.PerformClick(), file)
        Assert.Equal(40, f.ListBox3.Items.Count)
        Assert.Equal("02   08:00   12:00   020   015   050   050   050   050   050   050", f.ListBox3.Items(1))
        ' Row 1 is not plotted; each later period gives a point at its stop time.
        Assert.Equal("720:20 1080:30 1320:40", Points(f, "white"))
        Assert.Equal("", Points(f, "blue1"))
        f.CheckBox20.Checked = True
        ' Blue 1 is five below white, so it plots 15, 25 and 35 at the same stop times. Ticking it
        ' leaves white's points as they were.
        Assert.Equal("720:15 1080:25 1320:35", Points(f, "blue1"))
        Assert.Equal("720:20 1080:30 1320:40", Points(f, "white"))
        f.CheckBox19.Checked = False
        ' Unticking a colour empties its series instead of hiding it.
        Assert.Equal("", Points(f, "white"))
        f.Close()
    End Sub

    Private Shared Function Points(ByVal f As DrasaRex.Form1, ByVal series As String) As String
        ' Joins "x:y" pairs with spaces, and an empty series gives "". The values here are whole
        ' numbers, so no decimal separator appears.
        Return String.Join(" ", From p In f.Chart5.Series(series).Points Select p.XValue & ":" & p.YValues(0))
    End Function

    <Fact>
    Public Sub InsertingPutsTheEntryAtTheSelectedRowAndMovesTheRestDown()
        Dim f As DrasaRex.Form1 = StartForm()
        InsertTwo(f)
        Assert.Equal({"01" & B, "02" & A, "03" & Placeholder}, f.ListBox1.Items.Cast(Of String).Take(3))
        ' The list keeps 40 rows, so each insert pushes the bottom row out.
        Assert.Equal(40, f.ListBox1.Items.Count)
        Assert.Equal("40" & Placeholder, f.ListBox1.Items(39))
        f.Close()
    End Sub

    <Fact>
    Public Sub DeletingRemovesTheSelectedRowAndFillsRow40FromTheEditor()
        Dim f As DrasaRex.Form1 = StartForm()
        InsertTwo(f)
        f.ListBox1.SelectedIndex = 0
        ' Button21 deletes row 1 (B). A moves up, and row 40 is filled from the editor, which
        ' still holds B from the selection just before.
        f.Button21.PerformClick()
        Assert.Equal({"01" & A, "02" & Placeholder}, f.ListBox1.Items.Cast(Of String).Take(2))
        Assert.Equal("40" & B, f.ListBox1.Items(39))
        ' Row 40 itself: nothing below it moves up, the editor entry (row 40 loaded) stays.
        f.ListBox1.SelectedIndex = 39
        Edit(f, "09:00", "10:00", 71, 71, 71, 71, 71, 71, 71, 71)
        f.Button21.PerformClick()
        Assert.Equal("40   09:00   10:00   071   071   071   071   071   071   071   071", f.ListBox1.Items(39))
        Assert.Equal("01" & A, f.ListBox1.Items(0))
        f.Close()
    End Sub

    <Fact>
    Public Sub SelectingARowLoadsItIntoTheEditorAndNoSelectionAsksForOne()
        Dim f As DrasaRex.Form1 = StartForm()
        InsertTwo(f)
        ' Setting SelectedIndex to its current value raises no change event. Going through row 3
        ' first makes sure row 2 is loaded.
        f.ListBox1.SelectedIndex = 2
        f.ListBox1.SelectedIndex = 1
        Assert.Equal("06:30 08:00", f.DateTimePicker6.Text & " " & f.DateTimePicker7.Text)
        Assert.Equal({11D, 12D, 13D, 14D, 15D, 16D, 17D, 18D}, {Level(f, 4).Value, Level(f, 6).Value, f.NumericUpDown9.Value, f.NumericUpDown8.Value, f.NumericUpDown10.Value, f.NumericUpDown11.Value, f.NumericUpDown12.Value, f.NumericUpDown13.Value})
        f.ListBox1.SelectedIndex = -1
        ' With no selection, Button19 only asks for one, and the list stays as it was.
        Assert.Equal({"Select item!"}, Dialogs(Sub() f.Button19.PerformClick()))
        Assert.Equal("02" & A, f.ListBox1.Items(1))
        f.Close()
    End Sub

    <Fact>
    Public Sub TheCloudSlidersShowTheirWordAndValue()
        Dim f As DrasaRex.Form1 = StartForm()
        ' OnScroll is protected. Setting Value raises ValueChanged but not Scroll, so the Scroll a
        ' drag would raise is invoked by reflection.
        Dim scroll As MethodInfo = GetType(TrackBar).GetMethod("OnScroll", BindingFlags.Instance Or BindingFlags.NonPublic)
        f.TrackBar1.Value = 45
        scroll.Invoke(f.TrackBar1, {EventArgs.Empty})
        f.TrackBar2.Value = 70
        scroll.Invoke(f.TrackBar2, {EventArgs.Empty})
        ' Label97 shows the word for TrackBar1 (45 gives "moderate"), and Label98 shows
        ' TrackBar2's number.
        Assert.Equal("moderate 70", f.Label97.Text & " " & f.Label98.Text)
        f.Close()
    End Sub
End Class

''' <summary>The light jobs that talk to the device: start dates and clouds.</summary>
Public Class LightDeviceTests
    Implements IClassFixture(Of Device)

    ''' <summary>
    ''' mark is an earlier length of the log, so Log(mark) returns only what was written since. A
    ''' mark longer than the log throws.
    ''' </summary>
    Private Shared Function Log(Optional ByVal mark As Integer = 0) As String
        Return IO.File.ReadAllText("/tmp/doser.log").Substring(mark)
    End Function

    Private Shared Function Pickers(ByVal f As DrasaRex.Form1) As DateTimePicker()
        ' The pickers are in the same order as the ticks CheckBox30 to CheckBox27.
        Return {f.DateTimePicker19, f.DateTimePicker18, f.DateTimePicker17, f.DateTimePicker16}
    End Function

    <Fact>
    Public Sub SavedStartDatesReadBack()
        Dim f As DrasaRex.Form1 = StartForm()
        Connect(f)
        For Each c As CheckBox In {f.CheckBox30, f.CheckBox29, f.CheckBox28, f.CheckBox27}
            c.Checked = True
        Next
        ' Includes a leap day, and dates on both sides of today.
        Dim dates() As Date = {New Date(2025, 1, 1), New Date(2025, 6, 1), New Date(2024, 2, 29), New Date(2026, 12, 1)}
        For i As Integer = 0 To 3
            Pickers(f)(i).Value = dates(i)
        Next
        Assert.Empty(Dialogs(Sub() f.Button10.PerformClick()))
        For Each p As DateTimePicker In Pickers(f)
            ' The pickers are overwritten so that the later equality holds only if Button51 reads
            ' the dates back from the device.
            p.Value = New Date(2020, 1, 1)
        Next
        Assert.Empty(Dialogs(Sub() f.Button51.PerformClick()))
        Assert.Equal(dates, From p In Pickers(f) Select p.Value.Date)
        ' The next day, 2025-01-02, is written as 4385 in AnUntickedStartDateIsNotSaved.
        Assert.Contains("#2 2200 4384 -> ", Log())
        ' A start date after today counts no run time yet.
        f.DateTimePicker19.Value = Today.AddDays(10)
        Assert.Empty(Dialogs(Sub() f.Button10.PerformClick()))
        Assert.Empty(Dialogs(Sub() f.Button51.PerformClick()))
        Assert.Equal(0, f.ProgressBar5.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub AnUntickedStartDateIsNotSaved()
        Dim f As DrasaRex.Form1 = StartForm()
        Connect(f)
        f.CheckBox30.Checked = True
        f.CheckBox29.Checked = False
        f.DateTimePicker19.Value = New Date(2025, 1, 2)
        f.DateTimePicker18.Value = New Date(2025, 1, 3)
        Dim mark As Integer = Log().Length
        Assert.Empty(Dialogs(Sub() f.Button10.PerformClick()))
        Assert.Contains("#2 2200 4385 -> ", Log(mark))
        ' Unticking CheckBox29 keeps DateTimePicker18's date from being written.
        Assert.DoesNotContain("#2 2202 ", Log(mark))
        f.Close()
    End Sub

    <Fact>
    Public Sub SavedCloudSettingsReadBack()
        Dim f As DrasaRex.Form1 = StartForm()
        Connect(f)
        f.TrackBar1.Value = 65
        f.TrackBar2.Value = 30
        f.ComboBox5.SelectedIndex = 2
        f.NumericUpDown22.Value = 5
        f.VCheckBox2.Checked = True
        Assert.Empty(Dialogs(Sub() f.Button71.PerformClick()))
        f.TrackBar1.Value = 10
        f.TrackBar2.Value = 0
        f.ComboBox5.SelectedIndex = 0
        f.VCheckBox2.Checked = False
        Assert.Empty(Dialogs(Sub() f.Button70.PerformClick()))
        ' After the readback, TrackBar1 at 65 shows "strong", and Label98 repeats TrackBar2's 30.
        Assert.Equal("65 strong 30 30 5 True", String.Join(" ", f.TrackBar1.Value, f.Label97.Text, f.TrackBar2.Value, f.Label98.Text, f.NumericUpDown22.Value, f.VCheckBox2.Checked))
        f.Close()
    End Sub

    <Fact>
    Public Sub CloudPreviewSendsModeDimLevelAndStartAndStopUndoesIt()
        Dim f As DrasaRex.Form1 = StartForm()
        Connect(f)
        f.ComboBox5.SelectedIndex = 1
        f.TrackBar1.Value = 65
        Dim mark As Integer = Log().Length
        Assert.Empty(Dialogs(Sub() f.Button72.PerformClick()))
        ' Each write is logged as one line. RemoveEmptyEntries drops the empty piece after the
        ' final line feed.
        Assert.Equal({"#2 968 1 -> ", "#2 1022 50 -> ", "#2 1024 1 -> "}, Log(mark).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries))
        mark = Log().Length
        f.Button81.PerformClick()
        ' Button81 sends 100 to 1022 and 0 to 1024.
        Assert.Equal({"#2 1022 100 -> ", "#2 1024 0 -> "}, Log(mark).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries))
        f.Close()
    End Sub
End Class

''' <summary>The ATO settings tab: auto top-off save, DC pump and alarm test.</summary>
Public Class AtoTests
    Implements IClassFixture(Of Device)

    ''' <summary>
    ''' Opens a fresh form, connects it to the device and selects TabPage2, the ATO page whose
    ''' controls the tests below click.
    ''' </summary>
    Private Shared Function ConnectedOnAtoTab() As DrasaRex.Form1
        Dim f As DrasaRex.Form1 = StartForm()
        Connect(f)
        f.TabControl1.SelectedTab = f.TabPage2
        Return f
    End Function

    <Fact>
    Public Sub SavedSettingsComeBackOnReadSettings()
        Dim f As DrasaRex.Form1 = ConnectedOnAtoTab()
        f.CheckBox52.Checked = True
        f.CheckBox49.Checked = True
        f.NumericUpDown25.Value = 45
        f.CheckBox44.Checked = True
        f.CheckBox1.Checked = True
        f.CheckBox42.Checked = True
        f.ComboBox32.SelectedIndex = 2
        f.DateTimePicker11.Value = New Date(2014, 4, 11, 7, 5, 0)
        f.DateTimePicker29.Value = New Date(2014, 4, 11, 21, 40, 0)
        f.DateTimePicker35.Value = New Date(2014, 4, 11, 6, 30, 0)
        f.DateTimePicker34.Value = New Date(2014, 4, 11, 23, 15, 0)
        Assert.Empty(Dialogs(Sub() f.Button15.PerformClick()))
        ' Read settings (this tab's Button117, Button113's handler) sets every control from the
        ' device; unsaved, they would show its defaults.
        Dialogs(Sub() f.Button117.PerformClick())
        Assert.True(f.CheckBox52.Checked And f.CheckBox49.Checked And f.CheckBox44.Checked And f.CheckBox1.Checked And f.CheckBox42.Checked)
        Assert.Equal(45D, f.NumericUpDown25.Value)
        Assert.Equal(2, f.ComboBox32.SelectedIndex)
        Assert.Equal("07:05 21:40 06:30 23:15", String.Join(" ", From p In {f.DateTimePicker11, f.DateTimePicker29, f.DateTimePicker35, f.DateTimePicker34} Select p.Value.ToString("HH:mm")))
        ' 07:05 is 7 × 60 + 5 = 425 minutes after midnight, so the log must show setting 572
        ' written with DateTimePicker11's time.
        Assert.Contains("#2 572 425 -> ", Log())
        f.Close()
    End Sub

    <Fact>
    Public Sub SaveWithThePortClosedAsksToReconnect()
        Dim f As DrasaRex.Form1 = StartForm()
        f.TabControl1.SelectedTab = f.TabPage2
        ' mark is the log length before the click, so Log(mark) holds only the frames the device
        ' got after it; an empty string means saving sent nothing while the port was closed.
        Dim mark As Integer = Log().Length
        Assert.Equal({"Reconnect with doser firstly!"}, Dialogs(Sub() f.Button15.PerformClick()))
        Assert.Equal("", Log(mark))
        f.Close()
    End Sub

    <Fact>
    Public Sub DcPumpTurnsOnSetsPowerAndTurnsOff()
        Dim f As DrasaRex.Form1 = ConnectedOnAtoTab()
        f.Button13.Text = "Manual turn on" ' its caption in the designer
        Dim mark As Integer = Log().Length
        f.Button13.PerformClick()
        Assert.True(f.VTrackBar2.Enabled)
        Assert.Equal("Manual turn off", f.Button13.Text)
        f.VTrackBar2.Value = 90
        f.Button13.PerformClick()
        Assert.False(f.VTrackBar2.Enabled)
        Assert.Equal("Manual turn on", f.Button13.Text)
        ' Turning on writes 1 to setting 124, moving the track bar writes its value, 90, to 126,
        ' and turning off writes 0 to 124; each write gets an empty reply, shown as nothing after
        ' "-> ".
        Assert.Equal("#2 124 1 -> |#2 126 90 -> |#2 124 0 -> |", Log(mark).Replace(vbLf, "|"))
        f.Close()
    End Sub

    <Fact>
    Public Sub AlarmTestSendsTheAlarmTypeThenStarts()
        Dim f As DrasaRex.Form1 = ConnectedOnAtoTab()
        f.ComboBox7.SelectedIndex = 2
        Dim mark As Integer = Log().Length
        f.Button32.PerformClick()
        ' With ComboBox7 at index 2, the device must first get 400 at setting 134, then 1 at
        ' setting 132, in that order.
        Assert.Equal("#2 134 400 -> |#2 132 1 -> |", Log(mark).Replace(vbLf, "|"))
        f.Close()
    End Sub
End Class

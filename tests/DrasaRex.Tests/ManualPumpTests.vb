''' <summary>The Manual control tab: pump switches, speed lists and calibration.</summary>
Public Class ManualPumpTests
    Implements IClassFixture(Of Device)

    ''' <summary>
    ''' Opens a connected form on the Manual tab with calibration mode on, pump 2 chosen and the
    ''' first amount in ComboBox14 selected.
    ''' </summary>
    Private Shared Function ConnectedOnManualTab() As DrasaRex.Form1
        Dim f As DrasaRex.Form1 = StartForm()
        Connect(f)
        f.TabControl1.SelectedTab = f.TabPage7
        f.CheckBox41.Checked = True ' calibration mode
        f.ComboBox13.SelectedIndex = 1 ' pump 2
        f.ComboBox14.SelectedIndex = 0 ' 10 ml
        Return f
    End Function

    <Fact>
    Public Sub CalibrationSavesMillisecondsPerMlOfThePump()
        Dim f As DrasaRex.Form1 = ConnectedOnManualTab()
        Dim mark As Integer = Log().Length
        ' Button37 starts the stopwatch and Button38 stops it. About 1.5 s lie between the two.
        f.Button37.PerformClick()
        Wait(1500)
        f.Button38.PerformClick()
        Dim seconds As String = f.Label208.Text
        Assert.InRange(CDbl(seconds), 0.5, 3)
        ' Label211 is 600 divided by the seconds. For example, 1.5 s gives 400.
        Assert.Equal(CStr(600 / CDbl(seconds)), f.Label211.Text)
        ' The value written to 142 is 60000 divided by Label211. For example, 400 gives 150.
        Assert.Equal("#2 1676 1 -> |#108 -> |#2 142 " & CStr(60000 / CDbl(f.Label211.Text)) & " -> |", Log(mark).Replace(vbLf, "|"))
        Wait(300)
        ' An unchanged time 300 ms later shows the stopwatch stopped.
        Assert.Equal(seconds, f.Label208.Text) ' stopped
        f.Close()
    End Sub

    <Fact>
    Public Sub StartingAgainRestartsTheStopwatchFromZero()
        Dim f As DrasaRex.Form1 = ConnectedOnManualTab()
        f.Button37.PerformClick()
        Wait(1500)
        Dim first As Double = CDbl(f.Label208.Text)
        ' A second start resets the count. After 300 ms the stop shows about 0.3 s, well below the
        ' first reading.
        f.Button37.PerformClick()
        Wait(300)
        f.Button38.PerformClick()
        Assert.InRange(CDbl(f.Label208.Text), 0.1, first - 0.5)
        f.Close()
    End Sub

    ' Started in Polish, so the pump's label is "Wył." as polish() leaves it; the first click switches it on.
    <Fact>
    Public Sub PumpSwitchesOnAndOff()
        ' language=1 selects Polish at start-up.
        Dim language As String = IO.Path.Combine(DrasaRex.My.MyProject.Application.Info.DirectoryPath, "language.ini")
        IO.File.WriteAllText(language, "[Settings]" & vbCrLf & "language=1" & vbCrLf)
        Dim f As DrasaRex.Form1 = ConnectedOnManualTab()
        Try
            Assert.Equal("Wył.", f.Label43.Text)
            Dim mark As Integer = Log().Length
            Click(f.PictureBox29)
            Assert.Equal("On", f.Label43.Text)
            Assert.Equal(48, f.PictureBox29.Image.Height) ' but_on
            Click(f.PictureBox29)
            Assert.Equal("Off", f.Label43.Text)
            Assert.Equal(49, f.PictureBox29.Image.Height) ' but_off
            Assert.Equal("#2 100 1 -> |#2 100 0 -> |", Log(mark).Replace(vbLf, "|"))
        Finally
            f.Close()
            ' Deleting the file lets later tests start in English.
            IO.File.Delete(language)
        End Try
    End Sub

    <Fact>
    Public Sub OnlyOnePumpRunsAtATime()
        Dim f As DrasaRex.Form1 = ConnectedOnManualTab()
        ' The switch state is taken from the label text, so both pumps are set to "Off" before
        ' clicking.
        f.Label43.Text = "Off"
        f.Label40.Text = "Off"
        Click(f.PictureBox29)
        Dim mark As Integer = Log().Length
        Click(f.PictureBox30)
        ' Pump 2 is refused while pump 1 runs, and nothing is sent.
        Assert.Equal("Other pump is working now!", f.RTB1.Text)
        Assert.Equal("Off", f.Label40.Text)
        Assert.Equal("", Log(mark))
        ' Switches pump 1 off so the device is not left running.
        Click(f.PictureBox29)
        f.Close()
    End Sub

    <Fact>
    Public Sub SpeedListWritesThePumpSpeed()
        Dim f As DrasaRex.Form1 = ConnectedOnManualTab()
        Dim mark As Integer = Log().Length
        f.ComboBox17.SelectedIndex = 0 ' Precise
        ' Choosing "Precise" writes 100 to 114 at once.
        Assert.Equal("#2 114 100 -> |", Log(mark).Replace(vbLf, "|"))
        f.Close()
    End Sub
End Class

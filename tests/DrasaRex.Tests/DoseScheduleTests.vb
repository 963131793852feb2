''' <summary>
''' Dose settings tab: each channel's preview of dose size and dose times follows its three
''' inputs (daily volume, doses a day, first dose). Index 1 of a doses-a-day list is 2 doses,
''' index 2 is 4 doses. Times and numbers are shown in the current culture.
''' </summary>
Public Class DoseScheduleTests
    Private Shared ReadOnly Eight As DateTime = Today.AddHours(8)

    ''' <summary>The schedule text: a line per dose, first dose plus each offset in hours.</summary>
    Private Shared Function Schedule(first As DateTime, dose As Double, ParamArray hours As Integer()) As String
        Return String.Join(vbCr, {0}.Concat(hours).Select(Function(h) first.AddHours(h).ToShortTimeString() & " / " & dose.ToString() & "ml"))
    End Function

    <Fact>
    Public Sub Channel1FollowsFirstDoseTime()
        Dim f As DrasaRex.Form1 = StartForm()
        f.ComboBox8.SelectedIndex = 2
        f.NumericUpDown2.Value = 10
        f.DateTimePicker8.Value = Eight
        Assert.Equal((2.5).ToString(), f.Label172.Text)
        Assert.Equal(Schedule(Eight, 2.5, 6, 12, 18), f.Label44.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Channel2FollowsFirstDoseTime()
        Dim f As DrasaRex.Form1 = StartForm()
        f.ComboBox9.SelectedIndex = 2
        f.NumericUpDown3.Value = 10
        f.DateTimePicker9.Value = Eight
        Assert.Equal((2.5).ToString(), f.Label173.Text)
        Assert.Equal(Schedule(Eight, 2.5, 6, 12, 18), f.Label76.Text)
        f.Close()
    End Sub

    ''' <summary>Each input in turn; two doses take the second time from the channel's own start.</summary>
    <Fact>
    Public Sub Channel6FollowsEachInput()
        Dim f As DrasaRex.Form1 = StartForm()
        f.NumericUpDown57.Value = 10
        f.DateTimePicker39.Value = Eight
        f.ComboBox55.SelectedIndex = 2
        Assert.Equal((2.5).ToString(), f.Label390.Text)
        Assert.Equal(Schedule(Eight, 2.5, 6, 12, 18), f.Label387.Text)
        f.NumericUpDown57.Value = 20
        Assert.Equal(Schedule(Eight, 5, 6, 12, 18), f.Label387.Text)
        f.DateTimePicker39.Value = Eight.AddHours(1)
        Assert.Equal(Schedule(Eight.AddHours(1), 5, 6, 12, 18), f.Label387.Text)
        f.ComboBox55.SelectedIndex = 1
        Assert.Equal(Schedule(Eight.AddHours(1), 10, 12), f.Label387.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Channel7FollowsEachInput()
        Dim f As DrasaRex.Form1 = StartForm()
        f.NumericUpDown56.Value = 10
        f.DateTimePicker38.Value = Eight
        f.ComboBox54.SelectedIndex = 2
        Assert.Equal((2.5).ToString(), f.Label385.Text)
        Assert.Equal(Schedule(Eight, 2.5, 6, 12, 18), f.Label386.Text)
        f.NumericUpDown56.Value = 20
        Assert.Equal(Schedule(Eight, 5, 6, 12, 18), f.Label386.Text)
        f.DateTimePicker38.Value = Eight.AddHours(1)
        Assert.Equal(Schedule(Eight.AddHours(1), 5, 6, 12, 18), f.Label386.Text)
        f.Close()
    End Sub
End Class

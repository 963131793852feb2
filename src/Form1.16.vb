' Turns dosing-schedule settings into on-screen timetables and sends pump commands to a doser over
' the serial link, all through the shared write routine. Every command is sent as a "#2" message
' with two fields after it, each ending in a carriage return: a number the doser keys on, then a
' value. Two pieces of state tie handlers together: pumpflag allows only one manual pump to run at
' a time, and Label208 keeps the calibration stopwatch reading for Button38_Click_1 and
' Button42_Click_1. Option Compare Text makes the string tests on label and button captions
' case-insensitive.
Option Compare Text
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports System.Windows
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a dosing timetable from the total amount in NumericUpDown56, the first-dose time in
    ''' DateTimePicker38 and the schedule chosen in ComboBox54. Each case splits the total into N
    ''' equal doses and lists N times from the start time. Case 0 gives 1 dose, case 1 gives 2 at 12
    ''' h, case 2 gives 4 at 6 h, case 3 gives 6 at 4 h and case 4 gives 12 at 2 h. Case 5 splits by
    ''' 24 and shows one hourly line. Case 6 gives 5 doses and case 7 gives 11, both one hour apart.
    ''' If nothing is selected (index -1), no case matches and both labels keep their old text.
    ''' </summary>
    Private Sub kanal7()

        ' Holds the per-dose amount as text, formatted with the current culture's decimal
        ' separator, for example "1.67" or "1,67".
        Dim amount_dose_new As String
        ' The amount is kept in hundredths of a millilitre so that rounding to Integer keeps two
        ' decimals. Each assignment from a Decimal or Double rounds to the nearest whole number,
        ' with ties going to the even number.
        Dim amount_new As Integer
        Select Case Me.ComboBox54.SelectedIndex

            Case 0 'raz na dobe
                ' Worked example for a 10 ml total: 10*100 = 1000 hundredths, and 1000/1 = 1000,
                ' which gives "10".
                amount_new = NumericUpDown56.Value * 100
                amount_new = amount_new / 1
                amount_dose_new = amount_new / 100
                Label385.Text = amount_dose_new
                ' Every timetable line has the form "time / amountml", and lines are joined with
                ' vbCr.
                Label386.Text = DateTimePicker38.Value.ToShortTimeString & " / " & Label385.Text & "ml"
            Case 1 ' raz na 12 godzin
                amount_new = NumericUpDown56.Value * 100
                ' Worked example for 10 ml split into two: 1000/2 = 500, and 500/100 gives "5".
                amount_new = amount_new / 2
                amount_dose_new = amount_new / 100
                Label385.Text = amount_dose_new
                ' DateTimePicker5 serves as a scratch value for each later dose time. It ends up
                ' holding the last dose time that was listed. ToShortTimeString shows only the
                ' time of day, so doses that fall after midnight wrap around, for example 20:00 +
                ' 12 h shows 08:00.
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(12)
                Dim second_Dose = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                Label386.Text = DateTimePicker38.Value.ToShortTimeString & " / " & Label385.Text & "ml" & vbCr & second_Dose
            Case 2 ' raz na 6 godzin
                amount_new = NumericUpDown56.Value * 100
                amount_new = amount_new / 4
                amount_dose_new = amount_new / 100
                Label385.Text = amount_dose_new
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(6)
                Dim second_Dose = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(12)
                Dim third_Dose = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(18)
                Dim fourth_Dose = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                Label386.Text = DateTimePicker38.Value.ToShortTimeString & " / " & Label385.Text & "ml" & vbCr & second_Dose & vbCr & third_Dose & vbCr & fourth_Dose
            Case 3 ' raz na 4 godziny
                amount_new = NumericUpDown56.Value * 100
                ' Worked example for 10 ml split into six: 1000/6 = 166.67, which rounds to 167,
                ' and 167/100 gives "1.67". The six doses then add up to 10.02 ml.
                amount_new = amount_new / 6
                amount_dose_new = amount_new / 100
                Label385.Text = amount_dose_new
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(4)
                Dim second_Dose = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(8)
                Dim third_Dose = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(12)
                Dim fourth_Dose = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(16)
                Dim fifth_Dose = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(20)
                Dim sixth_Dose = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                Label386.Text = DateTimePicker38.Value.ToShortTimeString & " / " & Label385.Text & "ml" & vbCr & second_Dose & vbCr & third_Dose & vbCr & fourth_Dose & vbCr & fifth_Dose & vbCr & sixth_Dose
            ' Twelve doses two hours apart, starting at DateTimePicker38 and ending 22 hours
            ' later.
            Case 4 ' raz na 2 godziny
                amount_new = NumericUpDown56.Value * 100
                amount_new = amount_new / 12
                amount_dose_new = amount_new / 100
                Label385.Text = amount_dose_new
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(2)
                Dim snd = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(4)
                Dim third = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(6)
                Dim fourth = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(8)
                Dim fifth = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(10)
                Dim sixth = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(12)
                Dim seventh = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(14)
                Dim eighth = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(16)
                Dim ninth = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(18)
                Dim tenth = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(20)
                Dim eleventh = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(22)
                Dim twelfth = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                Label386.Text = DateTimePicker38.Value.ToShortTimeString & " / " & Label385.Text & "ml" & vbCr & snd & vbCr & third & vbCr & fourth & vbCr & fifth & vbCr & sixth & vbCr & seventh & vbCr & eighth & vbCr & ninth & vbCr & tenth & vbCr & eleventh & vbCr & twelfth
            Case 5 ' ciagla dawka
                amount_new = NumericUpDown56.Value * 100
                ' The total is split by 24 and the time list is replaced by a single text: the
                ' first dose time, "+ every hour" and the amount. Worked example: 10 ml gives
                ' 1000/24 = 41.67, which rounds to 42, so each hourly dose is "0.42" ml.
                amount_new = amount_new / 24
                amount_dose_new = amount_new / 100
                Label385.Text = amount_dose_new
                Label386.Text = ("First dose:" & vbCr & DateTimePicker38.Value.ToShortTimeString & vbCr & "+ every hour" & vbCr & Label385.Text & "ml")
            Case 6 ' 1 h 
                amount_new = NumericUpDown56.Value * 100
                ' Five doses at the start time and 1, 2, 3 and 4 hours after it, each one fifth of
                ' the total.
                amount_new = amount_new / 5
                amount_dose_new = amount_new / 100
                Label385.Text = amount_dose_new
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(1)
                Dim snd = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(2)
                Dim third = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(3)
                Dim fourth = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(4)
                Dim fifth = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                Label386.Text = DateTimePicker38.Value.ToShortTimeString & " / " & Label385.Text & "ml" & vbCr & snd & vbCr & third & vbCr & fourth & vbCr & fifth & vbCr
            Case 7
                amount_new = NumericUpDown56.Value * 100
                ' Eleven doses at the start time and then every hour up to 10 hours after it, each
                ' one eleventh of the total. Worked example: 10 ml gives 1000/11 = 90.9, which
                ' rounds to 91, so each dose is "0.91".
                amount_new = amount_new / 11
                amount_dose_new = amount_new / 100
                Label385.Text = amount_dose_new
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(1)
                Dim hours_to_half = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(2)
                Dim hours_two = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(3)
                Dim hours_three = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(4)
                Dim hours_four = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(5)
                Dim hours_five = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(6)
                Dim hours_six = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(7)
                Dim hours_seven = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(8)
                Dim hours_eight = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(9)
                Dim hours_nine = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                DateTimePicker5.Value = DateTimePicker38.Value.AddHours(10)
                Dim hours_ten = DateTimePicker5.Value.ToShortTimeString & " / " & Label385.Text & "ml"
                Label386.Text = DateTimePicker38.Value.ToShortTimeString & " / " & Label385.Text & "ml" & vbCr & hours_to_half & vbCr & hours_two & vbCr & hours_three & vbCr & hours_four & vbCr & hours_five & vbCr & hours_six & vbCr & hours_seven & vbCr & hours_eight & vbCr & hours_nine & vbCr & hours_ten & vbCr
        End Select
        ' Repaints the timetable label straight away instead of waiting for the next paint
        ' message.
        Label386.Update()
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown24.ValueChanged
        ' A change to NumericUpDown24 hands off to kanal5, which is not part of the kanal7
        ' timetable.
        kanal5()
    End Sub

    ''' <summary>
    ''' The schedule choice, the total amount and the start time each feed kanal7, so a change to
    ''' any of the three rebuilds the timetable.
    ''' </summary>
    Private Sub ComboBox54_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox54.SelectedIndexChanged
        kanal7()
    End Sub

    Private Sub NumericUpDown56_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown56.ValueChanged
        kanal7()
    End Sub

    Private Sub DateTimePicker38_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker38.ValueChanged
        kanal7()
    End Sub

    Private Sub VTrackBar1_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Toggles one manual pump. The label caption is the pump's state: any text other than "On"
    ''' (compared case-insensitively) counts as off. Turning on sends value 1, and only works while
    ''' pumpflag is 0; if pumpflag is not 0, only a message is shown and nothing is sent. Turning
    ''' off sends value 0 and clears pumpflag for every pump. The handlers for PictureBox30 to
    ''' PictureBox33 follow the same pattern with 102, 104, 106 and 108.
    ''' </summary>
    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click
        If Label43.Text <> "On" Then
            If pumpflag = 0 Then
                Label43.Text = "On"
                PictureBox29.Image = My.Resources.but_on
                write("#2" & vbCr & "100" & vbCr & 1 & vbCr)
                ' Setting pumpflag blocks the other four pump buttons from starting until this
                ' pump is turned off.
                pumpflag = 1
            Else
                RTB1.Text = "Other pump is working now!"
            End If
        Else
            Label43.Text = "Off"
            PictureBox29.Image = My.Resources.but_off
            write("#2" & vbCr & "100" & vbCr & 0 & vbCr)
            ' Clearing pumpflag here lets any pump start next, whichever pump set it.
            pumpflag = 0
        End If
        Label43.Update()
    End Sub

    ''' <summary>
    ''' Same toggle as PictureBox29, for the pump keyed 102 and shown in Label40.
    ''' </summary>
    Private Sub PictureBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.Click
        If Label40.Text <> "On" Then
            If pumpflag = 0 Then
                Label40.Text = "On"
                PictureBox30.Image = My.Resources.but_on
                write("#2" & vbCr & "102" & vbCr & 1 & vbCr)
                pumpflag = 1
            Else
                RTB1.Text = "Other pump is working now!"
            End If
        Else
            Label40.Text = "Off"
            PictureBox30.Image = My.Resources.but_off
            write("#2" & vbCr & "102" & vbCr & 0 & vbCr)
            pumpflag = 0
        End If
        Label40.Update()
    End Sub

    ''' <summary>
    ''' Same toggle, for the pump keyed 104 and shown in Label14.
    ''' </summary>
    Private Sub PictureBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.Click
        If Label14.Text <> "On" Then
            If pumpflag = 0 Then
                Label14.Text = "On"
                PictureBox31.Image = My.Resources.but_on
                write("#2" & vbCr & "104" & vbCr & 1 & vbCr)
                pumpflag = 1
            Else
                RTB1.Text = "Other pump is working now!"
            End If
        Else
            Label14.Text = "Off"
            PictureBox31.Image = My.Resources.but_off
            write("#2" & vbCr & "104" & vbCr & 0 & vbCr)
            pumpflag = 0
        End If
        Label14.Update()
    End Sub

    ''' <summary>
    ''' Same toggle, for the pump keyed 106 and shown in Label16.
    ''' </summary>
    Private Sub PictureBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.Click
        If Label16.Text <> "On" Then
            If pumpflag = 0 Then
                Label16.Text = "On"
                PictureBox32.Image = My.Resources.but_on
                write("#2" & vbCr & "106" & vbCr & 1 & vbCr)
                pumpflag = 1
            Else
                RTB1.Text = "Other pump is working now!"
            End If
        Else
            Label16.Text = "Off"
            PictureBox32.Image = My.Resources.but_off
            write("#2" & vbCr & "106" & vbCr & 0 & vbCr)
            pumpflag = 0
        End If
        Label16.Update()
    End Sub

    ''' <summary>
    ''' Same toggle, for the pump keyed 108 and shown in Label201.
    ''' </summary>
    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.Click
        If Label201.Text <> "On" Then
            If pumpflag = 0 Then
                Label201.Text = "On"
                PictureBox33.Image = My.Resources.but_on
                write("#2" & vbCr & "108" & vbCr & 1 & vbCr)
                pumpflag = 1
            Else
                RTB1.Text = "Other pump is working now!"
            End If
        Else
            Label201.Text = "Off"
            PictureBox33.Image = My.Resources.but_off
            write("#2" & vbCr & "108" & vbCr & 0 & vbCr)
            pumpflag = 0
        End If
        Label201.Update()

    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' The stopwatch for calibration. Each tick adds 0.1 to czasek and shows it in Label208, so the
    ''' label reads ticks divided by ten. Button42_Click_1 later uses this reading as the measured
    ''' run time.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        ' state_timer4 = 0 marks a fresh run, so the first tick zeroes m_seconds before counting.
        ' Button37_Click and Button38_Click_1 both set the flag back to 0.
        If state_timer4 = 0 Then
            m_seconds = 0
            state_timer4 = 1
        End If
        m_seconds += 1
        czasek = czasek + 0.1
        Label208.Text = czasek
        Label208.Update()

    End Sub

    ''' <summary>
    ''' Starts a calibration run. It tells the doser which pump to use through 1676, with the
    ''' ComboBox13 index, then sends "#108". After that it starts the stopwatch from zero.
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        RTB1.Text = "Calibration started - when finish enter dosed liquid amount and Save"
        write("#2" & vbCr & 1676 & vbCr & ComboBox13.SelectedIndex & vbCr)
        write("#108" & vbCr)
        ' The stopwatch starts from zero; Button38 stops it.
        czasek = 0
        state_timer4 = 0
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Ends the calibration run and turns the stopwatch reading into a rate shown in Label211: 600
    ''' divided by the reading for ComboBox14 index 0, or 3000 for index 1. Worked example: a
    ''' reading of 12.5 gives 600/12.5 = 48. The label text is converted to a number before the
    ''' division.
    ''' </summary>
    Private Sub Button38_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim pompka As String

        Timer4.Stop()
        If ComboBox14.SelectedIndex = 0 Then
            pompka = 600 / Label208.Text
            Label211.Text = pompka
            Label211.Update()
        End If
        If ComboBox14.SelectedIndex = 1 Then
            pompka = 3000 / Label208.Text
            Label211.Text = pompka
            Label211.Update()
        End If

        ' Resets the counters but leaves Label208 showing the reading, because Button42_Click_1
        ' still needs it.
        state_timer4 = 0
        m_seconds = 0
        czasek = 0
    End Sub

    Private Sub CheckBox41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox41.CheckedChanged
        ' Both calibration buttons can be used only while CheckBox41 is ticked.
        If CheckBox41.Checked = True Then
            Button37.Enabled = True
            Button38.Enabled = True
        Else
            Button37.Enabled = False
            Button38.Enabled = False
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Serves both Button9 and Button1. After sending "#87" with a fixed text, it appends whatever
    ''' rx holds at that moment and a confirmation line to RTB1.
    ''' </summary>
    Private Sub Button9_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click, Button1.Click
        write("#87" & vbCr & "Kore 5th doser  " & vbCr)
        RTB1.Text = RTB1.Text & rx & vbCr
        RTB1.Text = RTB1.Text & "Factory settings restored" & vbCr
        RTB1.Refresh()
    End Sub

    Private Sub Label40_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click

    End Sub

    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.Click

    End Sub

    Private Sub VTrackBar2_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VTrackBar2.ValueChanged
        ' Slider changes are sent only while the port is open. Button13 also enables the slider
        ' only while manual mode is on.
        If SerialPort1.IsOpen Then
            write("#2" & vbCr & "126" & vbCr & VTrackBar2.Value & vbCr)
        End If
    End Sub

    Private Sub Button13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' The button caption is the manual-mode state and is compared case-insensitively. Turning
        ' on sends 1 to 124 and enables VTrackBar2; turning off sends 0 and disables it again.
        If Button13.Text = "Manual turn on" Then
            write("#2" & vbCr & "124" & vbCr & 1 & vbCr)
            VTrackBar2.Enabled = True
            Button13.Text = "Manual turn off"
            Button13.Update()
        Else
            write("#2" & vbCr & "124" & vbCr & 0 & vbCr)
            VTrackBar2.Enabled = False
            Button13.Text = "Manual turn on"
            Button13.Update()
        End If
    End Sub

    Private Sub Button32_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click

        ' Maps the ComboBox7 index to a value for 134, then sends 1 to 132. Index 0 to 5 gives
        ' 200, 300, 400, 600, 800 and 1000, so index 3 sends 600. Any other index sends nothing.
        Select Case ComboBox7.SelectedIndex
            Case 0
                write("#2" & vbCr & "134" & vbCr & 200 & vbCr)
                write("#2" & vbCr & "132" & vbCr & 1 & vbCr)
            Case 1
                write("#2" & vbCr & "134" & vbCr & 300 & vbCr)
                write("#2" & vbCr & "132" & vbCr & 1 & vbCr)
            Case 2
                write("#2" & vbCr & "134" & vbCr & 400 & vbCr)
                write("#2" & vbCr & "132" & vbCr & 1 & vbCr)
            Case 3
                write("#2" & vbCr & "134" & vbCr & 600 & vbCr)
                write("#2" & vbCr & "132" & vbCr & 1 & vbCr)
            Case 4
                write("#2" & vbCr & "134" & vbCr & 800 & vbCr)
                write("#2" & vbCr & "132" & vbCr & 1 & vbCr)
            Case 5
                write("#2" & vbCr & "134" & vbCr & 1000 & vbCr)
                write("#2" & vbCr & "132" & vbCr & 1 & vbCr)
        End Select

    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' Every write is skipped and the user is told to reconnect if the port is closed.
        If SerialPort1.IsOpen Then
            ' Each setting goes back to the address Button113 reads it from: check boxes as 1 or 0,
            ' times as minutes after midnight.
            write("#2" & vbCr & "576" & vbCr & IIf(CheckBox52.Checked, 1, 0) & vbCr)
            write("#2" & vbCr & "544" & vbCr & IIf(CheckBox49.Checked, 1, 0) & vbCr)
            write("#2" & vbCr & "128" & vbCr & NumericUpDown25.Value & vbCr)
            write("#2" & vbCr & "138" & vbCr & IIf(CheckBox44.Checked, 1, 0) & vbCr)
            write("#2" & vbCr & "500" & vbCr & IIf(CheckBox1.Checked, 1, 0) & vbCr)
            write("#2" & vbCr & "136" & vbCr & IIf(CheckBox42.Checked, 1, 0) & vbCr)
            write("#2" & vbCr & "570" & vbCr & ComboBox32.SelectedIndex & vbCr)
            ' Worked example: DateTimePicker11 at 07:30 sends 60*7 + 30 = 450. Only hour and
            ' minute are sent, so seconds and the date are dropped.
            write("#2" & vbCr & "572" & vbCr & 60 * DateTimePicker11.Value.Hour + DateTimePicker11.Value.Minute & vbCr)
            write("#2" & vbCr & "574" & vbCr & 60 * DateTimePicker29.Value.Hour + DateTimePicker29.Value.Minute & vbCr)
            write("#2" & vbCr & "1700" & vbCr & 60 * DateTimePicker35.Value.Hour + DateTimePicker35.Value.Minute & vbCr)
            write("#2" & vbCr & "1702" & vbCr & 60 * DateTimePicker34.Value.Hour + DateTimePicker34.Value.Minute & vbCr)
        Else
            MsgBox("Reconnect with doser firstly!")
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub CheckBox42_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox42.CheckedChanged

    End Sub

    Private Sub CheckBox43_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox43.CheckedChanged

    End Sub

    Private Sub CheckBox44_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox44.CheckedChanged

    End Sub

    Private Sub NumericUpDown25_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown25.ValueChanged

    End Sub

    Private Sub Label32_Click(sender As Object, e As EventArgs) Handles Label32.Click

    End Sub

    Private Sub Label85_Click(sender As Object, e As EventArgs) Handles Label85.Click

    End Sub


    ''' <summary>
    ''' Starts a dosing run sized from the calibration reading. A Label208 text of exactly "0.0" is
    ''' taken to mean no calibration yet. Worked example: a reading of 12.5 and a volume of 4 give
    ''' 12.5*100 = 1250, then 1250*4 = 5000, which is sent to 514. The pump goes to 512 first, then
    ''' the raw volume to 620 and 5000 to 514, and 510 = 1 is sent last.
    ''' </summary>
    Private Sub Button42_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Dim amount_sec As String
        Dim escape_vol As String

        If Label208.Text = "0.0" Then
            RTB1.Text = "Calibrate firstly!"
        Else
            amount_sec = Label208.Text
            ' amount_sec is a String, so the multiplication works on the converted number and
            ' stores the result back as text.
            amount_sec = amount_sec * 100
            escape_vol = NumericUpDown30.Value
            amount_sec = amount_sec * escape_vol

            ' ComboBox13 index 0 to 4 is sent as pump 1 to 5. With any other index no pump is
            ' sent, but the remaining three writes still go out.
            Select Case ComboBox13.SelectedIndex

                Case 0
                    write("#2" & vbCr & "512" & vbCr & 1 & vbCr)
                Case 1
                    write("#2" & vbCr & "512" & vbCr & 2 & vbCr)
                Case 2
                    write("#2" & vbCr & "512" & vbCr & 3 & vbCr)
                Case 3
                    write("#2" & vbCr & "512" & vbCr & 4 & vbCr)
                Case 4
                    write("#2" & vbCr & "512" & vbCr & 5 & vbCr)
            End Select
            write("#2" & vbCr & "620" & vbCr & NumericUpDown30.Value & vbCr)
            write("#2" & vbCr & "514" & vbCr & amount_sec & vbCr)
            write("#2" & vbCr & "510" & vbCr & 1 & vbCr)
        End If
    End Sub

    ''' <summary>
    ''' Maps index 0, 1 and 2 to 100, 150 and 255 for 110; any other index sends nothing. ComboBox16
    ''' to ComboBox19 follow the same pattern with 112, 114, 116 and 118.
    ''' </summary>
    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged
        Select Case ComboBox15.SelectedIndex
            Case 0
                write("#2" & vbCr & "110" & vbCr & 100 & vbCr)
            Case 1
                write("#2" & vbCr & "110" & vbCr & 150 & vbCr)
            Case 2
                write("#2" & vbCr & "110" & vbCr & 255 & vbCr)
        End Select
    End Sub

    Private Sub ComboBox16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged
        Select Case ComboBox16.SelectedIndex
            Case 0
                write("#2" & vbCr & "112" & vbCr & 100 & vbCr)
            Case 1
                write("#2" & vbCr & "112" & vbCr & 150 & vbCr)
            Case 2
                write("#2" & vbCr & "112" & vbCr & 255 & vbCr)
        End Select
    End Sub

    Private Sub ComboBox17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox17.SelectedIndexChanged
        Select Case ComboBox17.SelectedIndex
            Case 0
                write("#2" & vbCr & "114" & vbCr & 100 & vbCr)
            Case 1
                write("#2" & vbCr & "114" & vbCr & 150 & vbCr)
            Case 2
                write("#2" & vbCr & "114" & vbCr & 255 & vbCr)
        End Select
    End Sub

    Private Sub ComboBox18_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox18.SelectedIndexChanged
        Select Case ComboBox18.SelectedIndex
            Case 0
                write("#2" & vbCr & "116" & vbCr & 100 & vbCr)
            Case 1
                write("#2" & vbCr & "116" & vbCr & 150 & vbCr)
            Case 2
                write("#2" & vbCr & "116" & vbCr & 255 & vbCr)
        End Select
    End Sub

    Private Sub ComboBox19_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox19.SelectedIndexChanged
        Select Case ComboBox19.SelectedIndex
            Case 0
                write("#2" & vbCr & "118" & vbCr & 100 & vbCr)
            Case 1
                write("#2" & vbCr & "118" & vbCr & 150 & vbCr)
            Case 2
                write("#2" & vbCr & "118" & vbCr & 255 & vbCr)
        End Select
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Shows the current system time in the status strip on every tick.
        TSL1.Text = TimeString
    End Sub

    ' Shows the link as connect and disconnect leave it, also when the port closes under the
    ' program.
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' IsOpen is checked again on every tick, so the status text follows the port state without
        ' relying on any other handler.
        If SerialPort1.IsOpen Then
            TSL2.Text = "Connected"
        Else
            TSL2.Text = "Disconnected."
        End If
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick

    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label204_Click(sender As Object, e As EventArgs) Handles Label204.Click

    End Sub

    Private Sub Label220_Click(sender As Object, e As EventArgs) Handles Label220.Click

    End Sub

    Private Sub Label221_Click(sender As Object, e As EventArgs) Handles Label221.Click

    End Sub

    Private Sub Label351_Click(sender As Object, e As EventArgs) Handles Label351.Click

    End Sub

    Private Sub Chart1_Click(sender As Object, e As EventArgs) Handles Chart1.Click

    End Sub

    Private Sub RichTextBox5_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox5.TextChanged

    End Sub

    Private Sub CheckBox45_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox45.CheckedChanged

    End Sub

    Private Sub CheckBox123_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox123.CheckedChanged

    End Sub

    Private Sub NumericUpDown48_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown48.ValueChanged

    End Sub

    Private Sub NumericUpDown50_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown50.ValueChanged

    End Sub

    Private Sub Button158_Click(sender As Object, e As EventArgs) Handles Button158.Click

    End Sub

    Private Sub Button159_Click(sender As Object, e As EventArgs) Handles Button159.Click

    End Sub

    Private Sub Button160_Click(sender As Object, e As EventArgs) Handles Button160.Click

    End Sub

    Private Sub Button161_Click(sender As Object, e As EventArgs) Handles Button161.Click

    End Sub

    Private Sub Button172_Click(sender As Object, e As EventArgs) Handles Button172.Click

    End Sub

End Class

' Computes a per-dose volume and a dosing timetable from an amount in NumericUpDown23, a split
' chosen in ComboBox11 and a start time in DateTimePicker13. Whenever the amount changes, the
' handler calls kanal4. kanal4 divides the amount by the dose count tied to the selected index,
' writes the rounded result to Label175 and builds the timetable text in Label78. DateTimePicker5
' serves as scratch storage for each later dose time, so its value is overwritten on every
' recalculation.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Start time of the first dose; every later time in the schedule is an offset in hours from
    ''' its Value.
    ''' </summary>
    Friend WithEvents DateTimePicker13 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Its SelectedIndex, from 0 to 8, picks the divisor and the dose spacing in kanal4; with no
    ''' selection (-1) no case matches and both labels keep their old text.
    ''' </summary>
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Shows the per-dose amount, and kanal4 reads its Text back when building each timetable line,
    ''' so it must be set before those lines are built.
    ''' </summary>
    Friend WithEvents Label175 As System.Windows.Forms.Label
    ''' <summary>
    ''' Receives the multi-line timetable, one dose per line, separated by vbCr.
    ''' </summary>
    Friend WithEvents Label78 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each case scales the amount to hundredths, divides by the dose count and stores the quotient
    ''' back in an Integer, which rounds it to a whole number of hundredths before dividing by 100.
    ''' For example, an amount of 10 with index 4 gives 1000 / 12 = 83.33, stored as 83 and shown as
    ''' 0.83; with index 2 it gives 250, shown as 2.5.
    ''' </summary>
    Private Sub kanal4()
        Dim all As String
        Dim multiplication As Integer
        ' Index to divisor and spacing: 0 one dose, 1 two doses 12 hours apart, 2 four every 6
        ' hours, 3 six every 4 hours, 4 twelve every 2 hours, 5 a 24th each hour, 6 five hourly, 7
        ' eleven hourly, 8 a 144th every 10 minutes.
        Select Case ComboBox11.SelectedIndex
            Case 0
                ' Convert.ToInt32 on the Decimal product rounds to the nearest integer, with ties
                ' to even; divisor 1 keeps the whole amount as one dose.
                multiplication = Convert.ToInt32(NumericUpDown23.Value * 100) : multiplication /= 1
                ' Dividing by 100 yields a Double, and its conversion to String follows the
                ' current culture, so the decimal separator can differ between machines.
                all = (multiplication / 100)
                Label175.Text = all
                ' Single dose: only the start time and the full amount are shown.
                Label78.Text = DateTimePicker13.Value.ToShortTimeString + " / " + Label175.Text + "ml"
            Case 1
                multiplication = Convert.ToInt32(NumericUpDown23.Value * 100) : multiplication /= 2
                all = (multiplication / 100)
                Label175.Text = all
                ' DateTimePicker5 holds the second dose time so that ToShortTimeString can format
                ' it; ToShortTimeString drops the date, so times past midnight show only the clock
                ' time.
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(12)
                Dim multi1 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                Label78.Text = DateTimePicker13.Value.ToShortTimeString + " / " + Label175.Text + "ml" + vbCr + multi1
            Case 2
                multiplication = Convert.ToInt32(NumericUpDown23.Value * 100) : multiplication /= 4
                all = (multiplication / 100)
                Label175.Text = all
                ' Offsets of 6, 12 and 18 hours, plus the start, give four evenly spaced doses in
                ' one day; each offset is taken from DateTimePicker13 rather than from the
                ' previous time, so these steps can be reordered without changing the times.
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(6)
                Dim multi1 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(12)
                Dim multi2 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(18)
                Dim multi3 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                Label78.Text = DateTimePicker13.Value.ToShortTimeString + " / " + Label175.Text + "ml" + vbCr + multi1 + vbCr + multi2 + vbCr + multi3
            Case 3
                multiplication = Convert.ToInt32(NumericUpDown23.Value * 100) : multiplication /= 6
                all = (multiplication / 100)
                Label175.Text = all
                ' Every 4 hours: offsets 4 to 20, plus the start, make six lines, matching the
                ' divisor of 6.
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(4)
                Dim multi1 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(8)
                Dim multi2 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(12)
                Dim multi3 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(16)
                Dim multi4 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(20)
                Dim multi5 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                Label78.Text = DateTimePicker13.Value.ToShortTimeString + " / " + Label175.Text + "ml" + vbCr + multi1 + vbCr + multi2 + vbCr + multi3 + vbCr + multi4 + vbCr + multi5
            Case 4
                multiplication = Convert.ToInt32(NumericUpDown23.Value * 100) : multiplication /= 12
                all = (multiplication / 100)
                Label175.Text = all
                ' Eleven offsets at 2-hour steps, plus the start, give twelve lines, matching the
                ' divisor of 12; DateTimePicker5 ends at the start plus 22 hours.
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(2)
                Dim multi1 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(4)
                Dim multi2 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(6)
                Dim multi3 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(8)
                Dim multi4 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(10)
                Dim multi5 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(12)
                Dim multi6 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(14)
                Dim multi7 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(16)
                Dim multi8 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(18)
                Dim multi9 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(20)
                Dim multi10 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(22)
                Dim multi11 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                Label78.Text = DateTimePicker13.Value.ToShortTimeString + " / " + Label175.Text + "ml" + vbCr + multi1 + vbCr + multi2 + vbCr + multi3 + vbCr + multi4 + vbCr + multi5 + vbCr + multi6 + vbCr + multi7 + vbCr + multi8 + vbCr + multi9 + vbCr + multi10 + vbCr + multi11
            Case 5
                ' Hourly dosing is not listed line by line; only the first time and the per-dose
                ' amount, a 24th of the total, are shown. Example: 12 gives 1200 / 24 = 50, shown
                ' as 0.5.
                multiplication = Convert.ToInt32(NumericUpDown23.Value * 100) : multiplication /= 24
                all = (multiplication / 100)
                Label175.Text = all
                Label78.Text = "First dose:" + vbCr + DateTimePicker13.Value.ToShortTimeString + vbCr + "+ every hour" + vbCr + Label175.Text + "ml"
            Case 6
                ' Five doses at hourly offsets 0 to 4, so the spacing stays at one hour while the
                ' divisor equals the number of doses.
                multiplication = Convert.ToInt32(NumericUpDown23.Value * 100) : multiplication /= 5
                all = (multiplication / 100)
                Label175.Text = all
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(1)
                Dim multi1 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(2)
                Dim multi2 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(3)
                Dim multi3 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(4)
                Dim multi4 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                ' Unlike the cases spread over a day, this text ends with a vbCr after the last
                ' time.
                Label78.Text = DateTimePicker13.Value.ToShortTimeString + " / " + Label175.Text + "ml" + vbCr + multi1 + vbCr + multi2 + vbCr + multi3 + vbCr + multi4 + vbCr
            Case 7
                ' Eleven hourly doses, from the start through the start plus 10 hours, each an
                ' 11th of the amount.
                multiplication = Convert.ToInt32(NumericUpDown23.Value * 100) : multiplication /= 11
                all = (multiplication / 100)
                Label175.Text = all
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(1)
                Dim multi1 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(2)
                Dim multi2 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(3)
                Dim multi3 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(4)
                Dim multi4 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(5)
                Dim multi5 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(6)
                Dim multi6 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(7)
                Dim multi7 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(8)
                Dim multi8 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(9)
                Dim multi9 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                DateTimePicker5.Value = DateTimePicker13.Value.AddHours(10)
                Dim multi10 As String = DateTimePicker5.Value.ToShortTimeString + " / " + Label175.Text + "ml"
                Label78.Text = DateTimePicker13.Value.ToShortTimeString + " / " + Label175.Text + "ml" + vbCr + multi1 + vbCr + multi2 + vbCr + multi3 + vbCr + multi4 + vbCr + multi5 + vbCr + multi6 + vbCr + multi7 + vbCr + multi8 + vbCr + multi9 + vbCr + multi10 + vbCr
            Case 8
                ' 144 is the number of 10-minute intervals in 24 hours. Small amounts round to few
                ' hundredths: 10 gives 1000 / 144 = 6.94, stored as 7 and shown as 0.07, while
                ' amounts of 0.72 or less show 0.
                multiplication = Convert.ToInt32(NumericUpDown23.Value * 100) : multiplication /= 144
                all = (multiplication / 100)
                Label175.Text = all
                Label78.Text = "First dose:" + vbCr + DateTimePicker13.Value.ToShortTimeString + vbCr + "+ every 10 " + vbCr + "minutes " + vbCr + Label175.Text + "ml"
        End Select
    End Sub

    ''' <summary>
    ''' Recalculation is wired only to NumericUpDown23.ValueChanged, so a new index in ComboBox11 or
    ''' a new start time appears only after the amount next changes.
    ''' </summary>
    Private Sub TextBox12_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown23.ValueChanged
        kanal4()
    End Sub
End Class

' Splits a total volume from NumericUpDown24 into equal doses according to the schedule chosen in
' ComboBox12, and shows a list of clock times with the millilitres per dose. kanal5 rounds the
' per-dose volume to hundredths and stores it as text in Label176. It then builds each schedule
' line from DateTimePicker24's start time plus an hour offset, using DateTimePicker5 to hold each
' computed time. Every line reuses Label176.Text, so that label is set before any line is
' formatted, and the joined text ends up in Label79.
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DateTimePicker24 gives the first dose time and ComboBox12 the schedule choice; Label176
    ''' holds the per-dose volume and Label79 the full schedule text.
    ''' </summary>
    Friend WithEvents DateTimePicker24 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label

    ''' <summary>
    ''' Indexes 0 to 7 select the schedule: 0 gives one dose; 1 gives two doses 12 h apart; 2 gives
    ''' four doses 6 h apart; 3 gives six doses 4 h apart; 4 gives twelve doses 2 h apart; 5 gives
    ''' an hourly summary over 24 parts; 6 gives five hourly doses; 7 gives eleven hourly doses. Any
    ''' other index, including -1 when nothing is selected, matches no case and leaves both labels
    ''' as they were.
    ''' </summary>
    Private Sub kanal5()
        Dim calculate, dose As String
        Dim kalk As Integer
        Dim dose1, dose2, dose3, dose4, dose5, dose6, dose7, dose8, dose9, dose10, dose11, dose12, dose13, dose14, dose15, dose16, dose17, dose18, dose19, dose20, dose21, dose22, dose23, dose24 As String
        Select Case ComboBox12.SelectedIndex
            Case 0
                ' Multiplying by 100 into an Integer and dividing by 100 later keeps two decimal
                ' places. Each Integer assignment rounds to the nearest whole number, and an exact
                ' half goes to the even neighbour, so 2.345 ml becomes 234.5, stored as 234, and
                ' shows as 2.34.
                kalk = (NumericUpDown24.Value * 100)
                kalk = kalk / 1
                calculate = kalk / 100
                Label176.Text = calculate
                ' A single dose needs no offset, so the start time is the only line.
                Label79.Text = DateTimePicker24.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
            Case 1
                kalk = (NumericUpDown24.Value * 100)
                ' Example: 10 ml gives 1000 / 2 = 500, so each of the two doses shows 5.
                kalk = kalk / 2
                calculate = kalk / 100
                Label176.Text = calculate
                ' DateTimePicker5 only carries the computed time, because AddHours returns a new
                ' value and leaves DateTimePicker24 unchanged. ToShortTimeString drops the date,
                ' so a dose after midnight shows only its clock time.
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(12)
                dose1 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                ' vbCr puts each dose on its own line inside the label text.
                Label79.Text = DateTimePicker24.Value.ToShortTimeString + " / " + Label176.Text + ("ml") + vbCr + dose1
            Case 2
                kalk = (NumericUpDown24.Value * 100)
                ' Example: 10 ml gives 1000 / 4 = 250, so each of the four doses shows 2.5.
                kalk = kalk / 4
                calculate = kalk / 100
                Label176.Text = calculate
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(6)
                dose1 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(12)
                dose2 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(18)
                dose3 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                Label79.Text = DateTimePicker24.Value.ToShortTimeString + " / " + Label176.Text + ("ml") + vbCr + dose1 + vbCr + dose2 + vbCr + dose3
            Case 3
                kalk = (NumericUpDown24.Value * 100)
                ' Example: 10 ml gives 1000 / 6 = 166.67, which is stored as 167, so each dose
                ' shows 1.67 and the six doses add up to 10.02 ml rather than 10.
                kalk = kalk / 6
                calculate = kalk / 100
                ' The Double-to-String conversion uses the current culture, so the decimal
                ' separator in every line follows the system settings.
                Label176.Text = calculate
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(4)
                dose1 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(8)
                dose2 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(12)
                dose3 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(16)
                dose4 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(20)
                dose5 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                Label79.Text = DateTimePicker24.Value.ToShortTimeString + " / " + Label176.Text + ("ml") + vbCr + dose1 + vbCr + dose2 + vbCr + dose3 + vbCr + dose4 + vbCr + dose5
            Case 4
                kalk = (NumericUpDown24.Value * 100)
                ' Example: 10 ml gives 1000 / 12 = 83.33, which is stored as 83, so each dose
                ' shows 0.83 and the twelve doses add up to 9.96 ml.
                kalk = kalk / 12
                calculate = kalk / 100
                Label176.Text = calculate
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(2)
                dose1 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(4)
                dose2 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(6)
                dose3 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(8)
                dose4 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(10)
                dose5 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(12)
                dose6 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(14)
                dose7 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(16)
                dose8 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(18)
                dose9 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(20)
                dose10 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(22)
                dose11 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                Label79.Text = DateTimePicker24.Value.ToShortTimeString + " / " + Label176.Text + ("ml") + vbCr + dose1 + vbCr + dose2 + vbCr + dose3 + vbCr + dose4 + vbCr + dose5 + vbCr + dose6 + vbCr + dose7 + vbCr + dose8 + vbCr + dose9 + vbCr + dose10 + vbCr + dose11
            Case 5
                kalk = (NumericUpDown24.Value * 100)
                kalk = kalk / 24
                calculate = kalk / 100
                Label176.Text = calculate
                ' Hourly doses are not listed one by one; the label shows the first time, the
                ' hourly rule and the per-dose volume on separate lines.
                Label79.Text = "First dose:" + vbCr + DateTimePicker24.Value.ToShortTimeString + vbCr + "+ every hour" + vbCr + Label176.Text + ("ml")
            Case 6
                kalk = (NumericUpDown24.Value * 100)
                ' The divisor counts the start dose plus the four hourly offsets, so the volume is
                ' split into five doses that span four hours.
                kalk = kalk / 5
                calculate = kalk / 100
                Label176.Text = calculate
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(1)
                dose1 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(2)
                dose2 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(3)
                dose3 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(4)
                dose4 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                Label79.Text = DateTimePicker24.Value.ToShortTimeString + " / " + Label176.Text + ("ml") + vbCr + dose1 + vbCr + dose2 + vbCr + dose3 + vbCr + dose4 + vbCr
            Case 7
                kalk = (NumericUpDown24.Value * 100)
                ' Eleven doses come from the start time plus offsets 1 to 10. Example: 10 ml gives
                ' 1000 / 11 = 90.91, which is stored as 91, so each dose shows 0.91.
                kalk = kalk / 11
                calculate = kalk / 100
                Label176.Text = calculate
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(1)
                dose1 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(2)
                dose2 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(3)
                dose3 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(4)
                dose4 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(5)
                dose5 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(6)
                dose6 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(7)
                dose7 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(8)
                dose8 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(9)
                dose9 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                DateTimePicker5.Value = DateTimePicker24.Value.AddHours(10)
                dose10 = DateTimePicker5.Value.ToShortTimeString + " / " + Label176.Text + ("ml")
                Label79.Text = DateTimePicker24.Value.ToShortTimeString + " / " + Label176.Text + ("ml") + vbCr + dose1 + vbCr + dose2 + vbCr + dose3 + vbCr + dose4 + vbCr + dose5 + vbCr + dose6 + vbCr + dose7 + vbCr + dose8 + vbCr + dose9 + vbCr + dose10 + vbCr
        End Select
        ' Update repaints the label at once instead of waiting for the next paint message; it also
        ' runs when no case matched.
        Label79.Update()
    End Sub

End Class

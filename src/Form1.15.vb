' Splits a total volume from NumericUpDown57 into equal doses and lists each dose time with its
' per-dose volume in Label387, following the schedule picked in ComboBox55. The three change
' handlers at the end all call kanal6, so a change to the schedule, the total or the start time in
' DateTimePicker39 rebuilds the whole list. kanal6 first writes the rounded per-dose volume into
' Label390, and every dose line then reads it back from that label. DateTimePicker5 holds each
' computed dose time just long enough to format it.
Option Compare Text

Imports System
Imports System.Math
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the per-dose volume as text; kanal6 must set it before building any dose line, because
    ''' each line reads the volume from here.
    ''' </summary>
    Friend WithEvents Label390 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each case divides the total by a fixed dose count. Index 0 gives one dose, 1 two doses 12
    ''' hours apart, 2 four every 6 hours, 3 six every 4 hours, 4 twelve every 2 hours, 5 a 24-way
    ''' split described as hourly, 6 five doses and 7 eleven doses an hour apart. With no selection
    ''' (index -1) no case runs, and both labels keep their previous text.
    ''' </summary>
    Private Sub kanal6()
        Dim slekt As String
        Select Case ComboBox55.SelectedIndex

            Case 0

                ' The total is scaled by 100 into an Integer so the division works in hundredths.
                ' The implicit Decimal-to-Integer conversion rounds to the nearest whole number,
                ' with ties going to the even one.
                Dim max As Integer = NumericUpDown57.Value * 100
                Dim tal As Integer = max / (1)
                ' Dividing by 100 turns hundredths back into a volume, and the Double becomes text
                ' in the current culture's number format.
                slekt = tal / 100
                Label390.Text = slekt
                ' A single dose shows only the start time, with the whole total as its volume.
                Label387.Text = DateTimePicker39.Value.ToShortTimeString & " / " & Label390.Text & "ml"
            Case 1
                Dim max As Integer = NumericUpDown57.Value * 100

                Dim tal As Integer = max / (2)
                slekt = tal / 100
                Label390.Text = slekt

                Dim time1 As String

                ' The second dose time is 12 hours after the time in DateTimePicker39.
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(12)
                ' ToShortTimeString carries no date, so a dose after midnight shows as an
                ' early-morning time with nothing marking the next day.
                time1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"


                Label387.Text = DateTimePicker39.Value.ToShortTimeString & " / " & Label390.Text & "ml" & vbCr & time1
            Case 2
                Dim max As Integer = NumericUpDown57.Value * 100

                ' Example: a total of 10 gives 1000 / 4 = 250, then 250 / 100 shows as 2.5 per
                ' dose.
                Dim tal As Integer = max / (4)
                slekt = tal / 100
                Label390.Text = slekt

                Dim time1, time2, time3 As String

                ' DateTimePicker5 is overwritten at each step, so only its last value remains
                ' after kanal6 returns. Each AddHours result must fall within its MinDate and
                ' MaxDate, or setting Value throws.
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(6)
                time1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(12)
                time2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(18)
                time3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"


                ' Lines are joined with a bare carriage return. The start dose plus three offsets
                ' gives four lines, matching the divisor of 4.
                Label387.Text = DateTimePicker39.Value.ToShortTimeString & " / " & Label390.Text & "ml" & vbCr & time1 & vbCr & time2 & vbCr & time3
            Case 3
                Dim max As Integer = NumericUpDown57.Value * 100

                ' Example: a total of 10 gives 1000 / 6 = 166.67. The Integer assignment rounds
                ' this to 167, so each dose shows 1.67. The "/" operator always yields a Double,
                ' so the assignment is where the rounding happens.
                Dim tal As Integer = max / (6)
                slekt = tal / 100
                Label390.Text = slekt

                Dim time1, time2, time3, time4, time5 As String

                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(4)
                time1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(8)
                time2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(12)
                time3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(16)
                time4 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(20)
                time5 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"

                Label387.Text = DateTimePicker39.Value.ToShortTimeString & " / " & Label390.Text & "ml" & vbCr & time1 & vbCr & time2 & vbCr & time3 & vbCr & time4 & vbCr & time5


            Case 4
                Dim max As Integer = NumericUpDown57.Value * 100

                ' Twelve doses two hours apart: the start plus offsets 2 through 22 hours.
                Dim tal As Integer = max / (12)
                slekt = tal / 100
                Label390.Text = slekt
                Dim time1, time2, time3, time4, time5, time6, time7, time8, time9, time10, time11 As String
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(2)
                time1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(4)
                time2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(6)
                time3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(8)
                time4 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(10)
                time5 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"

                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(12)
                time6 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(14)
                time7 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(16)
                time8 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(18)
                time9 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(20)
                time10 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(22)
                time11 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"

                Label387.Text = DateTimePicker39.Value.ToShortTimeString & " / " & Label390.Text & "ml" & vbCr & time1 & vbCr & time2 & vbCr & time3 & vbCr & time4 & vbCr & time5 & vbCr & time6 & vbCr & time7 & vbCr & time8 & vbCr & time9 & vbCr & time10 & vbCr & time11
            Case 5
                Dim max As Integer = NumericUpDown57.Value * 100

                Dim tal As Integer = max / (24)
                slekt = tal / 100
                Label390.Text = slekt
                ' No individual times are listed here, only the first dose and a repeat note. For
                ' a total of 12, the volume is 1200 / 24 = 50, shown as 0.5.
                Label387.Text = "First dose:" & vbCr & DateTimePicker39.Value.ToShortTimeString & vbCr & "+ every hour" & vbCr & Label390.Text & "ml"
            Case 6
                Dim max As Integer = NumericUpDown57.Value * 100
                ' Five doses an hour apart, the start plus four. This text ends with an extra
                ' vbCr, which leaves an empty last line.
                Dim tal As Integer = max / (5)
                slekt = tal / 100
                Label390.Text = slekt
                Dim time1, time2, time3, time4 As String

                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(1)
                time1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(2)
                time2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(3)
                time3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(4)
                time4 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"

                Label387.Text = DateTimePicker39.Value.ToShortTimeString & " / " & Label390.Text & "ml" & vbCr & time1 & vbCr & time2 & vbCr & time3 & vbCr & time4 & vbCr


            Case 7
                Dim max As Integer = NumericUpDown57.Value * 100
                ' Example: a total of 10 gives 1000 / 11 = 90.91, rounded to 91 and shown as 0.91.
                ' Eleven such doses add up to 10.01, so the listed doses need not sum exactly to
                ' the total.
                Dim tal As Integer = max / (11)
                slekt = tal / 100
                Label390.Text = slekt
                Dim time1, time2, time3, time4, time5, time6, time7, time8, time9, time10 As String

                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(1)
                time1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(2)
                time2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(3)
                time3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(4)
                time4 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(5)
                time5 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(6)
                time6 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(7)
                time7 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(8)
                time8 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(9)
                time9 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"
                DateTimePicker5.Value = DateTimePicker39.Value.AddHours(10)
                time10 = DateTimePicker5.Value.ToShortTimeString & " / " & Label390.Text & "ml"

                ' The start plus ten hourly offsets gives eleven lines, matching the divisor of
                ' 11, and the text again ends with an extra vbCr.
                Label387.Text = DateTimePicker39.Value.ToShortTimeString & " / " & Label390.Text & "ml" & vbCr & time1 & vbCr & time2 & vbCr & time3 & vbCr & time4 & vbCr & time5 & vbCr & time6 & vbCr & time7 & vbCr & time8 & vbCr & time9 & vbCr & time10 & vbCr
        End Select
        ' Forces Label387 to repaint at once instead of waiting for the message loop to handle the
        ' text change.
        Me.Label387.Update()
    End Sub

    ''' <summary>
    ''' A new schedule choice changes the divisor and the time offsets, so the whole list is
    ''' rebuilt.
    ''' </summary>
    Private Sub ComboBox55_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox55.SelectedIndexChanged
        kanal6()
    End Sub

    ''' <summary>
    ''' A new total changes only the per-dose volume, but kanal6 still rebuilds every line, since
    ''' each line embeds that volume.
    ''' </summary>
    Private Sub NumericUpDown57_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown57.ValueChanged
        kanal6()
    End Sub

    ''' <summary>
    ''' A new start time shifts every dose time. None of these three handlers listens to
    ''' DateTimePicker5, so the writes to it inside kanal6 do not call back into kanal6 through
    ''' them.
    ''' </summary>
    Private Sub DateTimePicker39_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker39.ValueChanged
        kanal6()
    End Sub

End Class

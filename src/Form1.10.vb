' Computes a dosing schedule: the frequency chosen in ComboBox8 decides how many equal doses the
' total in NumericUpDown2 is split into, and each dose time is an offset from the first-dose time
' in DateTimePicker8. kanal1 writes the per-dose amount to Label172, then reads that label back to
' build one "time / amount ml" line per dose into Label44. It uses DateTimePicker5 to hold each
' later time while it builds the lines. Both event handlers just rerun kanal1, so the labels
' follow the current selection and start time. Option Compare Text makes string comparisons in
' this file case-insensitive.
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dose-frequency selector; its SelectedIndex picks the Case that kanal1 runs.
    ''' </summary>
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Shows the per-dose amount; kanal1 reads this text back into every schedule line, so the
    ''' listed amounts match what is displayed here.
    ''' </summary>
    Friend WithEvents Label172 As System.Windows.Forms.Label
    ''' <summary>
    ''' Receives the whole schedule: either one vbCr-separated line per dose or a short summary for
    ''' the frequent-dose cases.
    ''' </summary>
    Friend WithEvents Label44 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds each later dose time while its line is built, and keeps the last offset computed;
    ''' assigning a Value outside its MinDate/MaxDate range throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker

    ''' <summary>
    ''' Every Case follows one pattern: scale the total by 100 into an Integer, divide by the dose
    ''' count, let the Integer assignment round to whole hundredths, then divide by 100, so the
    ''' amount keeps at most two decimals. An index with no Case, such as -1 when nothing is
    ''' selected, leaves both labels unchanged.
    ''' </summary>
    Private Sub kanal1()

        Select Case ComboBox8.SelectedIndex
            Case 0

                Dim iloscML As Integer
                Dim dawka As String
                ' Assigning the Decimal product to an Integer rounds half to even, so a total of
                ' 1.005 gives 100.5, stored as 100.
                iloscML = NumericUpDown2.Value * 100
                iloscML = iloscML / 1
                ' Integer / Integer yields a Double; its string form follows the current culture,
                ' so the decimal separator may be a comma.
                dawka = iloscML / 100


                Label172.Text = dawka

                ' Case 0 is a single dose that takes the whole total, at the first-dose time.
                Label44.Text = DateTimePicker8.Value.ToShortTimeString & " / " & Label172.Text & "ml"

            Case 1


                Dim iloscML As Integer
                Dim dawka As String
                iloscML = NumericUpDown2.Value * 100
                iloscML = iloscML / 2
                dawka = iloscML / 100


                Label172.Text = dawka
                ' Two doses 12 hours apart. AddHours may cross midnight, but only the time of day
                ' is printed, so a 20:00 start lists 08:00 as the second dose.
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(12)
                Dim dawka2 As String
                dawka2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                Label44.Text = DateTimePicker8.Value.ToShortTimeString & " / " & Label172.Text & "ml" & vbCr & dawka2

            Case 2


                Dim iloscML As Integer
                Dim dawka As String
                iloscML = NumericUpDown2.Value * 100
                iloscML = iloscML / 4
                dawka = iloscML / 100


                Label172.Text = dawka
                ' Four doses every 6 hours. Each offset is taken from DateTimePicker8 rather than
                ' from the previous dose, so the times cannot drift; after this Case,
                ' DateTimePicker5 holds the 18-hour time.
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(6)
                Dim dawka2 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(12)
                Dim dawka3 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(18)
                Dim dawka4 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"

                If dawka2 = "" Then
                    dawka2 = "00:00"
                End If
                If dawka3 = "" Then
                    dawka3 = "00:00"
                End If
                If dawka4 = "" Then
                    dawka4 = "00:00"
                End If

                Label44.Text = DateTimePicker8.Value.ToShortTimeString & " / " & Label172.Text & "ml" & vbCr & dawka2 & vbCr & dawka3 & vbCr & dawka4
            Case 3

                Dim iloscML As Integer
                Dim dawka As String
                iloscML = NumericUpDown2.Value * 100
                iloscML = iloscML / 6
                dawka = iloscML / 100

                Label172.Text = dawka
                ' Six doses every 4 hours. With a total of 10, the division gives 1000 / 6 =
                ' 166.67, stored as 167 and shown as 1.67ml, so the six listed doses add up to
                ' 10.02 rather than exactly 10.
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(4)
                Dim dawka2 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(8)
                Dim dawka3 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(12)
                Dim dawka4 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(16)
                Dim dawka5 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(20)
                Dim dawka6 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"

                Label44.Text = DateTimePicker8.Value.ToShortTimeString & " / " & Label172.Text & "ml" & vbCr & dawka2 & vbCr & dawka3 & vbCr & dawka4 & vbCr & dawka5 & vbCr & dawka6

            Case 4 'ustaw na 2h (12dawki)


                Dim iloscML As Integer
                Dim dawka As String
                iloscML = NumericUpDown2.Value * 100
                iloscML = iloscML / 12
                dawka = iloscML / 100


                Label172.Text = dawka


                ' Twelve doses at 2-hour steps, from 2 to 22 hours after the first; a total of 10
                ' gives 1000 / 12 = 83.33, stored as 83 and shown as 0.83ml.
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(2)
                Dim dawka2 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(4)
                Dim dawka3 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(6)
                Dim dawka4 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(8)
                Dim dawka5 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(10)
                Dim dawka6 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"

                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(12)
                Dim dawka7 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(14)
                Dim dawka8 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(16)
                Dim dawka9 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(18)
                Dim dawka10 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(20)
                Dim dawka11 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(22)
                Dim dawka12 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"


                Label44.Text = DateTimePicker8.Value.ToShortTimeString & " / " & Label172.Text & "ml" & vbCr & dawka2 & vbCr & dawka3 & vbCr & dawka4 & vbCr & dawka5 & vbCr & dawka6 & vbCr & dawka7 & vbCr & dawka8 & vbCr & dawka9 & vbCr & dawka10 & vbCr & dawka11 & vbCr & dawka12
            Case 5

                Dim iloscML As Integer
                Dim dawka As String
                iloscML = NumericUpDown2.Value * 100
                ' Twenty-four hourly doses; a total of 12 gives 1200 / 24 = 50, shown as 0.5ml.
                iloscML = iloscML / 24
                dawka = iloscML / 100


                Label172.Text = dawka

                ' Instead of listing every dose, only the first time, the interval and the amount
                ' are shown.
                Label44.Text = "First dose:" & vbCr & DateTimePicker8.Value.ToShortTimeString & vbCr & "+ every hour" & vbCr & Label172.Text & "ml"

            Case 6



                Dim iloscML As Integer
                Dim dawka As String
                iloscML = NumericUpDown2.Value * 100
                ' Five doses one hour apart, at 0 through 4 hours after the first, each a fifth of
                ' the total.
                iloscML = iloscML / 5
                dawka = iloscML / 100


                Label172.Text = dawka

                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(1)

                Dim dawka2 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(2)
                Dim dawka3 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(3)
                Dim dawka4 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(4)
                Dim dawka5 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"

                Label44.Text = DateTimePicker8.Value.ToShortTimeString & " / " & Label172.Text & "ml" & vbCr & dawka2 & vbCr & dawka3 & vbCr & dawka4 & vbCr & dawka5 & vbCr

            Case 7


                Dim iloscML As Integer
                Dim dawka As String
                iloscML = NumericUpDown2.Value * 100
                ' 144 doses cover 24 hours at one dose every 10 minutes. Small totals can round to
                ' nothing: a total of 0.5 gives 50 / 144 = 0.35, stored as 0, so the amount shows
                ' as 0ml.
                iloscML = iloscML / 144
                dawka = iloscML / 100


                Label172.Text = dawka
                ' Like Case 5, this shows a summary instead of the individual times.
                Label44.Text = "First dose:" & vbCr & DateTimePicker8.Value.ToShortTimeString & vbCr & "+ every 10 " & vbCr & "minutes " & vbCr & Label172.Text & "ml"

            Case 8

                Dim iloscML As Integer
                Dim dawka As String
                iloscML = NumericUpDown2.Value * 100
                ' Eleven doses one hour apart, from the first-dose time up to 10 hours later, each
                ' an eleventh of the total.
                iloscML = iloscML / 11
                dawka = iloscML / 100


                Label172.Text = dawka

                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(1)

                Dim dawka2 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(2)
                Dim dawka3 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(3)
                Dim dawka4 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(4)
                Dim dawka5 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(5)
                Dim dawka6 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(6)
                Dim dawka7 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(7)
                Dim dawka8 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(8)
                Dim dawka9 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(9)
                Dim dawka10 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"
                DateTimePicker5.Value = DateTimePicker8.Value.AddHours(10)
                Dim dawka11 As String = DateTimePicker5.Value.ToShortTimeString & " / " & Label172.Text & "ml"


                Label44.Text = DateTimePicker8.Value.ToShortTimeString & " / " & Label172.Text & "ml" & vbCr & dawka2 & vbCr & dawka3 & vbCr & dawka4 & vbCr & dawka5 & vbCr & dawka6 & vbCr & dawka7 & vbCr & dawka8 & vbCr & dawka9 & vbCr & dawka10 & vbCr & dawka11 & vbCr

        End Select


    End Sub


    ''' <summary>
    ''' Rebuilds the schedule when a different frequency is chosen.
    ''' </summary>
    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        kanal1()

    End Sub

    ''' <summary>
    ''' Rebuilds the schedule when the first-dose time changes, since every listed time is an offset
    ''' from it.
    ''' </summary>
    Private Sub DateTimePicker8_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker8.ValueChanged
        kanal1()
    End Sub
End Class

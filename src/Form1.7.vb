' Redraws a one-day power chart from a 40-row schedule list whenever CheckBox22 to CheckBox26 is
' toggled, but only while VCheckBox7 is checked. Each of the five handlers below clears all eight
' series in Chart5 and fixes the axes to a 0–1440 minute day and a 0–100 percent scale. It then
' walks ListBox3 rows 0 to 39, turning each row's start and end text into minutes after midnight
' through DateTimePicker14 and DateTimePicker15. Each channel field is passed through its spinner
' (NumericUpDown14 to NumericUpDown21) and plotted at the row's end minute if that channel's check
' box is ticked. Because every handler rebuilds every series, the pickers and spinners are shared
' scratch state and are left showing values from the rows last read.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Master switch: while it is unchecked the handlers below leave Chart5 untouched, so the chart
    ''' keeps whatever it last showed.
    ''' </summary>
    Protected Friend WithEvents VCheckBox7 As VIBlend.WinForms.Controls.vCheckBox
    ''' <summary>
    ''' One spinner per channel, in order white, blue 1, blue 2, blue 3, uv, orange, green, red (14
    ''' to 21); the handlers assign parsed schedule values to them and read them back, so a value
    ''' outside a spinner's Minimum..Maximum throws ArgumentOutOfRangeException and stops the redraw
    ''' partway.
    ''' </summary>
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown21 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' DateTimePicker14 parses a row's start time and DateTimePicker15 its end time; only Hour and
    ''' Minute of the resulting Value are used, so the date part never matters.
    ''' </summary>
    Friend WithEvents DateTimePicker15 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker14 As System.Windows.Forms.DateTimePicker

    ''' <summary>
    ''' Rebuilds the chart when the blue 3 box changes; the body is identical to the other four
    ''' handlers, so any change to parsing or plotting has to be made in all five.
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged

        ' count2 and count3 are the row's start and end in minutes after midnight; the eight other
        ' integers hold channel values just before they are plotted.
        Dim count2, count3 As Integer
        Dim p, m, w, u As Integer

        Dim ncount1 As Integer
        Dim a, ncount2, ncount3 As Integer
        Dim p_old As Integer

        Dim scheduleRow As String
        ' akt is the row index 0..39; ttt is a stop flag that, once set to 40, is never reset in
        ' this pass, so no later row is plotted.
        Dim akt As Byte
        Dim ttt As Byte


        ' With the master switch off, toggling a channel box only changes what the next redraw
        ' will include.
        If VCheckBox7.Checked = True Then
            ' Every series is cleared, not only this handler's channel, because the loop re-adds
            ' points for all enabled channels; without the clear each toggle would duplicate
            ' points.
            Chart5.Series("white").Points.Clear()
            Chart5.Series("blue1").Points.Clear()
            Chart5.Series("blue2").Points.Clear()
            Chart5.Series("blue3").Points.Clear()
            Chart5.Series("uv").Points.Clear()
            Chart5.Series("orange").Points.Clear()
            Chart5.Series("green").Points.Clear()
            Chart5.Series("red").Points.Clear()

            ' X covers one day in minutes, 0 to 1440, with a label every 60 minutes, so a time of
            ' 07:30 sits at 450.
            Chart5.ChartAreas("ChartArea1").AxisX.Minimum = 0
            Chart5.ChartAreas("ChartArea1").AxisX.Maximum = 1440
            Chart5.ChartAreas("ChartArea1").AxisX.Interval = 60

            ' Y is percent power from 0 to 100; with Interval 20 and IntervalOffset 20 the labels
            ' fall at 20, 40, 60, 80 and 100.
            Chart5.ChartAreas("ChartArea1").AxisY.Minimum = 0
            Chart5.ChartAreas("ChartArea1").AxisY.Maximum = 100
            Chart5.ChartAreas("ChartArea1").AxisY.Interval = 20
            Chart5.ChartAreas("ChartArea1").AxisY.IntervalOffset = 20
            Chart5.ChartAreas("ChartArea1").AxisY.Title = "power [%]"


            Chart5.ChartAreas("ChartArea1").AxisX.MinorGrid.Enabled = True
            Chart5.ChartAreas("ChartArea1").AxisX.MajorGrid.Enabled = True

            ' Minor grid lines mark each hour; a major interval of 1440 equals the whole axis
            ' width, so major lines appear only at the day's edges.
            Chart5.ChartAreas("ChartArea1").AxisX.MinorGrid.Interval = 60
            Chart5.ChartAreas("ChartArea1").AxisX.MajorGrid.Interval = 1440

            ttt = 0
            akt = 0
            ' Exactly 40 rows are read whatever ListBox3 holds; with fewer items the index throws
            ' ArgumentOutOfRangeException. A Byte is wide enough because akt never passes 40.
            Do While akt < 40

                ' Items are treated as fixed-width strings and every field is read by 1-based
                ' character position, so inserting or removing a character in the row layout
                ' shifts every field after it.
                scheduleRow = ListBox3.Items(akt)

                ' Characters 6-10 carry the start time as hh:mm text that the picker parses; for
                ' example "07:30" gives 60*7+30 = 450.
                DateTimePicker14.Text = Mid(scheduleRow, 6, 5)
                count2 = 60 * DateTimePicker14.Value.Hour + DateTimePicker14.Value.Minute
                ' A start of 00:00 acts as the end of the schedule: the flag is set before the
                ' plot test, so this row and every later one are skipped.
                If count2 = 0 Then ttt = 40

                ' Characters 14-18 carry the end time; count3 becomes the X value of every point
                ' this row adds.
                DateTimePicker15.Text = Mid(scheduleRow, 14, 5)
                count3 = 60 * DateTimePicker15.Value.Hour + DateTimePicker15.Value.Minute
                ' An end of 23:59 (1439 minutes) also sets the flag before the plot test, so that
                ' row itself is not plotted and neither is any after it.
                If count3 = 1439 Then ttt = 40

                ' Row 0 is never plotted, and a row ending at 00:00 (count3 = 0) is skipped
                ' without stopping the loop.
                If akt > 0 And ttt < 40 And count3 > 0 Then

                    ' Each channel is plotted only when its box is ticked; the value goes through
                    ' the spinner first, so the spinner ends up showing that channel's last
                    ' plotted value.
                    If CheckBox19.Checked = True Then  'WHITE

                        ' Val reads the leading number from characters 22-24, ignoring spaces and
                        ' stopping at the first non-numeric character, so " 75" and "75%" both
                        ' give 75.
                        NumericUpDown14.Value = Val(Mid(scheduleRow, 22, 3))
                        ' White reads back Text rather than Value and relies on implicit
                        ' string-to-Integer conversion; the other seven channels read Value.
                        p = NumericUpDown14.Text
                        ' Points are appended in row order, so the line joins rows as listed, with
                        ' X the end minute and Y the percent.
                        Chart5.Series("white").Points.AddXY(count3, p)

                    End If

                    If CheckBox20.Checked = True Then 'B-1

                        ' Blue 1 sits at characters 28-30; from 22 onward the positional fields
                        ' are six characters apart: 22, 28, 34, 40, 46, 52, 58.
                        NumericUpDown15.Value = Val(Mid(scheduleRow, 28, 3))
                        m = NumericUpDown15.Value
                        Chart5.Series("blue1").Points.AddXY(count3, m)

                    End If

                    If CheckBox21.Checked = True Then 'B-2

                        NumericUpDown16.Value = Val(Mid(scheduleRow, 34, 3))
                        w = NumericUpDown16.Value
                        Chart5.Series("blue2").Points.AddXY(count3, w)

                    End If

                    If CheckBox22.Checked = True Then 'B-3

                        ' Blue 3 at characters 40-42 is the channel whose own box fires this
                        ' handler; unticking it redraws with the blue3 series left empty.
                        NumericUpDown17.Value = Val(Mid(scheduleRow, 40, 3))
                        u = NumericUpDown17.Value
                        Chart5.Series("blue3").Points.AddXY(count3, u)

                    End If

                    If CheckBox23.Checked = True Then 'UV

                        NumericUpDown18.Value = Val(Mid(scheduleRow, 46, 3))
                        a = NumericUpDown18.Value
                        Chart5.Series("uv").Points.AddXY(count3, a)

                    End If

                    If CheckBox24.Checked = True Then 'ORANGE

                        ' Orange is read from characters 52-54.
                        NumericUpDown19.Value = Val(Mid(scheduleRow, 52, 3))
                        ncount1 = NumericUpDown19.Value
                        Chart5.Series("orange").Points.AddXY(count3, ncount1)

                    End If


                    ' Green is read from 58-60 and gated by CheckBox26, while red is gated by
                    ' CheckBox25, so box numbers do not follow field order.
                    If CheckBox26.Checked = True Then 'GREEN

                        NumericUpDown20.Value = Val(Mid(scheduleRow, 58, 3))
                        ncount2 = NumericUpDown20.Value
                        Chart5.Series("green").Points.AddXY(count3, ncount2)

                    End If


                    If CheckBox25.Checked = True Then 'RED

                        ' Red is not read by position but from the last four characters of the
                        ' row, so its value depends on where the row ends; e.g. a row ending in "
                        ' 100" plots 100.
                        NumericUpDown21.Value = Val(Microsoft.VisualBasic.Right(scheduleRow, 4))
                        ncount3 = NumericUpDown21.Value
                        Chart5.Series("red").Points.AddXY(count3, ncount3)

                    End If
                    p_old = count3

                End If
                ' Rows are still read and parsed after the stop flag is set, so after the loop the
                ' pickers show the times of row 39.
                akt = akt + 1
            Loop


        End If
    End Sub
    ''' <summary>
    ''' Same rebuild, fired by the UV box; unticking it redraws with the uv series cleared and not
    ''' refilled.
    ''' </summary>
    Private Sub CheckBox23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox23.CheckedChanged

        Dim count2, count3 As Integer
        Dim p, m, w, u As Integer

        Dim ncount1 As Integer
        Dim a, ncount2, ncount3 As Integer
        Dim p_old As Integer

        Dim scheduleRow As String
        Dim akt As Byte
        Dim ttt As Byte


        ' As in the other handlers, nothing is redrawn unless VCheckBox7 is checked.
        If VCheckBox7.Checked = True Then
            Chart5.Series("white").Points.Clear()
            Chart5.Series("blue1").Points.Clear()
            Chart5.Series("blue2").Points.Clear()
            Chart5.Series("blue3").Points.Clear()
            Chart5.Series("uv").Points.Clear()
            Chart5.Series("orange").Points.Clear()
            Chart5.Series("green").Points.Clear()
            Chart5.Series("red").Points.Clear()

            Chart5.ChartAreas("ChartArea1").AxisX.Minimum = 0
            Chart5.ChartAreas("ChartArea1").AxisX.Maximum = 1440
            Chart5.ChartAreas("ChartArea1").AxisX.Interval = 60

            Chart5.ChartAreas("ChartArea1").AxisY.Minimum = 0
            Chart5.ChartAreas("ChartArea1").AxisY.Maximum = 100
            Chart5.ChartAreas("ChartArea1").AxisY.Interval = 20
            Chart5.ChartAreas("ChartArea1").AxisY.IntervalOffset = 20
            Chart5.ChartAreas("ChartArea1").AxisY.Title = "power [%]"


            Chart5.ChartAreas("ChartArea1").AxisX.MinorGrid.Enabled = True
            Chart5.ChartAreas("ChartArea1").AxisX.MajorGrid.Enabled = True

            Chart5.ChartAreas("ChartArea1").AxisX.MinorGrid.Interval = 60
            Chart5.ChartAreas("ChartArea1").AxisX.MajorGrid.Interval = 1440

            ttt = 0
            akt = 0
            ' The loop always reads rows 0 to 39 even after plotting has stopped.
            Do While akt < 40

                scheduleRow = ListBox3.Items(akt)

                DateTimePicker14.Text = Mid(scheduleRow, 6, 5)
                count2 = 60 * DateTimePicker14.Value.Hour + DateTimePicker14.Value.Minute
                If count2 = 0 Then ttt = 40

                DateTimePicker15.Text = Mid(scheduleRow, 14, 5)
                count3 = 60 * DateTimePicker15.Value.Hour + DateTimePicker15.Value.Minute
                If count3 = 1439 Then ttt = 40

                ' Trace: if rows 1 and 2 end at 06:00 and 12:00 and row 3 starts at 00:00, points
                ' land at X = 360 and X = 720 only, and row 3 and all after it are dropped.
                If akt > 0 And ttt < 40 And count3 > 0 Then

                    If CheckBox19.Checked = True Then  'WHITE

                        NumericUpDown14.Value = Val(Mid(scheduleRow, 22, 3))
                        p = NumericUpDown14.Text
                        Chart5.Series("white").Points.AddXY(count3, p)

                    End If

                    If CheckBox20.Checked = True Then 'B-1

                        NumericUpDown15.Value = Val(Mid(scheduleRow, 28, 3))
                        m = NumericUpDown15.Value
                        Chart5.Series("blue1").Points.AddXY(count3, m)

                    End If

                    If CheckBox21.Checked = True Then 'B-2

                        NumericUpDown16.Value = Val(Mid(scheduleRow, 34, 3))
                        w = NumericUpDown16.Value
                        Chart5.Series("blue2").Points.AddXY(count3, w)

                    End If

                    If CheckBox22.Checked = True Then 'B-3

                        NumericUpDown17.Value = Val(Mid(scheduleRow, 40, 3))
                        u = NumericUpDown17.Value
                        Chart5.Series("blue3").Points.AddXY(count3, u)

                    End If

                    If CheckBox23.Checked = True Then 'UV

                        ' If the three characters at 46-48 hold no leading number, Val yields 0
                        ' and the uv point is drawn at 0 percent.
                        NumericUpDown18.Value = Val(Mid(scheduleRow, 46, 3))
                        a = NumericUpDown18.Value
                        Chart5.Series("uv").Points.AddXY(count3, a)

                    End If

                    If CheckBox24.Checked = True Then 'ORANGE

                        NumericUpDown19.Value = Val(Mid(scheduleRow, 52, 3))
                        ncount1 = NumericUpDown19.Value
                        Chart5.Series("orange").Points.AddXY(count3, ncount1)

                    End If


                    If CheckBox26.Checked = True Then 'GREEN

                        NumericUpDown20.Value = Val(Mid(scheduleRow, 58, 3))
                        ncount2 = NumericUpDown20.Value
                        Chart5.Series("green").Points.AddXY(count3, ncount2)

                    End If


                    If CheckBox25.Checked = True Then 'RED

                        ' Red again comes from the row's last four characters rather than a fixed
                        ' position.
                        NumericUpDown21.Value = Val(Microsoft.VisualBasic.Right(scheduleRow, 4))
                        ncount3 = NumericUpDown21.Value
                        Chart5.Series("red").Points.AddXY(count3, ncount3)

                    End If
                    p_old = count3

                End If
                akt = akt + 1
            Loop


        End If
    End Sub
    ''' <summary>
    ''' Same rebuild, fired by the orange box; its field lies at characters 52-54.
    ''' </summary>
    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged

        Dim count2, count3 As Integer
        Dim p, m, w, u As Integer

        Dim ncount1 As Integer
        Dim a, ncount2, ncount3 As Integer
        Dim p_old As Integer

        Dim scheduleRow As String
        Dim akt As Byte
        Dim ttt As Byte


        If VCheckBox7.Checked = True Then
            Chart5.Series("white").Points.Clear()
            Chart5.Series("blue1").Points.Clear()
            Chart5.Series("blue2").Points.Clear()
            Chart5.Series("blue3").Points.Clear()
            Chart5.Series("uv").Points.Clear()
            Chart5.Series("orange").Points.Clear()
            Chart5.Series("green").Points.Clear()
            Chart5.Series("red").Points.Clear()

            Chart5.ChartAreas("ChartArea1").AxisX.Minimum = 0
            Chart5.ChartAreas("ChartArea1").AxisX.Maximum = 1440
            Chart5.ChartAreas("ChartArea1").AxisX.Interval = 60

            Chart5.ChartAreas("ChartArea1").AxisY.Minimum = 0
            Chart5.ChartAreas("ChartArea1").AxisY.Maximum = 100
            Chart5.ChartAreas("ChartArea1").AxisY.Interval = 20
            Chart5.ChartAreas("ChartArea1").AxisY.IntervalOffset = 20
            Chart5.ChartAreas("ChartArea1").AxisY.Title = "power [%]"


            Chart5.ChartAreas("ChartArea1").AxisX.MinorGrid.Enabled = True
            Chart5.ChartAreas("ChartArea1").AxisX.MajorGrid.Enabled = True

            Chart5.ChartAreas("ChartArea1").AxisX.MinorGrid.Interval = 60
            Chart5.ChartAreas("ChartArea1").AxisX.MajorGrid.Interval = 1440

            ttt = 0
            akt = 0
            ' Forty rows are indexed here as well, so ListBox3 must hold at least 40 items before
            ' this box is toggled with the master switch on.
            Do While akt < 40

                scheduleRow = ListBox3.Items(akt)

                DateTimePicker14.Text = Mid(scheduleRow, 6, 5)
                count2 = 60 * DateTimePicker14.Value.Hour + DateTimePicker14.Value.Minute
                If count2 = 0 Then ttt = 40

                DateTimePicker15.Text = Mid(scheduleRow, 14, 5)
                count3 = 60 * DateTimePicker15.Value.Hour + DateTimePicker15.Value.Minute
                If count3 = 1439 Then ttt = 40

                ' The same three conditions gate plotting: not row 0, no stop flag, and a nonzero
                ' end minute.
                If akt > 0 And ttt < 40 And count3 > 0 Then

                    If CheckBox19.Checked = True Then  'WHITE

                        NumericUpDown14.Value = Val(Mid(scheduleRow, 22, 3))
                        p = NumericUpDown14.Text
                        Chart5.Series("white").Points.AddXY(count3, p)

                    End If

                    If CheckBox20.Checked = True Then 'B-1

                        NumericUpDown15.Value = Val(Mid(scheduleRow, 28, 3))
                        m = NumericUpDown15.Value
                        Chart5.Series("blue1").Points.AddXY(count3, m)

                    End If

                    If CheckBox21.Checked = True Then 'B-2

                        NumericUpDown16.Value = Val(Mid(scheduleRow, 34, 3))
                        w = NumericUpDown16.Value
                        Chart5.Series("blue2").Points.AddXY(count3, w)

                    End If

                    If CheckBox22.Checked = True Then 'B-3

                        NumericUpDown17.Value = Val(Mid(scheduleRow, 40, 3))
                        u = NumericUpDown17.Value
                        Chart5.Series("blue3").Points.AddXY(count3, u)

                    End If

                    If CheckBox23.Checked = True Then 'UV

                        NumericUpDown18.Value = Val(Mid(scheduleRow, 46, 3))
                        a = NumericUpDown18.Value
                        Chart5.Series("uv").Points.AddXY(count3, a)

                    End If

                    If CheckBox24.Checked = True Then 'ORANGE

                        ' Orange is the channel whose own box fires this handler.
                        NumericUpDown19.Value = Val(Mid(scheduleRow, 52, 3))
                        ncount1 = NumericUpDown19.Value
                        Chart5.Series("orange").Points.AddXY(count3, ncount1)

                    End If


                    If CheckBox26.Checked = True Then 'GREEN

                        NumericUpDown20.Value = Val(Mid(scheduleRow, 58, 3))
                        ncount2 = NumericUpDown20.Value
                        Chart5.Series("green").Points.AddXY(count3, ncount2)

                    End If


                    If CheckBox25.Checked = True Then 'RED

                        NumericUpDown21.Value = Val(Microsoft.VisualBasic.Right(scheduleRow, 4))
                        ncount3 = NumericUpDown21.Value
                        Chart5.Series("red").Points.AddXY(count3, ncount3)

                    End If
                    p_old = count3

                End If
                akt = akt + 1
            Loop


        End If
    End Sub
    ''' <summary>
    ''' Same rebuild, fired by the red box; red is the only channel taken from the end of the row.
    ''' </summary>
    Private Sub CheckBox25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox25.CheckedChanged

        Dim count2, count3 As Integer
        Dim p, m, w, u As Integer

        Dim ncount1 As Integer
        Dim a, ncount2, ncount3 As Integer
        Dim p_old As Integer

        Dim scheduleRow As String
        Dim akt As Byte
        Dim ttt As Byte


        If VCheckBox7.Checked = True Then
            Chart5.Series("white").Points.Clear()
            Chart5.Series("blue1").Points.Clear()
            Chart5.Series("blue2").Points.Clear()
            Chart5.Series("blue3").Points.Clear()
            Chart5.Series("uv").Points.Clear()
            Chart5.Series("orange").Points.Clear()
            Chart5.Series("green").Points.Clear()
            Chart5.Series("red").Points.Clear()

            Chart5.ChartAreas("ChartArea1").AxisX.Minimum = 0
            Chart5.ChartAreas("ChartArea1").AxisX.Maximum = 1440
            Chart5.ChartAreas("ChartArea1").AxisX.Interval = 60

            Chart5.ChartAreas("ChartArea1").AxisY.Minimum = 0
            Chart5.ChartAreas("ChartArea1").AxisY.Maximum = 100
            Chart5.ChartAreas("ChartArea1").AxisY.Interval = 20
            Chart5.ChartAreas("ChartArea1").AxisY.IntervalOffset = 20
            Chart5.ChartAreas("ChartArea1").AxisY.Title = "power [%]"


            Chart5.ChartAreas("ChartArea1").AxisX.MinorGrid.Enabled = True
            Chart5.ChartAreas("ChartArea1").AxisX.MajorGrid.Enabled = True

            Chart5.ChartAreas("ChartArea1").AxisX.MinorGrid.Interval = 60
            Chart5.ChartAreas("ChartArea1").AxisX.MajorGrid.Interval = 1440

            ttt = 0
            akt = 0
            Do While akt < 40

                ' Each row is read through the same fixed-width layout as in the handlers above.
                scheduleRow = ListBox3.Items(akt)

                DateTimePicker14.Text = Mid(scheduleRow, 6, 5)
                count2 = 60 * DateTimePicker14.Value.Hour + DateTimePicker14.Value.Minute
                If count2 = 0 Then ttt = 40

                DateTimePicker15.Text = Mid(scheduleRow, 14, 5)
                count3 = 60 * DateTimePicker15.Value.Hour + DateTimePicker15.Value.Minute
                ' Only a start of 00:00 or an end of 23:59 sets the flag; an end of 00:00 merely
                ' skips the row.
                If count3 = 1439 Then ttt = 40

                If akt > 0 And ttt < 40 And count3 > 0 Then

                    If CheckBox19.Checked = True Then  'WHITE

                        NumericUpDown14.Value = Val(Mid(scheduleRow, 22, 3))
                        p = NumericUpDown14.Text
                        Chart5.Series("white").Points.AddXY(count3, p)

                    End If

                    If CheckBox20.Checked = True Then 'B-1

                        NumericUpDown15.Value = Val(Mid(scheduleRow, 28, 3))
                        m = NumericUpDown15.Value
                        Chart5.Series("blue1").Points.AddXY(count3, m)

                    End If

                    If CheckBox21.Checked = True Then 'B-2

                        NumericUpDown16.Value = Val(Mid(scheduleRow, 34, 3))
                        w = NumericUpDown16.Value
                        Chart5.Series("blue2").Points.AddXY(count3, w)

                    End If

                    If CheckBox22.Checked = True Then 'B-3

                        NumericUpDown17.Value = Val(Mid(scheduleRow, 40, 3))
                        u = NumericUpDown17.Value
                        Chart5.Series("blue3").Points.AddXY(count3, u)

                    End If

                    If CheckBox23.Checked = True Then 'UV

                        NumericUpDown18.Value = Val(Mid(scheduleRow, 46, 3))
                        a = NumericUpDown18.Value
                        Chart5.Series("uv").Points.AddXY(count3, a)

                    End If

                    If CheckBox24.Checked = True Then 'ORANGE

                        NumericUpDown19.Value = Val(Mid(scheduleRow, 52, 3))
                        ncount1 = NumericUpDown19.Value
                        Chart5.Series("orange").Points.AddXY(count3, ncount1)

                    End If


                    If CheckBox26.Checked = True Then 'GREEN

                        NumericUpDown20.Value = Val(Mid(scheduleRow, 58, 3))
                        ncount2 = NumericUpDown20.Value
                        Chart5.Series("green").Points.AddXY(count3, ncount2)

                    End If


                    If CheckBox25.Checked = True Then 'RED

                        ' Red is the channel whose own box fires this handler; its value is
                        ' whatever Val finds in the final four characters.
                        NumericUpDown21.Value = Val(Microsoft.VisualBasic.Right(scheduleRow, 4))
                        ncount3 = NumericUpDown21.Value
                        Chart5.Series("red").Points.AddXY(count3, ncount3)

                    End If
                    p_old = count3

                End If
                akt = akt + 1
            Loop


        End If
    End Sub

    ''' <summary>
    ''' Same rebuild, fired by the green box; its field lies at characters 58-60.
    ''' </summary>
    Private Sub CheckBox26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged

        Dim count2, count3 As Integer
        Dim p, m, w, u As Integer

        Dim ncount1 As Integer
        Dim a, ncount2, ncount3 As Integer
        Dim p_old As Integer

        Dim scheduleRow As String
        Dim akt As Byte
        Dim ttt As Byte


        If VCheckBox7.Checked = True Then
            Chart5.Series("white").Points.Clear()
            Chart5.Series("blue1").Points.Clear()
            Chart5.Series("blue2").Points.Clear()
            Chart5.Series("blue3").Points.Clear()
            Chart5.Series("uv").Points.Clear()
            Chart5.Series("orange").Points.Clear()
            Chart5.Series("green").Points.Clear()
            Chart5.Series("red").Points.Clear()

            Chart5.ChartAreas("ChartArea1").AxisX.Minimum = 0
            Chart5.ChartAreas("ChartArea1").AxisX.Maximum = 1440
            Chart5.ChartAreas("ChartArea1").AxisX.Interval = 60

            Chart5.ChartAreas("ChartArea1").AxisY.Minimum = 0
            Chart5.ChartAreas("ChartArea1").AxisY.Maximum = 100
            Chart5.ChartAreas("ChartArea1").AxisY.Interval = 20
            Chart5.ChartAreas("ChartArea1").AxisY.IntervalOffset = 20
            Chart5.ChartAreas("ChartArea1").AxisY.Title = "power [%]"


            Chart5.ChartAreas("ChartArea1").AxisX.MinorGrid.Enabled = True
            Chart5.ChartAreas("ChartArea1").AxisX.MajorGrid.Enabled = True

            Chart5.ChartAreas("ChartArea1").AxisX.MinorGrid.Interval = 60
            Chart5.ChartAreas("ChartArea1").AxisX.MajorGrid.Interval = 1440

            ttt = 0
            akt = 0
            ' The row count and the stop rules match the handlers above.
            Do While akt < 40

                scheduleRow = ListBox3.Items(akt)

                DateTimePicker14.Text = Mid(scheduleRow, 6, 5)
                count2 = 60 * DateTimePicker14.Value.Hour + DateTimePicker14.Value.Minute
                If count2 = 0 Then ttt = 40

                DateTimePicker15.Text = Mid(scheduleRow, 14, 5)
                count3 = 60 * DateTimePicker15.Value.Hour + DateTimePicker15.Value.Minute
                If count3 = 1439 Then ttt = 40

                If akt > 0 And ttt < 40 And count3 > 0 Then

                    If CheckBox19.Checked = True Then  'WHITE

                        NumericUpDown14.Value = Val(Mid(scheduleRow, 22, 3))
                        p = NumericUpDown14.Text
                        Chart5.Series("white").Points.AddXY(count3, p)

                    End If

                    If CheckBox20.Checked = True Then 'B-1

                        NumericUpDown15.Value = Val(Mid(scheduleRow, 28, 3))
                        m = NumericUpDown15.Value
                        Chart5.Series("blue1").Points.AddXY(count3, m)

                    End If

                    If CheckBox21.Checked = True Then 'B-2

                        NumericUpDown16.Value = Val(Mid(scheduleRow, 34, 3))
                        w = NumericUpDown16.Value
                        Chart5.Series("blue2").Points.AddXY(count3, w)

                    End If

                    If CheckBox22.Checked = True Then 'B-3

                        NumericUpDown17.Value = Val(Mid(scheduleRow, 40, 3))
                        u = NumericUpDown17.Value
                        Chart5.Series("blue3").Points.AddXY(count3, u)

                    End If

                    If CheckBox23.Checked = True Then 'UV

                        NumericUpDown18.Value = Val(Mid(scheduleRow, 46, 3))
                        a = NumericUpDown18.Value
                        Chart5.Series("uv").Points.AddXY(count3, a)

                    End If

                    If CheckBox24.Checked = True Then 'ORANGE

                        NumericUpDown19.Value = Val(Mid(scheduleRow, 52, 3))
                        ncount1 = NumericUpDown19.Value
                        Chart5.Series("orange").Points.AddXY(count3, ncount1)

                    End If


                    If CheckBox26.Checked = True Then 'GREEN

                        ' Green is the channel whose own box fires this handler.
                        NumericUpDown20.Value = Val(Mid(scheduleRow, 58, 3))
                        ncount2 = NumericUpDown20.Value
                        Chart5.Series("green").Points.AddXY(count3, ncount2)

                    End If


                    If CheckBox25.Checked = True Then 'RED

                        NumericUpDown21.Value = Val(Microsoft.VisualBasic.Right(scheduleRow, 4))
                        ncount3 = NumericUpDown21.Value
                        Chart5.Series("red").Points.AddXY(count3, ncount3)

                    End If
                    p_old = count3

                End If
                ' Incrementing after the last row gives 40, which ends the loop; the Byte index
                ' never exceeds that.
                akt = akt + 1
            Loop


        End If
    End Sub
End Class

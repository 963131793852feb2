' Loads a 40-row lighting scenario from a comma-separated file into ListBox3 and plots eight
' channel power levels against minute of day on Chart5. Button75_Click first fills the list with
' default rows, reads the chosen file through RichTextBox4, and takes ten fields per row. It sends
' each time and value through the DateTimePicker and NumericUpDown controls, then writes the row
' back as fixed-width text. The chart code re-parses those list rows at fixed character offsets,
' so the list text is the state every redraw depends on. The CheckBox19 to CheckBox21 handlers
' repeat the redraw when a channel is toggled, but only while VCheckBox7 is checked, which a
' successful load sets.
Option Compare Text
Imports Microsoft.VisualBasic
Imports System
Imports System.IO
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports VIBlend.Utilities
Imports VIBlend.WinForms.Controls
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Security
Imports System.Security.Cryptography
Imports System.Net.Mail
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the row list, loads and parses the file, then draws the chart. The list is reset
    ''' before the dialog opens, so a cancelled or empty load still leaves 40 default rows running
    ''' 00:00 to 23:59 at 100 on every channel.
    ''' </summary>
    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        ListBox3.Items.Clear()
        ' Default rows use the layout the parser relies on: a two-digit row number, fields
        ' separated by three spaces, five-character times and three-digit values, 66 characters in
        ' all.
        For page As Byte = 1 To 40
            Dim temp_line As String = Format(page, "00") & "   00:00   23:59   " & Format(100, "000") & "   " & Format(100, "000") & "   " & Format(100, "000") & "   " & Format(100, "000") & "   " & Format(100, "000") & "   " & Format(100, "000") & "   " & Format(100, "000") & "   " & Format(100, "000")
            ListBox3.Items.Add(temp_line)
        Next

        Dim FileToOpen As New OpenFileDialog
        Dim sr As StreamReader = Nothing
        RichTextBox4.Clear()
        FileToOpen.Filter = "DrasaRex Script [*.pss*]|*.pss|All Files [*.*]|*.*"
        FileToOpen.CheckFileExists = True
        FileToOpen.Title = "Open PAR scenario file"
        ' If no file is chosen, the calls in the Try cannot open anything. The exception is
        ' swallowed and RichTextBox4 stays empty from the Clear above, which routes control to the
        ' Canceled branch.
        FileToOpen.ShowDialog(Me)
        Try

            ' Opening and closing through the dialog once checks that the chosen file can be
            ' opened before the reader is created.
            FileToOpen.OpenFile().Close()
            sr = File.OpenText(FileToOpen.FileName)
            ' The file is assigned as RTF, but only the control's plain Text is parsed below, so
            ' any formatting is dropped before splitting.
            RichTextBox4.Rtf = sr.ReadToEnd()
        Catch ex As Exception

        Finally
            ' Closing in Finally releases the file even when reading fails partway.
            If sr IsNot Nothing Then sr.Close()
        End Try
        RichTextBox4.Update()

        If RichTextBox4.Text <> "" Then
            RTB1.Text = "PAR scenario loaded to temporary memory."

            Dim zdanie As String = RichTextBox4.Text
            ' Only commas separate fields, so every value in the file, across lines too, must be
            ' followed by a comma to land in its own field.
            Dim wyrazy() As String = Split(zdanie, ",")
            Dim licznik2 As Integer = -1
            ' Compaction shifts each non-empty field down over the empty ones. For example,
            ' "a,,b," becomes a and b with licznik2 = 1, and the ReDim below trims the leftover
            ' slots.
            For licznik As Integer = 0 To wyrazy.Length - 1
                If wyrazy(licznik) <> "" Then
                    licznik2 += 1
                    wyrazy(licznik2) = wyrazy(licznik)
                End If
            Next
            ' If no field is non-empty, licznik2 stays -1 and the array becomes empty. The parse
            ' below needs at least 400 non-empty fields, ten for each of the 40 rows, or indexing
            ' runs past the end outside any Try.
            ReDim Preserve wyrazy(licznik2)

            Dim head As Integer = 0
            ' Dividing gives a Double that is rounded to the nearest integer, with halves going to
            ' even. 400 fields give 40, 405 give 40.5 and round to 40, and 415 give 41.5 and round
            ' to 42. The count is only displayed; the loop below always reads 40 rows.
            Dim lines As Integer = CType(wyrazy.Length / 10, Integer)
            Dim current_line As Integer = 1
            Dim w_id As Integer = 0
            ' The status line echoes row 1's start, stop and first three channel values, followed
            ' by the row count.
            RTB1.Text = wyrazy(w_id) & "," & wyrazy(w_id + 1) & "," & wyrazy(w_id + 2) & "," & wyrazy(w_id + 3) & "," & wyrazy(w_id + 4) & "," & lines
            RTB1.Update()

            ' Each pass consumes ten fields starting at w_id: start time, stop time, then white,
            ' blue1, blue2, blue3, uv, orange, green and red. For example, row 3 starts at w_id
            ' 20.
            For i As Integer = 0 To 39 Step 1
                Dim time_temp As String = wyrazy(w_id)
                ' convert_int_time leaves its text in the shared str_time, so each result must be
                ' read before the next call replaces it.
                convert_int_time(time_temp)
                DateTimePicker14.Text = str_time

                Dim time_temp2 As String = wyrazy(w_id + 1)
                convert_int_time(time_temp2)
                DateTimePicker15.Text = str_time
                ' Assigning a field string converts it to Decimal, and the value must lie within
                ' the control's Minimum to Maximum. Otherwise the assignment throws an
                ' ArgumentOutOfRangeException and the load stops with only the earlier rows
                ' replaced.
                NumericUpDown14.Value = wyrazy(w_id + 2)
                NumericUpDown15.Value = wyrazy(w_id + 3)
                NumericUpDown16.Value = wyrazy(w_id + 4)
                NumericUpDown17.Value = wyrazy(w_id + 5)
                NumericUpDown18.Value = wyrazy(w_id + 6)
                NumericUpDown19.Value = wyrazy(w_id + 7)
                NumericUpDown20.Value = wyrazy(w_id + 8)
                NumericUpDown21.Value = wyrazy(w_id + 9)
                ' The row is rebuilt from the controls, so times appear in the pickers' own text
                ' format. The chart's fixed offsets hold only while that text is five characters,
                ' such as 07:30, and every value fits three digits.
                Dim temp_line As String = Format(i + 1, "00") & "   "
                temp_line += DateTimePicker14.Text & "   " & DateTimePicker15.Text & "   "
                temp_line += Format(NumericUpDown14.Value, "000") & "   "
                temp_line += Format(NumericUpDown15.Value, "000") & "   "
                temp_line += Format(NumericUpDown16.Value, "000") & "   "
                temp_line += Format(NumericUpDown17.Value, "000") & "   "
                temp_line += Format(NumericUpDown18.Value, "000") & "   "
                temp_line += Format(NumericUpDown19.Value, "000") & "   "
                temp_line += Format(NumericUpDown20.Value, "000") & "   "
                temp_line += Format(NumericUpDown21.Value, "000")
                ' Replacing each default row in place keeps the list at exactly 40 items, which
                ' the chart loops index by position.
                ListBox3.Items(i) = temp_line
                ListBox3.Update()
                w_id += 10
            Next

            'refresh chart
            Chart5.Series("white").Points.Clear()
            ' Clearing all eight series means a channel that is now unchecked ends with no points
            ' instead of stale ones.
            Chart5.Series("blue1").Points.Clear()
            Chart5.Series("blue2").Points.Clear()
            Chart5.Series("blue3").Points.Clear()
            Chart5.Series("uv").Points.Clear()
            Chart5.Series("orange").Points.Clear()
            Chart5.Series("green").Points.Clear()
            Chart5.Series("red").Points.Clear()


            ' The X axis spans one day in minutes, 0 to 1440, with hourly minor gridlines. The Y
            ' axis spans 0 to 100 percent in steps of 20.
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
            Dim white_val As Integer
            Dim blue1_val As Integer
            Dim blue2_val As Integer
            Dim blue3_val As Integer
            Dim uv_val As Integer
            Dim green_val As Integer
            Dim red_val As Integer
            Dim orange_val As Integer
            ' dangerous works as a latch. Once it is set to 40 it stays there for the rest of the
            ' loop, so no row from that point on is plotted.
            Dim dangerous As Byte = 0
            Dim break_time As Integer
            Dim time_start As Integer
            Dim time_stop As Integer
            For i As Byte = 0 To 39 Step 1

                Dim temp_string As String = ListBox3.Items(i)
                ' The picker turns "HH:mm" into minutes of day. For example, "07:30" gives 7 * 60
                ' + 30 = 450.
                DateTimePicker14.Text = Mid(temp_string, 6, 5)
                time_start = 60 * DateTimePicker14.Value.Hour + DateTimePicker14.Value.Minute
                ' A row starting at 00:00 or ending at 23:59 (minute 1439) trips the latch. With
                ' the default rows, row 1 already does so, and nothing is plotted.
                If time_start = 0 Then dangerous = 40
                DateTimePicker15.Text = Mid(temp_string, 14, 5)
                time_stop = 60 * DateTimePicker15.Value.Hour + DateTimePicker15.Value.Minute
                If time_stop = 1439 Then dangerous = 40
                ' Row 0 is never plotted. Each plotted point uses the row's stop minute as X, so a
                ' stop of 18:00 gives X = 1080.
                If (i > 0) And (dangerous < 40) And (time_stop > 0) Then

                    If CheckBox19.Checked = True Then
                        ' Characters 22 to 24 hold the white value. In "02   06:00   08:00   045
                        ' ...", Val("045") gives 45, and the control rejects values outside its
                        ' range.
                        NumericUpDown14.Value = Val(Mid(temp_string, 22, 3))
                        ' White is read back from the control's Text and converted to Integer,
                        ' while the other channels use Value. The two match as long as the text
                        ' shows a plain integer.
                        white_val = NumericUpDown14.Text
                        Chart5.Series("white").Points.AddXY(time_stop, white_val)
                    End If
                    If CheckBox20.Checked = True Then
                        NumericUpDown15.Value = Val(Mid(temp_string, 28, 3))
                        blue1_val = NumericUpDown15.Value
                        Chart5.Series("blue1").Points.AddXY(time_stop, blue1_val)
                    End If
                    If CheckBox21.Checked = True Then
                        NumericUpDown16.Value = Val(Mid(temp_string, 34, 3))
                        blue2_val = NumericUpDown16.Value
                        Chart5.Series("blue2").Points.AddXY(time_stop, blue2_val)
                    End If
                    If CheckBox22.Checked = True Then
                        NumericUpDown17.Value = Val(Mid(temp_string, 40, 3))
                        blue3_val = NumericUpDown17.Value
                        Chart5.Series("blue3").Points.AddXY(time_stop, blue3_val)
                    End If
                    If CheckBox23.Checked = True Then
                        NumericUpDown18.Value = Val(Mid(temp_string, 46, 3))
                        uv_val = NumericUpDown18.Value
                        Chart5.Series("uv").Points.AddXY(time_stop, uv_val)
                    End If
                    If CheckBox24.Checked = True Then
                        NumericUpDown19.Value = Val(Mid(temp_string, 52, 3))
                        orange_val = NumericUpDown19.Value
                        Chart5.Series("orange").Points.AddXY(time_stop, orange_val)
                    End If

                    ' CheckBox26 drives green and CheckBox25 drives red, the reverse of their
                    ' numeric order.
                    If CheckBox26.Checked = True Then
                        NumericUpDown20.Value = Val(Mid(temp_string, 58, 3))
                        green_val = NumericUpDown20.Value
                        Chart5.Series("green").Points.AddXY(time_stop, green_val)
                    End If
                    If CheckBox25.Checked = True Then
                        ' Red is read with Right(..., 4), for example " 100", and Val skips the
                        ' leading space to give 100. This works only while the red value is the
                        ' last thing on the row.
                        NumericUpDown21.Value = Val(Microsoft.VisualBasic.Right(temp_string, 4))
                        red_val = NumericUpDown21.Value
                        Chart5.Series("red").Points.AddXY(time_stop, red_val)
                    End If

                    break_time = time_stop
                End If
            Next
            ' Checking VCheckBox7 enables the redraw in the channel checkbox handlers, which
            ' redraw only while it is checked.
            VCheckBox7.Checked = True
            VCheckBox7.Update()

        Else
            ' This branch runs whenever no text came from the file: the dialog was cancelled, the
            ' read failed or the file was empty.
            RTB1.Text = "Canceled!"
        End If

    End Sub

    Private Sub Chart5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart5.Click

    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Redraws Chart5 from the current ListBox3 rows when the white channel is toggled. It reads
    ''' the list, not the file, so it shows the rows as they were last written. It needs at least 40
    ''' list items, which Button75_Click creates.
    ''' </summary>
    Private Sub CheckBox19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged
        If VCheckBox7.Checked = True Then

            'refresh chart
            Chart5.Series("white").Points.Clear()
            Chart5.Series("blue1").Points.Clear()
            Chart5.Series("blue2").Points.Clear()
            Chart5.Series("blue3").Points.Clear()
            Chart5.Series("uv").Points.Clear()
            Chart5.Series("orange").Points.Clear()
            Chart5.Series("green").Points.Clear()
            Chart5.Series("red").Points.Clear()


            ' The axis setup is repeated here, so the redraw does not depend on the load having
            ' configured the chart.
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
            Dim white_val As Integer
            Dim blue1_val As Integer
            Dim blue2_val As Integer
            Dim blue3_val As Integer
            Dim uv_val As Integer
            Dim green_val As Integer
            Dim red_val As Integer
            Dim orange_val As Integer
            ' The latch starts at 0 on every redraw, so a row that tripped it before is tested
            ' again against the current list.
            Dim dangerous As Byte = 0
            Dim break_time As Integer
            Dim time_start As Integer
            Dim time_stop As Integer
            For i As Byte = 0 To 39 Step 1

                Dim temp_string As String = ListBox3.Items(i)
                ' Parsing uses the pickers and NumericUpDowns as scratch, so after a redraw they
                ' show the last row the loop parsed.
                DateTimePicker14.Text = Mid(temp_string, 6, 5)
                time_start = 60 * DateTimePicker14.Value.Hour + DateTimePicker14.Value.Minute
                If time_start = 0 Then dangerous = 40
                DateTimePicker15.Text = Mid(temp_string, 14, 5)
                time_stop = 60 * DateTimePicker15.Value.Hour + DateTimePicker15.Value.Minute
                If time_stop = 1439 Then dangerous = 40
                ' Channels are tested with their current Checked state. CheckedChanged fires after
                ' the change, so the toggled channel is drawn or omitted as it now stands.
                If (i > 0) And (dangerous < 40) And (time_stop > 0) Then

                    If CheckBox19.Checked = True Then
                        NumericUpDown14.Value = Val(Mid(temp_string, 22, 3))
                        white_val = NumericUpDown14.Text
                        Chart5.Series("white").Points.AddXY(time_stop, white_val)
                    End If
                    If CheckBox20.Checked = True Then
                        NumericUpDown15.Value = Val(Mid(temp_string, 28, 3))
                        blue1_val = NumericUpDown15.Value
                        Chart5.Series("blue1").Points.AddXY(time_stop, blue1_val)
                    End If
                    If CheckBox21.Checked = True Then
                        NumericUpDown16.Value = Val(Mid(temp_string, 34, 3))
                        blue2_val = NumericUpDown16.Value
                        Chart5.Series("blue2").Points.AddXY(time_stop, blue2_val)
                    End If
                    If CheckBox22.Checked = True Then
                        NumericUpDown17.Value = Val(Mid(temp_string, 40, 3))
                        blue3_val = NumericUpDown17.Value
                        Chart5.Series("blue3").Points.AddXY(time_stop, blue3_val)
                    End If
                    If CheckBox23.Checked = True Then
                        NumericUpDown18.Value = Val(Mid(temp_string, 46, 3))
                        uv_val = NumericUpDown18.Value
                        Chart5.Series("uv").Points.AddXY(time_stop, uv_val)
                    End If
                    If CheckBox24.Checked = True Then
                        NumericUpDown19.Value = Val(Mid(temp_string, 52, 3))
                        orange_val = NumericUpDown19.Value
                        Chart5.Series("orange").Points.AddXY(time_stop, orange_val)
                    End If

                    If CheckBox26.Checked = True Then
                        NumericUpDown20.Value = Val(Mid(temp_string, 58, 3))
                        green_val = NumericUpDown20.Value
                        Chart5.Series("green").Points.AddXY(time_stop, green_val)
                    End If
                    If CheckBox25.Checked = True Then
                        NumericUpDown21.Value = Val(Microsoft.VisualBasic.Right(temp_string, 4))
                        red_val = NumericUpDown21.Value
                        Chart5.Series("red").Points.AddXY(time_stop, red_val)
                    End If

                    break_time = time_stop
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Performs the same redraw as the white handler when the blue1 channel is toggled, and does
    ''' nothing while VCheckBox7 is unchecked.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox20.CheckedChanged
        If VCheckBox7.Checked = True Then

            'refresh chart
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
            Dim white_val As Integer
            Dim blue1_val As Integer
            Dim blue2_val As Integer
            Dim blue3_val As Integer
            Dim uv_val As Integer
            Dim green_val As Integer
            Dim red_val As Integer
            Dim orange_val As Integer
            Dim dangerous As Byte = 0
            Dim break_time As Integer
            Dim time_start As Integer
            Dim time_stop As Integer
            ' The loop index is a Byte, which is enough for the fixed 40 rows, 0 to 39.
            For i As Byte = 0 To 39 Step 1

                Dim temp_string As String = ListBox3.Items(i)
                ' Characters 6 to 10 hold the start time, directly after the row number and three
                ' spaces.
                DateTimePicker14.Text = Mid(temp_string, 6, 5)
                time_start = 60 * DateTimePicker14.Value.Hour + DateTimePicker14.Value.Minute
                If time_start = 0 Then dangerous = 40
                DateTimePicker15.Text = Mid(temp_string, 14, 5)
                time_stop = 60 * DateTimePicker15.Value.Hour + DateTimePicker15.Value.Minute
                ' Characters 14 to 18 hold the stop time. A stop of 23:59 gives 23 * 60 + 59 =
                ' 1439, which trips the latch.
                If time_stop = 1439 Then dangerous = 40
                If (i > 0) And (dangerous < 40) And (time_stop > 0) Then

                    If CheckBox19.Checked = True Then
                        NumericUpDown14.Value = Val(Mid(temp_string, 22, 3))
                        white_val = NumericUpDown14.Text
                        Chart5.Series("white").Points.AddXY(time_stop, white_val)
                    End If
                    If CheckBox20.Checked = True Then
                        ' Blue1 sits at characters 28 to 30, six characters after white, following
                        ' the same stride as the later channels.
                        NumericUpDown15.Value = Val(Mid(temp_string, 28, 3))
                        blue1_val = NumericUpDown15.Value
                        Chart5.Series("blue1").Points.AddXY(time_stop, blue1_val)
                    End If
                    If CheckBox21.Checked = True Then
                        NumericUpDown16.Value = Val(Mid(temp_string, 34, 3))
                        blue2_val = NumericUpDown16.Value
                        Chart5.Series("blue2").Points.AddXY(time_stop, blue2_val)
                    End If
                    If CheckBox22.Checked = True Then
                        NumericUpDown17.Value = Val(Mid(temp_string, 40, 3))
                        blue3_val = NumericUpDown17.Value
                        Chart5.Series("blue3").Points.AddXY(time_stop, blue3_val)
                    End If
                    If CheckBox23.Checked = True Then
                        NumericUpDown18.Value = Val(Mid(temp_string, 46, 3))
                        uv_val = NumericUpDown18.Value
                        Chart5.Series("uv").Points.AddXY(time_stop, uv_val)
                    End If
                    If CheckBox24.Checked = True Then
                        NumericUpDown19.Value = Val(Mid(temp_string, 52, 3))
                        orange_val = NumericUpDown19.Value
                        Chart5.Series("orange").Points.AddXY(time_stop, orange_val)
                    End If

                    If CheckBox26.Checked = True Then
                        NumericUpDown20.Value = Val(Mid(temp_string, 58, 3))
                        green_val = NumericUpDown20.Value
                        Chart5.Series("green").Points.AddXY(time_stop, green_val)
                    End If
                    If CheckBox25.Checked = True Then
                        NumericUpDown21.Value = Val(Microsoft.VisualBasic.Right(temp_string, 4))
                        red_val = NumericUpDown21.Value
                        Chart5.Series("red").Points.AddXY(time_stop, red_val)
                    End If

                    ' Only rows that were plotted update break_time, so it ends as the stop minute
                    ' of the last plotted row.
                    break_time = time_stop
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Performs the same redraw as the white handler when the blue2 channel is toggled, and does
    ''' nothing while VCheckBox7 is unchecked.
    ''' </summary>
    Private Sub CheckBox21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged
        If VCheckBox7.Checked = True Then

            'refresh chart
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
            Dim white_val As Integer
            Dim blue1_val As Integer
            Dim blue2_val As Integer
            Dim blue3_val As Integer
            Dim uv_val As Integer
            Dim green_val As Integer
            Dim red_val As Integer
            Dim orange_val As Integer
            Dim dangerous As Byte = 0
            Dim break_time As Integer
            Dim time_start As Integer
            Dim time_stop As Integer
            For i As Byte = 0 To 39 Step 1

                Dim temp_string As String = ListBox3.Items(i)
                DateTimePicker14.Text = Mid(temp_string, 6, 5)
                time_start = 60 * DateTimePicker14.Value.Hour + DateTimePicker14.Value.Minute
                ' A start of 00:00 gives minute 0 and trips the latch even when the row's stop
                ' time is valid.
                If time_start = 0 Then dangerous = 40
                DateTimePicker15.Text = Mid(temp_string, 14, 5)
                time_stop = 60 * DateTimePicker15.Value.Hour + DateTimePicker15.Value.Minute
                If time_stop = 1439 Then dangerous = 40
                ' The time_stop > 0 test skips rows whose stop time is 00:00, which would
                ' otherwise place a point at X = 0.
                If (i > 0) And (dangerous < 40) And (time_stop > 0) Then

                    If CheckBox19.Checked = True Then
                        NumericUpDown14.Value = Val(Mid(temp_string, 22, 3))
                        white_val = NumericUpDown14.Text
                        Chart5.Series("white").Points.AddXY(time_stop, white_val)
                    End If
                    If CheckBox20.Checked = True Then
                        NumericUpDown15.Value = Val(Mid(temp_string, 28, 3))
                        blue1_val = NumericUpDown15.Value
                        Chart5.Series("blue1").Points.AddXY(time_stop, blue1_val)
                    End If
                    If CheckBox21.Checked = True Then
                        ' Blue2 sits at characters 34 to 36. The later channels follow at 40, 46,
                        ' 52 and 58, six characters apart.
                        NumericUpDown16.Value = Val(Mid(temp_string, 34, 3))
                        blue2_val = NumericUpDown16.Value
                        Chart5.Series("blue2").Points.AddXY(time_stop, blue2_val)
                    End If
                    If CheckBox22.Checked = True Then
                        NumericUpDown17.Value = Val(Mid(temp_string, 40, 3))
                        blue3_val = NumericUpDown17.Value
                        Chart5.Series("blue3").Points.AddXY(time_stop, blue3_val)
                    End If
                    If CheckBox23.Checked = True Then
                        NumericUpDown18.Value = Val(Mid(temp_string, 46, 3))
                        uv_val = NumericUpDown18.Value
                        Chart5.Series("uv").Points.AddXY(time_stop, uv_val)
                    End If
                    If CheckBox24.Checked = True Then
                        NumericUpDown19.Value = Val(Mid(temp_string, 52, 3))
                        orange_val = NumericUpDown19.Value
                        Chart5.Series("orange").Points.AddXY(time_stop, orange_val)
                    End If

                    If CheckBox26.Checked = True Then
                        NumericUpDown20.Value = Val(Mid(temp_string, 58, 3))
                        green_val = NumericUpDown20.Value
                        Chart5.Series("green").Points.AddXY(time_stop, green_val)
                    End If
                    If CheckBox25.Checked = True Then
                        ' Red is taken from the row's end rather than from a fixed offset, so a
                        ' longer row still yields its final four characters.
                        NumericUpDown21.Value = Val(Microsoft.VisualBasic.Right(temp_string, 4))
                        red_val = NumericUpDown21.Value
                        Chart5.Series("red").Points.AddXY(time_stop, red_val)
                    End If

                    break_time = time_stop
                End If
            Next
        End If
    End Sub

End Class

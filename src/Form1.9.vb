' Handles Form1 events that exchange numbered-register messages with a connected device and keep
' the screen in step with it. Each "#1" request names a register and is followed at once by a read
' of rx as the reply; a "#2" request names a register and a value to store. Button10 reads the
' start registers, sends day counts for the checked channels and fills the usage bars. Button19
' and Button21 insert and delete rows in the ListBox1 schedule table, renumbering the rows around
' them. The refill handlers store a new amount, then reread it and show a fill picture. Option
' Compare Text makes the string comparisons here case-insensitive.
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the start registers 1100–1114, sends a day-of-year value for each checked channel and
    ''' fills the usage bars.
    ''' </summary>
    Private Sub Button10_Click_2(sender As Object, e As EventArgs) Handles Button10.Click
        ' Each channel counts its day value from the same base, 1 January 2013, held in its own
        ' variable.
        Dim CD1st, DD1st, ED1st, FD1st, GD1st, HD1st, ID1st, JD1st As Date
        CD1st = New Date(2013, 1, 1)
        DD1st = New Date(2013, 1, 1)
        ED1st = New Date(2013, 1, 1)
        FD1st = New Date(2013, 1, 1)
        GD1st = New Date(2013, 1, 1)
        HD1st = New Date(2013, 1, 1)
        ID1st = New Date(2013, 1, 1)
        JD1st = New Date(2013, 1, 1)
        'liczenie od 1 stycznia
        Dim DS_dni, DD_dni, ZO_dni, GP_dni, CB_dni, EL_dni, MU_dni, FT_dni As Long
        Dim DS, DD, ZO, GP, CB, EL, MU, FT As Date
        Dim sE
        Dim DS_rok, DD_rok, ZO_rok, GP_rok, CB_rok, EL_rok, MU_rok, FT_rok As Integer
        Dim CDdzien, DDdzien, EDdzien, FDdzien, GDdzien, HDdzien, IDdzien, JDdzien As TimeSpan
        Dim DS_start, DD_start, ZO_start, GP_start, CB_start, EL_start, MU_start, sC As Integer
        Dim DS_h, DD_h, ZO_h, GP_h, CB_h, EL_h, MU_h, FT_h As Integer

        DS = DateTimePicker19.Value 'pobranie daty rozpoczęcia DiunaS
        ' DateDiff with "d" counts calendar-day boundaries from the chosen start date to now, so a
        ' start of 1 March gives 10 on 11 March; the week arguments only matter for week
        ' intervals.
        DS_dni = DateDiff("d", (DS), Now, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
        CDdzien = Today.Subtract(DS)

        DD = DateTimePicker18.Value 'pobranie daty rozpoczęcia DiunaD
        DD_dni = DateDiff("d", (DD), Now, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
        DDdzien = Today.Subtract(DD)

        ZO = DateTimePicker17.Value 'pobranie daty rozpoczęcia Ziolowy
        ZO_dni = DateDiff("d", (ZO), Now, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
        EDdzien = Today.Subtract(ZO)

        GP = DateTimePicker16.Value 'pobranie daty rozpoczęcia gupiVernis
        GP_dni = DateDiff("d", (GP), Now, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
        FDdzien = Today.Subtract(GP)

        CB = DateTimePicker21.Value 'pobranie daty rozpoczęcia CavaBosal
        CB_dni = DateDiff("d", (CB), Now, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
        GDdzien = Today.Subtract(CB)

        EL = DateTimePicker22.Value 'pobranie daty rozpoczęcia Elixir
        EL_dni = DateDiff("d", (EL), Now, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
        HDdzien = Today.Subtract(EL)

        MU = DateTimePicker23.Value 'pobranie daty rozpoczęcia Morphine
        MU_dni = DateDiff("d", (MU), Now, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
        IDdzien = Today.Subtract(MU)

        FT = DateTimePicker20.Value 'pobranie daty odniesienia nadzoru czasu filtrowania
        FT_dni = DateDiff("d", (FT), Now, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
        JDdzien = Today.Subtract(FT)

        ' The reply to each "#1" read is taken from rx straight after the write. Val keeps the
        ' leading number, or gives 0 if there is none, and storing it in an Integer rounds it.
        write("#1" & Chr(13) & 1100 & Chr(13))
        DS_start = Val(rx)
        write("#1" & Chr(13) & 1102 & Chr(13))
        DD_start = Val(rx)
        write("#1" & Chr(13) & 1104 & Chr(13))
        ZO_start = Val(rx)
        write("#1" & Chr(13) & 1106 & Chr(13))
        GP_start = Val(rx)
        write("#1" & Chr(13) & 1108 & Chr(13))
        CB_start = Val(rx)
        write("#1" & Chr(13) & 1110 & Chr(13))
        EL_start = Val(rx)
        write("#1" & Chr(13) & 1112 & Chr(13))
        MU_start = Val(rx)
        write("#1" & Chr(13) & 1114 & Chr(13))
        ' The eight reads cover the even registers 1100 to 1114 in order, and each reply lands in
        ' the variable for its channel.
        sC = Val(rx)


        ' Subtracting the day before the base and taking whole Days turns a date into a count from
        ' 1 January 2013. For 1 February 2013 the span from 31 December 2012 is 32 days, and the
        ' time of day is dropped. The base is fixed, so a date of 1 January 2014 gives 366.
        DS_rok = DS.Subtract(CD1st.AddDays(-1)).Days
        ' DS2200:Current day in year
        If (CheckBox30.Checked = True) Then
            ' A "#2" request carries the register and then the value. It is sent only while
            ' CheckBox30 is checked.
            write("#2" & Chr(13) & 2200 & Chr(13) & DS_rok & Chr(13))
        End If

        ' The same day count is taken for each of the other channels, and each one goes to its own
        ' even register between 2202 and 2214.
        DD_rok = DD.Subtract(DD1st.AddDays(-1)).Days
        'DD2202:Current day in year
        If (CheckBox29.Checked = True) Then
            write("#2" & Chr(13) & 2202 & Chr(13) & DD_rok & Chr(13))
        End If


        ZO_rok = ZO.Subtract(ED1st.AddDays(-1)).Days
        ' ZO2204:Current day in year
        If (CheckBox28.Checked = True) Then
            write("#2" & Chr(13) & 2204 & Chr(13) & ZO_rok & Chr(13))
        End If


        GP_rok = GP.Subtract(FD1st.AddDays(-1)).Days
        'GP2206:Current day in year
        If (CheckBox27.Checked = True) Then
            write("#2" & Chr(13) & 2206 & Chr(13) & GP_rok & Chr(13))
        End If


        ' The FT channel is sent to 2208, ahead of CB, EL and MU, and is gated by CheckBox33. Its
        ' picker is enabled only while that box is checked.
        FT_rok = FT.Subtract(JD1st.AddDays(-1)).Days
        'FT2208:Current day in year
        If (CheckBox33.Checked = True) Then
            write("#2" & Chr(13) & 2208 & Chr(13) & FT_rok & Chr(13))
        End If


        CB_rok = CB.Subtract(GD1st.AddDays(-1)).Days
        'CB2210:Current day in year
        If (CheckBox34.Checked = True) Then
            write("#2" & Chr(13) & 2210 & Chr(13) & CB_rok & Chr(13))
        End If


        EL_rok = EL.Subtract(HD1st.AddDays(-1)).Days
        'EL2212:Current day in year
        If (CheckBox35.Checked = True) Then
            write("#2" & Chr(13) & 2212 & Chr(13) & EL_rok & Chr(13))
        End If


        MU_rok = MU.Subtract(ID1st.AddDays(-1)).Days
        'MU2214:Current day in year
        If (CheckBox36.Checked = True) Then
            write("#2" & Chr(13) & 2214 & Chr(13) & MU_rok & Chr(13))
        End If

        ' The running time per day is taken as the difference of the first two start registers
        ' divided by 60. With 480 and 1320 that is 840 / 60 = 14 hours, so a channel started 100
        ' days ago shows 1400 hours.
        sE = DD_start - DS_start
        sE = sE / 60 'obliczenie liczby godzin pracy pompy
        ' sE may be fractional, and each product is rounded when it is stored in an Integer.
        DS_h = sE * DS_dni
        DD_h = sE * DD_dni
        ZO_h = sE * ZO_dni
        GP_h = sE * GP_dni
        FT_h = sE * FT_dni
        CB_h = sE * CB_dni
        EL_h = sE * EL_dni
        MU_h = sE * MU_dni

        ' Every bar runs from 0 to 2700 hours. A larger value pins the bar at 2700, and a negative
        ' value, such as one from a start date in the future, is raised to 0 by Math.Max.
        ProgressBar5.Maximum = 2700
        ProgressBar5.Minimum = 0
        If DS_h > ProgressBar5.Maximum Then
            ProgressBar5.Value = 2700
        Else
            ProgressBar5.Value = Math.Max(DS_h, ProgressBar5.Minimum)
        End If


        ProgressBar2.Maximum = 2700
        ProgressBar2.Minimum = 0
        If DD_h > ProgressBar2.Maximum Then
            ProgressBar2.Value = 2700
        Else
            ProgressBar2.Value = Math.Max(DD_h, ProgressBar2.Minimum)
        End If
        ProgressBar3.Maximum = 2700
        ProgressBar3.Minimum = 0
        If ZO_h > ProgressBar3.Maximum Then
            ProgressBar3.Value = 2700
        Else
            ProgressBar3.Value = Math.Max(ZO_h, ProgressBar3.Minimum)
        End If
        ProgressBar4.Maximum = 2700
        ProgressBar4.Minimum = 0
        If GP_h > ProgressBar4.Maximum Then
            ProgressBar4.Value = 2700
        Else
            ProgressBar4.Value = Math.Max(GP_h, ProgressBar4.Minimum)
        End If


        ProgressBar6.Maximum = 2700
        ProgressBar6.Minimum = 0
        If FT_h > ProgressBar6.Maximum Then
            ProgressBar6.Value = 2700
        Else
            ProgressBar6.Value = Math.Max(FT_h, ProgressBar6.Minimum)
        End If

        ProgressBar7.Maximum = 2700
        ProgressBar7.Minimum = 0
        If CB_h > ProgressBar7.Maximum Then
            ProgressBar7.Value = 2700
        Else
            ProgressBar7.Value = Math.Max(CB_h, ProgressBar7.Minimum)
        End If

        ProgressBar8.Maximum = 2700
        ProgressBar8.Minimum = 0
        If EL_h > ProgressBar8.Maximum Then
            ProgressBar8.Value = 2700
        Else
            ProgressBar8.Value = Math.Max(EL_h, ProgressBar8.Minimum)
        End If

        ProgressBar9.Maximum = 2700
        ProgressBar9.Minimum = 0
        If MU_h > ProgressBar9.Maximum Then
            ProgressBar9.Value = 2700
        Else
            ProgressBar9.Value = Math.Max(MU_h, ProgressBar9.Minimum)
        End If

        ' Refresh repaints each bar at once, while the handler is still running.
        ProgressBar5.Refresh()
        ProgressBar2.Refresh()
        ProgressBar3.Refresh()
        ProgressBar4.Refresh()
        ProgressBar6.Refresh()
        ProgressBar7.Refresh()
        ProgressBar8.Refresh()


    End Sub


    Private Sub ComboBox7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox7.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Inserts a schedule row at the selected position. The rows below it move down one place, and
    ''' the row that was at index 39 is overwritten and lost. The list must hold at least 40 rows.
    ''' </summary>
    Private Sub Button19_Click_2(sender As Object, e As EventArgs) Handles Button19.Click
        Dim index As Integer
        Dim item1 As String
        Dim position As Integer
        Dim tmpArray As String
        Dim val As String
        Dim start As Integer
        ' lc is 1 while the rows are rewritten and goes back to 0 before the final read_item call.
        lc = 1
        ' With nothing selected, only the prompt is shown and the list is not changed.
        If ListBox1.SelectedItem = Nothing Then
            MsgBox("Select item!")
        Else
            start = ListBox1.SelectedIndex + 1
            val = ListBox1.SelectedItem.ToString
            RTB1.Text = RTB1.Text + " pozycja:" & start
            read_item()

            ' The loop runs backwards from index 38, so each row is copied one place down before
            ' the row above it overwrites it. With the selection at index 4, row 4 is copied to
            ' index 5 and numbered "06".
            For position = 38 To start - 1 Step -1
                tmpArray = ListBox1.Items(position)

                ' Characters 3 to 73 are everything after the two-digit row number, which is
                ' replaced by the row's new 1-based number.
                val = Mid(tmpArray, 3, 71)
                item1 = Format(position + 2, "00") & val & ""

                ListBox1.Items(position + 1) = item1

            Next

            index = ListBox1.SelectedIndex
            ' The new row is the selected 1-based number, the two times and eight three-digit
            ' values, all separated by three spaces. For example, a value of 5 becomes "005".
            item1 = Format(index + 1, "00") & "   " & DateTimePicker6.Text & "   " & DateTimePicker7.Text & "   "
            item1 = item1 + Format(NumericUpDown4.Value, "000") & "   " & Format(NumericUpDown6.Value, "000") & "   " & Format(NumericUpDown9.Value, "000") & "   "
            item1 = item1 + Format(NumericUpDown8.Value, "000") & "   " & Format(NumericUpDown10.Value, "000") & "   " & Format(NumericUpDown11.Value, "000") & "   "
            item1 = item1 + Format(NumericUpDown12.Value, "000") & "   " & Format(NumericUpDown13.Value, "000")


            ' The new row replaces the selected index, whose old contents were already copied one
            ' place down.
            ListBox1.Items(index) = item1
        End If
        lc = 0

        read_item()

    End Sub

    ''' <summary>
    ''' Deletes the selected schedule row. Every row below it moves up one place, and the freed last
    ''' row, number 40, is filled from the current editor values.
    ''' </summary>
    Private Sub Button21_Click_2(sender As Object, e As EventArgs) Handles Button21.Click
        Dim index As Integer
        Dim item1 As String
        Dim position As Integer
        Dim tmpArray As String
        Dim val As String
        Dim f As Byte
        Dim bla As String
        lc = 1
        f = 1
        If ListBox1.SelectedItem = Nothing Then
            MsgBox("Select item!")
        Else
            position = ListBox1.SelectedIndex + 1
            val = ListBox1.SelectedItem.ToString
            RTB1.Text = RTB1.Text + " pozycja:" & position
            read_item()
            ' Each pass copies the row below into the current index and renumbers it. With the
            ' selection at index 4, rows 5 to 39 move to 4 to 38 and are numbered 05 to 39. bla
            ' keeps the first row written, and f stops further updates to it.
            For index = position - 1 To 38
                tmpArray = ListBox1.Items(index + 1)
                val = Mid(tmpArray, 3, 71)
                item1 = Format(index + 1, "00") & val

                ListBox1.Items(index) = item1

                If f = 1 Then

                    bla = item1
                    f = 0
                End If

            Next

            ' After the For loop ends, index is 39, so this builds row "40" from the editor
            ' controls and puts it in the last slot.
            item1 = Format(index + 1, "00") & "   " & DateTimePicker6.Text & "   " & DateTimePicker7.Text & "   "
            item1 = item1 + Format(NumericUpDown4.Value, "000") & "   " & Format(NumericUpDown6.Value, "000") & "   " & Format(NumericUpDown9.Value, "000") & "   "
            item1 = item1 + Format(NumericUpDown8.Value, "000") & "   " & Format(NumericUpDown10.Value, "000") & "   " & Format(NumericUpDown11.Value, "000") & "   "
            item1 = item1 + Format(NumericUpDown12.Value, "000") & "   " & Format(NumericUpDown13.Value, "000")

            ListBox1.Items(index) = item1
        End If
        lc = 0
        read_item()


    End Sub

    ''' <summary>
    ''' Every change of selection calls read_item.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        read_item()
    End Sub

    Private Sub ListBox1_Click(sender As Object, e As EventArgs) Handles ListBox1.Click

    End Sub

    Private Sub Button22_Click_2(sender As Object, e As EventArgs) Handles Button22.Click
        ' A "#87" request is sent with a fixed text. Its reply in rx is appended to RTB1, followed
        ' by the restored message whatever rx holds.
        write("#87" & Chr(13) & "PS Diuna T5 lamp" & Chr(13))
        RTB1.Text = RTB1.Text & "" & rx & Chr(13)
        RTB1.Text = RTB1.Text & "Factory settings restored" & Chr(13)

        RTB1.Refresh()
    End Sub


    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ProgressBar9_Click(sender As Object, e As EventArgs) Handles ProgressBar9.Click

    End Sub

    Private Sub ProgressBar8_Click(sender As Object, e As EventArgs) Handles ProgressBar8.Click

    End Sub

    Private Sub ProgressBar7_Click(sender As Object, e As EventArgs) Handles ProgressBar7.Click

    End Sub

    Private Sub ProgressBar6_Click(sender As Object, e As EventArgs) Handles ProgressBar6.Click

    End Sub

    Private Sub ProgressBar4_Click(sender As Object, e As EventArgs) Handles ProgressBar4.Click

    End Sub

    Private Sub ProgressBar3_Click(sender As Object, e As EventArgs) Handles ProgressBar3.Click

    End Sub

    Private Sub ProgressBar2_Click(sender As Object, e As EventArgs) Handles ProgressBar2.Click

    End Sub

    Private Sub ProgressBar5_Click(sender As Object, e As EventArgs) Handles ProgressBar5.Click

    End Sub

    Private Sub GroupBox4_Enter_1(sender As Object, e As EventArgs) Handles GroupBox4.Enter

    End Sub

    Private Sub DateTimePicker24_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker24.ValueChanged
        kanal5()

    End Sub

    Private Sub DateTimePicker25_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker25.ValueChanged
        ' Keeps the DateTimePicker25 date from being earlier than DateTimePicker24. The check runs
        ' only when 25 changes, because the handler for 24 calls kanal5 instead.
        If DateTimePicker25.Value < DateTimePicker24.Value Then DateTimePicker25.Value = DateTimePicker24.Value
    End Sub

    Private Sub DateTimePicker26_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker26.ValueChanged
        ' Setting DateTimePicker27 here raises its own ValueChanged event. That handler makes the
        ' same check, which now passes, so the two pickers settle with 27 no earlier than 26.
        If DateTimePicker27.Value < DateTimePicker26.Value Then DateTimePicker27.Value = DateTimePicker26.Value
    End Sub

    Private Sub DateTimePicker27_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker27.ValueChanged
        If DateTimePicker27.Value < DateTimePicker26.Value Then DateTimePicker27.Value = DateTimePicker26.Value
    End Sub

    Private Sub Button27_Click_3(sender As Object, e As EventArgs) Handles Button27.Click
        ' Each refill button passes its text box, its own pair of left and capacity registers, 10
        ' apart, and the Click handler that redraws its gauge.
        refill(TextBox3.Text, 524, 534, AddressOf PictureBox7_Click)
    End Sub

    Private Sub Button31_Click_1(sender As Object, e As EventArgs) Handles Button31.Click
        refill(TextBox4.Text, 526, 536, AddressOf PictureBox19_Click)
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        refill(TextBox8.Text, 528, 538, AddressOf PictureBox20_Click)
    End Sub

    ''' <summary>
    ''' The refill of channels 3 to 5, as Button4 and Button17 send it: the amount in tenths goes to
    ''' the liquid-left and capacity registers, then 652 is set to 0, and the channel's gauge is
    ''' refreshed. A bad amount sends nothing; an error in the refresh shows the same message.
    ''' </summary>
    Private Sub refill(ByVal amount As String, ByVal left As Integer, ByVal capacity As Integer, ByVal gauge As EventHandler)
        On Error GoTo EE
        ' CDbl reads the amount with the current culture's decimal separator. Storing it in an
        ' Integer rounds it, so "12.34" becomes 123. Text that is not numeric, or too large,
        ' raises an error that On Error sends to EE before anything is written.
        Dim tmp1 As Integer = CDbl(amount) * 10
        write("#2" & Chr(13) & left & Chr(13) & tmp1 & Chr(13))
        write("#2" & Chr(13) & capacity & Chr(13) & tmp1 & Chr(13))
        write("#2" & Chr(13) & 652 & Chr(13) & 0 & Chr(13))
        pause(500)
        ' The gauge handler is called directly through its delegate, with the form as sender.
        gauge(Me, EventArgs.Empty)
        Exit Sub
EE:
        MsgBox("Make sure you have entered the correct data!", MsgBoxStyle.Information, "Not proper data")
    End Sub

    Private Sub VProgressBar1a_ValueChanged(sender As Object, e As EventArgs) Handles VProgressBar1a.ValueChanged

    End Sub

    Private Sub GroupBox26_Enter(sender As Object, e As EventArgs) Handles GroupBox26.Enter

    End Sub

    Private Sub CheckBox33_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox33.CheckedChanged

        ' The date picker can be changed only while its checkbox is checked. The same checkbox
        ' also decides whether Button10 sends that channel's day value.
        If CheckBox33.Checked = True Then
            DateTimePicker20.Enabled = True


        Else
            DateTimePicker20.Enabled = False
        End If
    End Sub

    Private Sub CheckBox34_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox34.CheckedChanged
        If CheckBox34.Checked = True Then
            DateTimePicker21.Enabled = True

        Else
            DateTimePicker21.Enabled = False
        End If
    End Sub

    Private Sub CheckBox35_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox35.CheckedChanged
        If CheckBox35.Checked = True Then
            DateTimePicker22.Enabled = True

        Else
            DateTimePicker22.Enabled = False
        End If
    End Sub

    Private Sub CheckBox36_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox36.CheckedChanged
        If CheckBox36.Checked = True Then
            DateTimePicker23.Enabled = True

        Else
            DateTimePicker23.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Refills the channel behind registers 522 and 532 as refill does, then reads the stored
    ''' values back to fill the labels and the fill picture.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        On Error GoTo EE
        Dim tmp1 As Integer
        Dim value_2 As String
        Dim value_1, value_3 As String

        ' The amount in tenths goes to both 522 and 532, and 652 is set to 0. Any conversion or
        ' send error jumps to EE.
        tmp1 = CDbl(TextBox2.Text) * 10

        write("#2" & Chr(13) & 522 & Chr(13) & tmp1 & Chr(13))
        write("#2" & Chr(13) & 532 & Chr(13) & tmp1 & Chr(13))
        write("#2" & Chr(13) & 652 & Chr(13) & 0 & Chr(13))
        pause(500)
        ' The values are read back after the 500 pause rather than taken from the text box, so the
        ' labels show what the device stored.
        write("#1" & Chr(13) & 532 & Chr(13))
        value_2 = Val(rx)
        ' value_2 and value_1 are Strings holding the Double result, so 123 shows as 12.3.
        value_2 = value_2 / 10
        Label192.Text = value_2
        Label192.Update()

        write("#1" & Chr(13) & 522 & Chr(13))
        value_1 = Val(rx)
        value_1 = value_1 / 10
        Label55.Text = value_1
        Label55.Update()
        write("#1" & Chr(13) & 152 & Chr(13))
        value_3 = Val(rx)
        ' Register 152 is scaled by 100, so a reply of 250 shows as 2.5.
        value_3 = value_3 / 100
        Label145.Text = value_3
        Label145.Update()
        Dim f1 As Integer
        Dim rx1 As String
        ' The ratios are taken from the label texts, that is from the scaled values as displayed.
        ' f1 is rounded to a whole number, and stays 0 when the dose is 0.
        If Label145.Text <> 0 Then f1 = Label55.Text / Label145.Text
        Label135.Text = f1
        ' The ratio of liquid left to capacity picks one of seven pictures. For example, 30 left
        ' of 100 gives 0.3, which falls in the range above 0.15 up to 0.3 and so shows but2s. A
        ' ratio below 0 or above 1 leaves the picture unchanged.
        rx1 = Label55.Text / Label192.Text
        If rx1 >= 0 And rx1 <= 0.03 Then
            PictureBox2.BackgroundImage = My.Resources.but0s

        End If

        If rx1 > 0.03 And rx1 <= 0.15 Then
            PictureBox2.BackgroundImage = My.Resources.but1s

        End If
        If rx1 > 0.15 And rx1 <= 0.3 Then
            PictureBox2.BackgroundImage = My.Resources.but2s

        End If
        If rx1 > 0.3 And rx1 <= 0.45 Then
            PictureBox2.BackgroundImage = My.Resources.but3s

        End If
        If rx1 > 0.45 And rx1 <= 0.6 Then
            PictureBox2.BackgroundImage = My.Resources.but4s

        End If
        If rx1 > 0.6 And rx1 <= 0.8 Then
            PictureBox2.BackgroundImage = My.Resources.but5s

        End If
        If rx1 > 0.8 And rx1 <= 1 Then
            PictureBox2.BackgroundImage = My.Resources.but6s

        End If
        Exit Sub
EE:

        MsgBox("Make sure you have entered the correct data!", MsgBoxStyle.Information, "Not proper data")
        Exit Sub


    End Sub

    ''' <summary>
    ''' Does the same as Button17 for the channel on registers 520 and 530, with the dose read from
    ''' register 150 into Label144.
    ''' </summary>
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        On Error GoTo EE
        Dim tmp1, f1 As Integer
        Dim rx1 As String
        Dim value_2 As String
        Dim value_1, value_3 As String


        ' TextBox1 is converted to tenths and rounded. Text that cannot be converted jumps to EE
        ' before anything is sent.
        tmp1 = CDbl(TextBox1.Text) * 10

        write("#2" & Chr(13) & 520 & Chr(13) & tmp1 & Chr(13))
        write("#2" & Chr(13) & 530 & Chr(13) & tmp1 & Chr(13))
        write("#2" & Chr(13) & 652 & Chr(13) & 0 & Chr(13))
        pause(500)

        write("#1" & Chr(13) & 530 & Chr(13))
        value_2 = Val(rx)
        value_2 = value_2 / 10
        Label186.Text = value_2
        Label186.Update()

        write("#1" & Chr(13) & 520 & Chr(13))
        value_1 = Val(rx)
        value_1 = value_1 / 10
        Label54.Text = value_1
        Label54.Update()
        write("#1" & Chr(13) & 150 & Chr(13))
        value_3 = Val(rx)
        ' Register 150 is scaled by 10 here, while Button17 scales 152 by 100, so a reply of 250
        ' shows as 25.
        value_3 = value_3 / 10
        Label144.Text = value_3
        Label144.Update()

        ' Here the fill ratio is computed before the dose ratio. Both read the label texts after
        ' they have been updated, and f1 stays 0 when the dose label is 0.
        rx1 = Label54.Text / Label186.Text
        If Label144.Text <> 0 Then f1 = Label54.Text / Label144.Text
        Label134.Text = f1
        ' The ranges are the same as in Button17: each upper bound is inclusive, and exactly 0
        ' shows but0s.
        If rx1 >= 0 And rx1 <= 0.03 Then
            PictureBox1.BackgroundImage = My.Resources.but0s

        End If

        If rx1 > 0.03 And rx1 <= 0.15 Then
            PictureBox1.BackgroundImage = My.Resources.but1s

        End If
        If rx1 > 0.15 And rx1 <= 0.3 Then
            PictureBox1.BackgroundImage = My.Resources.but2s

        End If
        If rx1 > 0.3 And rx1 <= 0.45 Then
            PictureBox1.BackgroundImage = My.Resources.but3s

        End If
        If rx1 > 0.45 And rx1 <= 0.6 Then
            PictureBox1.BackgroundImage = My.Resources.but4s

        End If
        If rx1 > 0.6 And rx1 <= 0.8 Then
            PictureBox1.BackgroundImage = My.Resources.but5s

        End If
        If rx1 > 0.8 And rx1 <= 1 Then
            PictureBox1.BackgroundImage = My.Resources.but6s

        End If

        Exit Sub
EE:

        MsgBox("Make sure you have entered the correct data!", MsgBoxStyle.Information, "Not proper data")
        Exit Sub


    End Sub


    Private Sub GroupBox6_Enter(sender As Object, e As EventArgs) Handles GroupBox6.Enter

    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged

    End Sub

    Private Sub DateTimePicker6_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker6.ValueChanged

    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged

    End Sub

    Private Sub NumericUpDown5_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown5.ValueChanged

    End Sub

    Private Sub VTrackBar5_ValueChanged(sender As Object, e As EventArgs) Handles VTrackBar5.ValueChanged

    End Sub

    Private Sub VTrackBar6_ValueChanged(sender As Object, e As EventArgs) Handles VTrackBar6.ValueChanged

    End Sub

    Private Sub VTrackBar10_ValueChanged(sender As Object, e As EventArgs) Handles VTrackBar10.ValueChanged

    End Sub

    Private Sub VTrackBar11_ValueChanged(sender As Object, e As EventArgs) Handles VTrackBar11.ValueChanged

    End Sub

    Private Sub VTrackBar12_ValueChanged(sender As Object, e As EventArgs) Handles VTrackBar12.ValueChanged

    End Sub

    Private Sub VTrackBar13_ValueChanged(sender As Object, e As EventArgs) Handles VTrackBar13.ValueChanged

    End Sub

    Private Sub VTrackBar14_ValueChanged(sender As Object, e As EventArgs) Handles VTrackBar14.ValueChanged

    End Sub

    Private Sub VTrackBar16_ValueChanged(sender As Object, e As EventArgs) Handles VTrackBar16.ValueChanged

    End Sub

    Private Sub VTrackBar17_ValueChanged(sender As Object, e As EventArgs) Handles VTrackBar17.ValueChanged

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click

    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click

    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click

    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click

    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click

    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click

    End Sub

    Private Sub Button163_Click(sender As Object, e As EventArgs) Handles Button163.Click

    End Sub

    Private Sub Button171_Click(sender As Object, e As EventArgs) Handles Button171.Click

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub

    Private Sub Label47_Click(sender As Object, e As EventArgs) Handles Label47.Click

    End Sub
End Class

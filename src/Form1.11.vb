' Turns a total volume into a timed dose schedule for one channel, and on clicks of three picture
' boxes fetches three readings each, then shows them with a derived quotient and a band image.
' kanal2 rebuilds the schedule whenever ComboBox9's selection or DateTimePicker9's time changes:
' it splits NumericUpDown3's value evenly over the chosen number of doses and writes the per-dose
' amount to Label173 and the list of times to Label76. Selection changes in ComboBox10, ComboBox11
' and ComboBox12 are passed straight on to kanal3, kanal4 and kanal5. Each click handler sends
' three requests through write and reads each reply from rx right after it, so every read must
' stay directly behind its own request. From the replies it derives a rounded quotient of the
' second and third readings and picks one of seven background images from the ratio of the second
' reading to the first.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These labels receive the click results: Label186, Label54 and Label144 take PictureBox1's
    ''' three readings, Label192, Label55 and Label145 PictureBox2's, Label193, Label91 and Label146
    ''' PictureBox7's, and Label134, Label135 and Label136 their rounded quotients.
    ''' </summary>
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Its SelectedIndex, from 0 to 7, chooses how many doses kanal2 splits the volume into; any
    ''' other index leaves the schedule labels unchanged.
    ''' </summary>
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Holds the per-dose amount; kanal2 writes it first and then reads it back into every schedule
    ''' line, so it must be set before the lines are built.
    ''' </summary>
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label

#Region "usr komunikacije v drugi kanal"

#Region "drugi kanal"

#Region "secondaryupdown"
    ''' <summary>
    ''' Every case follows the same steps. The value is scaled by 100 into an Integer, divided by
    ''' the dose count, and scaled back down, so the dose keeps two decimals. For example, 10.00
    ''' becomes 1000, case 3 divides by 6 to get 166.67, which is stored as 167 and shown as 1.67.
    ''' Each assignment to the Integer rounds to nearest with ties to even. Dose times are
    ''' DateTimePicker9's value plus a fixed hour offset, shown as short time strings. When no case
    ''' matches, such as -1 with nothing selected, Label173 and Label76 keep their old text.
    ''' </summary>
    Private Sub kanal2()

        Dim lts As String
        Dim dbl As Integer
        Dim step1, step2, step3, step4, step5, step6, step7, step8, step9, step10, step11, step12, step13, step14, step15, step16, step17, step18, step19, step20, step21, step22, step23 As String


        Select Case ComboBox9.SelectedIndex
            Case 0
                dbl = (NumericUpDown3.Value * 100)
                ' Dividing by 1 leaves dbl as it is, so case 0 is a single dose of the whole
                ' volume at the start time, with no further lines.
                dbl = dbl / 1
                ' Turning the Double into a String uses the current culture, so the decimal
                ' separator shown in Label173 follows the system settings.
                lts = (dbl / 100)
                Label173.Text = lts
                Label76.Text = DateTimePicker9.Value.ToShortTimeString & " / " & Label173.Text & "ml"
            Case 1
                dbl = (NumericUpDown3.Value * 100)
                dbl = dbl / 2
                lts = (dbl / 100)
                Label173.Text = lts
                ' DateTimePicker5 only holds each computed time. Its Value is overwritten at every
                ' step and read back at once, so after kanal2 it keeps the last dose's time.
                ' Offsets always count from DateTimePicker9, never from the previous step.
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(12)
                step1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"

                ' The first line is the start time itself. Further lines are joined with vbCr, so
                ' Label76 shows one dose per line.
                Label76.Text = DateTimePicker9.Value.ToShortTimeString & " / " & Label173.Text & "ml" & vbCr & _
                               step1

            Case 2
                dbl = (NumericUpDown3.Value * 100)
                dbl = dbl / 4
                lts = (dbl / 100)
                Label173.Text = lts
                ' Four doses six hours apart. A start of 08:00 lists 08:00, 14:00, 20:00 and
                ' 02:00. The last one falls on the next day, but only the time is shown.
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(6)
                step1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(12)
                step2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(18)
                step3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"

                Label76.Text = DateTimePicker9.Value.ToShortTimeString & " / " & Label173.Text & "ml" & vbCr & _
                                step1 & vbCr & _
                                step2 & vbCr & _
                                step3
            Case 3
                dbl = (NumericUpDown3.Value * 100)
                dbl = dbl / 6
                lts = (dbl / 100)
                Label173.Text = lts
                ' Six doses four hours apart, at offsets 4 to 20 from the start.
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(4)
                step1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(8)
                step2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(12)
                step3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(16)
                step4 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(20)
                step5 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"

                Label76.Text = DateTimePicker9.Value.ToShortTimeString & " / " & Label173.Text & "ml" & vbCr & _
                               step1 & vbCr & _
                               step2 & vbCr & _
                               step3 & vbCr & _
                               step4 & vbCr & _
                               step5
            Case 4
                dbl = (NumericUpDown3.Value * 100)
                dbl = dbl / 12
                lts = (dbl / 100)
                Label173.Text = lts
                ' Twelve doses two hours apart. The eleven extra lines run from +2 to +22 hours.
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(2)
                step1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(4)
                step2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(6)
                step3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(8)
                step4 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(10)
                step5 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(12)
                step6 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(14)
                step7 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(16)
                step8 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(18)
                step9 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(20)
                step10 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(22)
                step11 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"

                Label76.Text = DateTimePicker9.Value.ToShortTimeString & " / " & Label173.Text & "ml" & vbCr & _
                               step1 & vbCr & _
                               step2 & vbCr & _
                               step3 & vbCr & _
                               step4 & vbCr & _
                               step5 & vbCr & _
                               step6 & vbCr & _
                               step7 & vbCr & _
                               step8 & vbCr & _
                               step9 & vbCr & _
                               step10 & vbCr & _
                               step11
            Case 5
                dbl = (NumericUpDown3.Value * 100)
                ' The volume is split into 24 parts, but Label76 lists no times. It shows only the
                ' first dose time, an hourly note and the amount.
                dbl = dbl / 24
                lts = (dbl / 100)
                Label173.Text = lts
                Label76.Text = "First dose:" & vbCr & _
                                DateTimePicker9.Value.ToShortTimeString & vbCr & _
                                "+ every hour" & vbCr & _
                                Label173.Text & "ml"
            Case 6
                dbl = (NumericUpDown3.Value * 100)
                dbl = dbl / 5
                lts = (dbl / 100)
                Label173.Text = lts
                ' Five hourly doses, at the start and +1 to +4 hours. The text ends with a
                ' trailing vbCr, which leaves an empty last line.
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(1)
                step1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(2)
                step2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(3)
                step3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(4)
                step4 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"

                Label76.Text = DateTimePicker9.Value.ToShortTimeString & " / " & Label173.Text & "ml" & vbCr & _
                               step1 & vbCr & _
                               step2 & vbCr & _
                               step3 & vbCr & _
                               step4 & vbCr
            Case 7
                dbl = (NumericUpDown3.Value * 100)
                ' Eleven hourly doses, at the start and +1 to +10 hours. For example, 11.00
                ' becomes 1100, divided by 11 gives 100, shown as 1. Like case 6, the text ends
                ' with a trailing vbCr.
                dbl = dbl / 11
                lts = (dbl / 100)
                Label173.Text = lts
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(1)
                step1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(2)
                step2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(3)
                step3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(4)
                step4 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(5)
                step5 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(6)
                step6 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(7)
                step7 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(8)
                step8 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(9)
                step9 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"
                DateTimePicker5.Value = DateTimePicker9.Value.AddHours(10)
                step10 = DateTimePicker5.Value.ToShortTimeString & " / " & Label173.Text & "ml"

                Label76.Text = DateTimePicker9.Value.ToShortTimeString & " / " & Label173.Text & "ml" & vbCr & _
                               step1 & vbCr & _
                               step2 & vbCr & _
                               step3 & vbCr & _
                               step4 & vbCr & _
                               step5 & vbCr & _
                               step6 & vbCr & _
                               step7 & vbCr & _
                               step8 & vbCr & _
                               step9 & vbCr & _
                               step10 & vbCr

        End Select
    End Sub
    ''' <summary>
    ''' Rebuilds the schedule as soon as the dose count changes.
    ''' </summary>
    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        kanal2()
    End Sub
    ''' <summary>
    ''' Rebuilds the schedule when the start time changes. kanal2 writes only DateTimePicker5, not
    ''' DateTimePicker9, so this handler does not trigger itself.
    ''' </summary>
    Private Sub DateTimePicker9_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker9.ValueChanged
        kanal2()
    End Sub
#End Region
#Region "Thirdpartypumps"
    ''' <summary>
    ''' Hands the selection change on to kanal3 unchanged. The same pattern below routes ComboBox11
    ''' to kanal4 and ComboBox12 to kanal5.
    ''' </summary>
    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
        kanal3()
    End Sub
#End Region
    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        kanal4()
    End Sub
    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        kanal5()
    End Sub


#End Region
#Region "timerbutton4"
    Private Sub Label134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label134.Click

    End Sub

    Private Sub ComboBox20_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox20.SelectedIndexChanged

    End Sub

    Private Sub ComboBox23_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox23.SelectedIndexChanged

    End Sub

    Private Sub ComboBox24_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox24.SelectedIndexChanged

    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged

    End Sub
#End Region

#Region "Viral Control"
    ''' <summary>
    ''' Three exchanges run in a fixed order: request 530 fills Label186, 520 fills Label54 and 150
    ''' fills Label144. Each value is taken from rx right after its write, so reordering these lines
    ''' would pair a label with a different request.
    ''' </summary>
    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' The request is the text "#1", a carriage return, the number as digits and a closing
        ' carriage return.
        write("#1" & vbCr & 530 & vbCr)
        ' Val returns 0 for empty rx and stops at the first non-numeric character. As a String, v5
        ' keeps the tenth: "1234" becomes "123.4".
        Dim v5 As String = Val(rx)
        v5 = v5 / 10
        Label186.Text = (v5)
        ' Update repaints the label straight away, so each reading shows while the handler is
        ' still busy with the next exchange.
        Label186.Update()
        write("#1" & vbCr & 520 & vbCr)
        Dim teza2 As String = Val(rx)
        teza2 = (teza2 / 10)
        Label54.Text = (teza2)
        Label54.Update()
        write("#1" & vbCr & 150 & vbCr)
        Dim temp2 As String = Val(rx)
        ' This third reading is divided by 10. The PictureBox2 and PictureBox7 handlers divide
        ' theirs by 100.
        temp2 = (temp2 / 10)
        Label144.Text = (temp2)
        Label144.Update()

        ' The divisions read the label text back and parse it as Double, so they use the displayed
        ' values. The ratio is the second reading over the first: "12.5" over "50" gives 0.25.
        Dim ff3 As String = Label54.Text / Label186.Text 'hitrost v sek/rt/ 
        ' If Label144 is zero the division is skipped and ff4 stays 0. Other results round to a
        ' whole number, with ties going to even.
        Dim ff4 As Integer = 0
        If Label144.Text <> 0 Then ff4 = Label54.Text / Label144.Text 'stevilo obratov/min
        Label134.Text = ff4

        ' Seven bands map the ratio to an image, with each upper bound inclusive. The example 0.25
        ' lands in the third band, but2s. A ratio below 0 or above 1 matches no branch and leaves
        ' the image as it was.
        If ff3 >= 0 And ff3 <= 0.03 Then
            PictureBox1.BackgroundImage = My.Resources.but0s
        ElseIf ff3 > 0.03 And ff3 <= 0.15 Then
            PictureBox1.BackgroundImage = My.Resources.but1s
        ElseIf ff3 > 0.15 And ff3 <= 0.3 Then
            PictureBox1.BackgroundImage = My.Resources.but2s
        ElseIf ff3 > 0.3 And ff3 <= 0.45 Then
            PictureBox1.BackgroundImage = My.Resources.but3s
        ElseIf ff3 > 0.45 And ff3 <= 0.6 Then
            PictureBox1.BackgroundImage = My.Resources.but4s
        ElseIf ff3 > 0.6 And ff3 <= 0.8 Then
            PictureBox1.BackgroundImage = My.Resources.but5s
        ElseIf ff3 > 0.8 And ff3 <= 1 Then
            PictureBox1.BackgroundImage = My.Resources.but6s
        End If
    End Sub
#End Region

#Region "Cyto Control"
    ''' <summary>
    ''' Works like the PictureBox1 handler, with requests 532, 522 and 152 feeding Label192, Label55
    ''' and Label145. The quotient goes to Label135 and the image to PictureBox2.
    ''' </summary>
    Private Sub PictureBox2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        write("#1" & vbCr & 532 & vbCr)
        Dim v5 As String = Val(rx)
        v5 = v5 / 10
        Label192.Text = (v5)
        Label192.Update()
        write("#1" & vbCr & 522 & vbCr)
        Dim teza2 As String = Val(rx)
        teza2 = (teza2 / 10)
        Label55.Text = (teza2)
        Label55.Update()
        write("#1" & vbCr & 152 & vbCr)
        Dim temp2 As String = Val(rx)
        ' Scaling by 100 gives two decimals here: an rx of "1234" becomes 12.34.
        temp2 = (temp2 / 100)
        Label145.Text = (temp2)
        Label145.Update()
        ' A zero in Label145 skips the division and leaves ff4 at 0.
        Dim ff4 As Integer = 0
        ' The quotient is rounded into an Integer, with ties to even. For example, 25 over 2 gives
        ' 12.5, stored as 12.
        If Label145.Text <> 0 Then ff4 = (Label55.Text / Label145.Text) 'stevilo obratov/min
        Label135.Text = ff4
        ' Here the ratio is computed after the quotient, unlike in the PictureBox1 handler. The
        ' order does not matter, since neither result feeds the other. The same seven bands
        ' follow.
        Dim ff3 As String = Label55.Text / Label192.Text 'hitrost v sek/rt/
        If ff3 >= 0 And ff3 <= 0.03 Then
            PictureBox2.BackgroundImage = My.Resources.but0s
        ElseIf ff3 > 0.03 And ff3 <= 0.15 Then
            PictureBox2.BackgroundImage = My.Resources.but1s
        ElseIf ff3 > 0.15 And ff3 <= 0.3 Then
            PictureBox2.BackgroundImage = My.Resources.but2s
        ElseIf ff3 > 0.3 And ff3 <= 0.45 Then
            PictureBox2.BackgroundImage = My.Resources.but3s
        ElseIf ff3 > 0.45 And ff3 <= 0.6 Then
            PictureBox2.BackgroundImage = My.Resources.but4s
        ElseIf ff3 > 0.6 And ff3 <= 0.8 Then
            PictureBox2.BackgroundImage = My.Resources.but5s
        ElseIf ff3 > 0.8 And ff3 <= 1 Then
            PictureBox2.BackgroundImage = My.Resources.but6s
        End If
    End Sub
#End Region

#Region "Other settings"
    ''' <summary>
    ''' Works like the other two click handlers, with requests 534, 524 and 154 feeding Label193,
    ''' Label91 and Label146. The quotient goes to Label136 and the image to PictureBox7.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        write("#1" & vbCr & 534 & vbCr)
        Dim v5 As String = Val(rx)
        v5 = v5 / 10
        Label193.Text = (v5)
        Label193.Update()
        write("#1" & vbCr & 524 & vbCr)
        Dim teza2 As String = Val(rx)
        teza2 = (teza2 / 10)
        Label91.Text = (teza2)
        Label91.Update()
        write("#1" & vbCr & 154 & vbCr)
        Dim temp2 As String = Val(rx)
        ' As in the PictureBox2 handler, the third reading is divided by 100, not 10.
        temp2 = (temp2 / 100)
        Label146.Text = (temp2)
        Label146.Update()
        ' A zero in Label146 skips the division and leaves ff4 at 0.
        Dim ff4 As Integer = 0
        ' The quotient of the second and third readings is rounded to a whole number, with ties to
        ' even.
        If Label146.Text <> 0 Then ff4 = (Label91.Text / Label146.Text) 'stevilo obratov/min
        Label136.Text = ff4
        ' The ratio is the second reading over the first. Values from 0 to 1 choose the image
        ' below, and anything outside that range keeps the current one.
        Dim ff3 As String = Label91.Text / Label193.Text 'hitrost v sek/rt/

        If ff3 >= 0 And ff3 <= 0.03 Then
            PictureBox7.BackgroundImage = My.Resources.but0s
        ElseIf ff3 > 0.03 And ff3 <= 0.15 Then
            PictureBox7.BackgroundImage = My.Resources.but1s
        ElseIf ff3 > 0.15 And ff3 <= 0.3 Then
            PictureBox7.BackgroundImage = My.Resources.but2s
        ElseIf ff3 > 0.3 And ff3 <= 0.45 Then
            PictureBox7.BackgroundImage = My.Resources.but3s
        ElseIf ff3 > 0.45 And ff3 <= 0.6 Then
            PictureBox7.BackgroundImage = My.Resources.but4s
        ElseIf ff3 > 0.6 And ff3 <= 0.8 Then
            PictureBox7.BackgroundImage = My.Resources.but5s
        ElseIf ff3 > 0.8 And ff3 <= 1 Then
            PictureBox7.BackgroundImage = My.Resources.but6s
        End If

    End Sub
#End Region

#End Region
End Class

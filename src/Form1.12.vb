' Requests values for two readouts and builds a dose timetable on the form. Clicking PictureBox19
' or PictureBox20 sends three numbered requests through write and reads each answer from rx. Each
' answer is scaled into a label, a rounded quotient goes into a fourth label, and the ratio of two
' labels picks one of seven background images. Changes to NumericUpDown2, NumericUpDown3 and
' NumericUpDown7 rerun kanal1, kanal2 and kanal3. kanal3 splits the NumericUpDown7 amount into
' equal portions chosen by ComboBox10 and lists their times, counted from DateTimePicker12, in
' Label77. Label texts act as shared state, since later steps read back as numbers the text that
' earlier steps wrote.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DateTimePicker12 supplies the first dose time, and kanal3 adds hour offsets to it for every
    ''' later line of the timetable.
    ''' </summary>
    Friend WithEvents DateTimePicker12 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The SelectedIndex of ComboBox10 picks how many portions kanal3 divides the amount into; an
    ''' index outside 0 to 7, such as -1 with nothing selected, leaves Label174 and Label77
    ''' unchanged.
    ''' </summary>
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Label174 holds the per-portion amount as text; kanal3 writes it before building any schedule
    ''' line because every line copies its text.
    ''' </summary>
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label


    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        ' Each request is "#1", a carriage return, a numeric code and another carriage return, and
        ' the value is taken from rx right after write returns, so the three request-and-read
        ' pairs must stay in this order.
        write("#1" & vbCr & 536 & vbCr)
        ' As a String, d keeps the tenths: a reply of "1234" ends up as "123.4".
        Dim d As String = Val(rx)
        ' Val parses the leading numeric part of rx and yields 0 when there is none, so an empty
        ' reply shows as "0".
        d = (d / 10)
        Label194.Text = d
        ' Update forces the label to repaint at once, so the value appears before the next request
        ' runs inside this same handler.
        Label194.Update()

        write("#1" & vbCr & 526 & vbCr)
        Dim c As String = Val(rx)
        ' Same tenths scaling, into Label92, which later serves as the dividend for both the
        ' quotient and the fill ratio.
        c = (c / 10)
        Label92.Text = c
        Label92.Update()

        write("#1" & vbCr & 156 & vbCr)
        Dim dose As String = Val(rx)
        ' Dividing by 100 keeps hundredths, so a reading of 250 becomes "2.5".
        dose = (dose / 100)
        Label147.Text = dose
        Label147.Update()

        ' Both operands are read back from label text, so the three labels above must be filled
        ' first. A zero in Label147 skips the division and leaves quotient at 0.
        Dim quotient As Int32 = 0
        ' The division yields a Double that the Int32 assignment rounds to the nearest whole
        ' number, halves going to the even neighbour; for example 12.5 / 0.4 = 31.25 stores 31.
        If Label147.Text <> 0 Then quotient = Label92.Text / Label147.Text

        ' Label137 receives the rounded quotient as text, such as "31" from the example above.
        Label137.Text = quotient

        ' For example, Label92 "12.5" over Label194 "50" gives 0.25 and selects but2s.
        Dim fill As String = Label92.Text / Label194.Text

        ' The seven bands cover 0 through 1 with no gaps or overlap, each lower bound exclusive
        ' except the first; the string is converted to Double for each comparison, and a ratio
        ' below 0 or above 1 matches none and leaves the previous image showing.
        If fill >= 0 And fill <= 0.03 Then
            PictureBox19.BackgroundImage = My.Resources.but0s
        End If
        If fill > 0.03 And fill <= 0.15 Then
            PictureBox19.BackgroundImage = My.Resources.but1s
        End If
        If fill > 0.15 And fill <= 0.3 Then
            PictureBox19.BackgroundImage = My.Resources.but2s
        End If
        If fill > 0.3 And fill <= 0.45 Then
            PictureBox19.BackgroundImage = My.Resources.but3s
        End If
        If fill > 0.45 And fill <= 0.6 Then
            PictureBox19.BackgroundImage = My.Resources.but4s
        End If
        If fill > 0.6 And fill <= 0.8 Then
            PictureBox19.BackgroundImage = My.Resources.but5s
        End If
        If fill > 0.8 And fill <= 1 Then
            PictureBox19.BackgroundImage = My.Resources.but6s
        End If


    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        ' Mirrors the PictureBox19 handler with codes 538, 528 and 158, feeding Label195,
        ' Label123, Label148 and Label138 and restyling PictureBox20; keeping the two readouts
        ' consistent needs any change to the arithmetic or bands to be made in both handlers.
        write("#1" & vbCr & 538 & vbCr)
        Dim d As String = Val(rx)
        d = (d / 10)
        Label195.Text = d
        Label195.Update()

        write("#1" & vbCr & 528 & vbCr)
        Dim c As String = Val(rx)
        c = (c / 10)
        Label123.Text = c
        Label123.Update()

        write("#1" & vbCr & 158 & vbCr)
        Dim dose As String = Val(rx)
        dose = (dose / 100)
        Label148.Text = dose
        Label148.Update()

        Dim quotient As Int32 = 0
        ' As in the other handler, a Label148 text of "0" skips the division and Label138 shows 0.
        If Label148.Text <> 0 Then quotient = Label123.Text / Label148.Text

        Label138.Text = quotient

        ' Label123 over Label195 chooses the band below; for example "3" over "20" gives 0.15,
        ' which falls in the second band and selects but1s.
        Dim fill As String = Label123.Text / Label195.Text

        If fill >= 0 And fill <= 0.03 Then
            PictureBox20.BackgroundImage = My.Resources.but0s
        End If
        If fill > 0.03 And fill <= 0.15 Then
            PictureBox20.BackgroundImage = My.Resources.but1s
        End If
        If fill > 0.15 And fill <= 0.3 Then
            PictureBox20.BackgroundImage = My.Resources.but2s
        End If
        If fill > 0.3 And fill <= 0.45 Then
            PictureBox20.BackgroundImage = My.Resources.but3s
        End If
        If fill > 0.45 And fill <= 0.6 Then
            PictureBox20.BackgroundImage = My.Resources.but4s
        End If
        If fill > 0.6 And fill <= 0.8 Then
            PictureBox20.BackgroundImage = My.Resources.but5s
        End If
        If fill > 0.8 And fill <= 1 Then
            PictureBox20.BackgroundImage = My.Resources.but6s
        End If
    End Sub

    Private Sub Label186_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label186.Click

    End Sub

    ''' <summary>
    ''' Wired to NumericUpDown2.ValueChanged, so every value change reruns kanal1.
    ''' </summary>
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        kanal1()
    End Sub
    Private Sub Textbox9_Validate(ByVal Cancel As Boolean)
        If Not IsNumeric(NumericUpDown2.Value) Then
            MsgBox("Please enter numbers only.", MsgBoxStyle.Information)
            NumericUpDown2.Value = ""
            Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Wired to NumericUpDown3.ValueChanged, rerunning kanal2 on each change.
    ''' </summary>
    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        kanal2()
    End Sub


    ''' <summary>
    ''' Splits the NumericUpDown7 amount into equal portions and writes a timetable to Label77. The
    ''' amount is scaled by 100 into an Int32, divided by the portion count, rounded back into the
    ''' Int32 and divided by 100 again, so each portion is rounded to hundredths; for example 10 in
    ''' case 3 gives 1000 / 6 = 166.67, stored as 167 and shown as "1.67".
    ''' </summary>
    Private Sub kanal3()
        Select Case ComboBox10.SelectedIndex

            Case 0
                Dim mg As Int32 = NumericUpDown7.Value * 100

                ' Dividing by 1 leaves a single portion equal to the whole amount.
                mg = (mg / 1)
                Dim dose As String
                dose = mg / 100
                Label174.Text = dose
                ' Case 0 has no second time, so only the start time and the full amount appear.
                Label77.Text = DateTimePicker12.Value.ToShortTimeString & " / " & Label174.Text & "ml"
            Case 1
                Dim mg As Int32 = NumericUpDown7.Value * 100
                ' Two halves, the second given 12 hours after the start.
                mg = (mg / 2)
                Dim dose As String
                dose = mg / 100
                Label174.Text = dose
                ' DateTimePicker5 holds each computed time: the offset is written to its Value and
                ' read straight back as text, so it ends holding the last offset in the list.
                ' ToShortTimeString drops the date, so a start of 20:00 plus 12 hours prints as
                ' 08:00.
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(12)
                Dim drug1 As String
                drug1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                Label77.Text = DateTimePicker12.Value.ToShortTimeString & " / " & Label174.Text & "ml" & vbCr & drug1

            Case 2
                Dim mg As Int32 = NumericUpDown7.Value * 100
                ' Four quarters spaced six hours apart, at offsets 0, 6, 12 and 18.
                mg = (mg / 4)
                Dim dose As String
                dose = mg / 100
                Label174.Text = dose
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(6)
                Dim drug1 As String
                drug1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(12)
                Dim drug2 As String
                drug2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(18)
                Dim drug3 As String
                drug3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                Label77.Text = DateTimePicker12.Value.ToShortTimeString & " / " & Label174.Text & "ml" & vbCr & drug1 & vbCr & drug2 & vbCr & drug3
            Case 3
                Dim mg As Int32 = NumericUpDown7.Value * 100
                ' Six portions every four hours, the last at offset 20.
                mg = (mg / 6)
                Dim dose As String
                dose = mg / 100
                Label174.Text = dose
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(4)
                Dim drug1 As String
                drug1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(8)
                Dim drug2 As String
                drug2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(12)
                Dim drug3 As String
                drug3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(16)
                Dim drug4 As String
                drug4 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(20)
                Dim drug5 As String
                drug5 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                Label77.Text = DateTimePicker12.Value.ToShortTimeString & " / " & Label174.Text & "ml" & vbCr & drug1 & vbCr & drug2 & vbCr & drug3 & vbCr & drug4 & vbCr & drug5

            Case 4

                Dim mg As Int32 = NumericUpDown7.Value * 100
                'dose 2 hours apart
                mg = (mg / 12)
                ' Twelve portions at offsets 0 through 22 hours; the first line uses the start
                ' time itself, and drug1 to drug11 carry the rest.
                Dim dose As String
                dose = mg / 100
                Label174.Text = dose
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(2)
                Dim drug1 As String
                drug1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(4)
                Dim drug2 As String
                drug2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(6)
                Dim drug3 As String
                drug3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(8)
                Dim drug4 As String
                drug4 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(10)
                Dim drug5 As String
                drug5 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(12)
                Dim drug6 As String
                drug6 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(14)
                Dim drug7 As String
                drug7 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(16)
                Dim drug8 As String
                drug8 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(18)
                Dim drug9 As String
                drug9 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(20)
                Dim drug10 As String
                drug10 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(22)
                Dim drug11 As String
                drug11 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"

                Label77.Text = DateTimePicker12.Value.ToShortTimeString & " / " & Label174.Text & "ml" & vbCr & drug1 & vbCr & drug2 & vbCr & drug3 & vbCr & drug4 & vbCr & drug5 & vbCr & drug6 & vbCr & drug7 & vbCr & drug8 & vbCr & drug9 & vbCr & drug10 & vbCr & drug11
            Case 5
                Dim mg As Int32 = NumericUpDown7.Value * 100
                '1 dose every hour
                mg = (mg / 24)
                Dim dose As String
                ' Twenty-four portions; instead of listing them, Label77 shows the first time and
                ' the per-portion amount.
                dose = mg / 100
                Label174.Text = dose
                Label77.Text = "First dose:" & vbCr & DateTimePicker12.Value.ToShortTimeString & vbCr & "+ every hour" & vbCr & Label174.Text & "ml"
            Case 6
                Dim mg As Int32 = NumericUpDown7.Value * 100

                ' Five portions hourly at offsets 0 to 4, with a trailing carriage return after
                ' the last line.
                mg = (mg / 5)
                Dim dose As String
                dose = mg / 100
                Label174.Text = dose
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(1)
                Dim drug1 As String
                drug1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(2)
                Dim drug2 As String
                drug2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"

                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(3)
                Dim drug3 As String
                drug3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"

                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(4)
                Dim drug4 As String
                drug4 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                Label77.Text = DateTimePicker12.Value.ToShortTimeString & " / " & Label174.Text & "ml" & vbCr & drug1 & vbCr & drug2 & vbCr & drug3 & vbCr & drug4 & vbCr
            Case 7

                Dim mg As Int32 = NumericUpDown7.Value * 100
                ' Eleven portions hourly at offsets 0 to 10; as in case 6, the text ends with a
                ' carriage return.
                mg = (mg / 11)
                Dim dose As String
                dose = mg / 100
                Label174.Text = dose
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(1)
                Dim drug1 As String
                drug1 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(2)
                Dim drug2 As String
                drug2 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(3)
                Dim drug3 As String
                drug3 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(4)
                Dim drug4 As String
                drug4 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(5)
                Dim drug5 As String
                drug5 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(6)
                Dim drug6 As String
                drug6 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(7)
                Dim drug7 As String
                drug7 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(8)
                Dim drug8 As String
                drug8 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(9)
                Dim drug9 As String
                drug9 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"
                DateTimePicker5.Value = DateTimePicker12.Value.AddHours(10)
                Dim drug10 As String
                drug10 = DateTimePicker5.Value.ToShortTimeString & " / " & Label174.Text & "ml"

                Label77.Text = DateTimePicker12.Value.ToShortTimeString & " / " & Label174.Text & "ml" & vbCr & drug1 & vbCr & drug2 & vbCr & drug3 & vbCr & drug4 & vbCr & drug5 & vbCr & drug6 & vbCr & drug7 & vbCr & drug8 & vbCr & drug9 & vbCr & drug10 & vbCr

        End Select
    End Sub
    ''' <summary>
    ''' Wired to NumericUpDown7.ValueChanged, so each change of the amount rebuilds Label174 and
    ''' Label77 through kanal3.
    ''' </summary>
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown7.ValueChanged
        kanal3()
    End Sub
End Class

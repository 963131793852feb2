' Reads and writes settings on a connected device through write() messages, taking each reply from
' rx right after the request. A message of "#1", an address and carriage returns asks for the
' value at that address; "#2", an address and a value writes that value there. Backup and export
' read runs of even addresses into a comma list in RichTextBox5 and save it as RTF. Restore and
' import load that RTF, drop empty entries and write each value back to the address it came from.
' The other handlers edit single settings and turn four stored day numbers plus two stored values
' into four progress bars.
Option Compare Text
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography
Imports System.Text
Imports VIBlend.Utilities
Imports VIBlend.WinForms.Controls
Imports System.Drawing.Drawing2D.GraphicsPath
Imports System.Drawing.Drawing2D.Matrix
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlClient
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can attach to them; CheckBox27 to
    ''' CheckBox30 each switch one of DateTimePicker16 to DateTimePicker19, and ProgressBar2 to
    ''' ProgressBar5 show the counters worked out in Button51_Click_3.
    ''' </summary>
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents GroupBox26 As GroupBox
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents ProgressBar4 As ProgressBar
    Friend WithEvents ProgressBar3 As ProgressBar
    Friend WithEvents ProgressBar2 As ProgressBar
    Friend WithEvents ProgressBar5 As ProgressBar
    Friend WithEvents CheckBox27 As CheckBox
    Friend WithEvents CheckBox28 As CheckBox
    Friend WithEvents CheckBox29 As CheckBox
    Friend WithEvents CheckBox30 As CheckBox
    Friend WithEvents DateTimePicker16 As DateTimePicker
    Friend WithEvents DateTimePicker17 As DateTimePicker
    Friend WithEvents DateTimePicker18 As DateTimePicker
    Friend WithEvents DateTimePicker19 As DateTimePicker
    Friend WithEvents CheckBox32 As CheckBox

    ''' <summary>
    ''' Backs up addresses 2 to 4000 to a file chosen by the user, then closes the form. Address
    ''' 1660 is 1 for the whole read and goes back to 0 at the end, the same way Button78_Click does
    ''' around a restore.
    ''' </summary>
    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        write("#2" & Chr(13) & 1660 & Chr(13) & 1 & Chr(13))
        RTB1.Text = RTB1.Text & "Memory backup encoding. Please wait.." & Chr(13)
        RTB1.Refresh()
        RichTextBox5.Clear()
        VProgressBar1a.Minimum = 2
        VProgressBar1a.Maximum = 4000
        GroupBox26.Text = "Memory backup progress"
        Dim I As Integer
        ' Step 2 gives 2000 reads, at addresses 2, 4, … 4000; the progress bar range 2 to 4000
        ' matches the loop, so every Value assignment stays in range.
        For I = 2 To 4000 Step 2
            VProgressBar1a.Value = I
            VProgressBar1a.Refresh()
            write("#1" & Chr(13) & I & Chr(13))
            ' The reply to the read just sent is taken from rx, so list position n holds address
            ' 2n+2; restore depends on this to send each value back where it came from.
            RichTextBox5.Text = RichTextBox5.Text & rx & ","
        Next
        RTB1.Text = RTB1.Text & "Memory backup is finished.." & Chr(13) & "After file export application will shutdown - please start it again" & Chr(13) & " Preparing for file export.." & Chr(13)
        RTB1.Refresh()

        Dim ofd = New SaveFileDialog()
        Dim Ostream As StreamWriter

        ' If the dialog is cancelled, FileName is empty, the exception is swallowed, and the form
        ' still closes. An error in writing a chosen file is shown before the form closes.
        ofd.Filter = "DrasaRex Script [*.mbf*]|*.mbf|" & "All Files [*.*]|*.*"
        ofd.CheckPathExists = True
        ofd.Title = "Save backup file "
        ' ShowDialog's result is not checked, so a cancel shows up only as an empty FileName in
        ' the Try block below.
        ofd.ShowDialog(Me)

        Try
            Ostream = File.CreateText(ofd.FileName)
            ' The RTF markup of the box is saved, not its plain Text, because the load handlers
            ' assign the whole file to RichTextBox5.Rtf and then split its Text.
            Ostream.Write(RichTextBox5.Rtf)
            Ostream.Flush()

        Catch ex As Exception
            If ofd.FileName <> "" Then MsgBox(ex.Message, MsgBoxStyle.Critical, ofd.Title)
        End Try


        write("#2" & Chr(13) & 1660 & Chr(13) & 0 & Chr(13))
        Me.Close()
    End Sub

    ''' <summary>
    ''' Restores a backup file: each value goes back to the address derived from its position in the
    ''' list, with address 1660 set to 1 while sending and to 0 afterwards.
    ''' </summary>
    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        Dim I As Long
        write("#2" & Chr(13) & 1660 & Chr(13) & 1 & Chr(13))
        Dim ofd = New OpenFileDialog()
        Dim Istream As StreamReader = Nothing
        RichTextBox5.Clear()
        ofd.Filter = "DrasaRex Script [*.mbf*]|*.mbf|" & "All Files [*.*]|*.*"
        ofd.CheckFileExists = True
        ofd.Title = "Open backup file"
        ofd.ShowDialog(Me)

        Try
            ' Opening and closing the selected file first means a cancelled dialog (empty
            ' FileName) throws here, and the empty Catch then leaves RichTextBox5 cleared.
            ofd.OpenFile().Close()
            Istream = File.OpenText(ofd.FileName)
            RichTextBox5.Rtf = Istream.ReadToEnd

        Catch ex As Exception
        Finally
            If Istream IsNot Nothing Then Istream.Close()
        End Try
        RichTextBox5.Update()
        Dim txt As String
        txt = RichTextBox5.Text

        Dim x() As String
        ' For example, text "12,0,7," splits into "12", "0", "7" and one trailing empty string.
        x = Split(RichTextBox5.Text, ",")

        Dim max As Integer = x.Length - 1
        Dim j As Integer
        j = -1
        ' Compacts the non-empty entries to the front in order; with "12,,7," the two kept values
        ' end up in x(0) and x(1), so j = 1.
        For k As Integer = 0 To max
            If (Not (x(k) = "")) Then
                j = j + 1
                x(j) = x(k)
            End If
        Next k

        ' Trims the array to j+1 items; with no values j stays -1, the array becomes empty and the
        ' loop below sends nothing, though the success text is still shown.
        ReDim Preserve x(j)
        Dim rxx As Integer
        rxx = 0
        VProgressBar1a.Maximum = 4000
        VProgressBar1a.Minimum = 0

        Dim stos As String
        For I = 0 To UBound(x) Step 1
            VProgressBar1a.Value = I
            VProgressBar1a.Update()
            stos = x(I)

            rxx = I * 2
            rxx = rxx + 2
            write("#2" & Chr(13) & rxx & Chr(13) & stos & Chr(13))
            ' RTB1 is replaced on each pass rather than appended, so only one status line is shown
            ' during sending.
            RTB1.Text = "Sending backup file to doser memory..." & Chr(13)
        Next
        RTB1.Text = "Doser configuration successfully restored!"
        write("#2" & Chr(13) & 1660 & Chr(13) & 0 & Chr(13))

    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        ' Closing the port first means connect() always starts from a closed port, even if it was
        ' already open.
        If SerialPort1.IsOpen Then SerialPort1.Close()
        connect()
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click

    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

    End Sub

    Private Sub Button162_Click(sender As Object, e As EventArgs) Handles Button162.Click

    End Sub

    Private Sub Button168_Click(sender As Object, e As EventArgs) Handles Button168.Click

    End Sub

    Private Sub Label106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label106.Click

    End Sub

    Private Sub CheckBox18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged

    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        ' Sends the four controls to addresses 936, 938, 968 and 934; Button70_Click reads the
        ' same four addresses back into the same controls.
        write("#2" & Chr(13) & 936 & Chr(13) & TrackBar1.Value & Chr(13))
        write("#2" & Chr(13) & 938 & Chr(13) & TrackBar2.Value & Chr(13))
        write("#2" & Chr(13) & 968 & Chr(13) & NumericUpDown22.Value & Chr(13))
        ' The check state is written as 1 or 0, the same values Button70_Click maps back to
        ' Checked.
        If VCheckBox2.Checked = True Then
            write("#2" & Chr(13) & 934 & Chr(13) & 1 & Chr(13))
        Else
            write("#2" & Chr(13) & 934 & Chr(13) & 0 & Chr(13))
        End If


    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        ' Each read is followed right away by a use of rx, so the four requests must stay in this
        ' order, one request for each value.
        write("#1" & Chr(13) & 936 & Chr(13))
        Dim w1 As Byte
        ' Val returns a Double, and putting it into a Byte rounds it; a reply above 255 or below 0
        ' raises an OverflowException.
        w1 = Val(rx)
        TrackBar1.Value = w1
        TrackBar1.Update()

        ' The bands cover 1 to 99: for example 45 gives "moderate". A value of 0 or 100 and up
        ' matches no band and leaves Label97 as it was.
        If ((TrackBar1.Value > 0) And (TrackBar1.Value < 20)) Then Label97.Text = "negligible"
        If ((TrackBar1.Value >= 20) And (TrackBar1.Value < 40)) Then Label97.Text = "weak"
        If ((TrackBar1.Value >= 40) And (TrackBar1.Value < 60)) Then Label97.Text = "moderate"
        If ((TrackBar1.Value >= 60) And (TrackBar1.Value < 80)) Then Label97.Text = "strong"
        If ((TrackBar1.Value >= 80) And (TrackBar1.Value < 100)) Then Label97.Text = "overcast"

        write("#1" & Chr(13) & 938 & Chr(13))
        Dim w2 As Byte
        w2 = Val(rx)
        TrackBar2.Value = w2
        TrackBar2.Update()
        Label98.Text = TrackBar2.Value

        write("#1" & Chr(13) & 968 & Chr(13))
        Dim w3 As Byte
        w3 = Val(rx)
        NumericUpDown22.Value = w3
        ' Setting SelectedIndex raises ComboBox5_SelectedIndexChanged, which also sets
        ' NumericUpDown22 and its Enabled state; a value above 2 leaves the combo box unchanged.
        If w3 = 0 Then ComboBox5.SelectedIndex = 0
        If w3 = 1 Then ComboBox5.SelectedIndex = 1
        If w3 = 2 Then ComboBox5.SelectedIndex = 2

        write("#1" & Chr(13) & 934 & Chr(13))
        Dim w4 As Byte
        w4 = Val(rx)
        ' Only 1 and 0 change the check box; any other reply keeps its current state.
        If w4 = 1 Then
            VCheckBox2.Checked = True
            VCheckBox2.Update()
        End If


        If w4 = 0 Then
            VCheckBox2.Checked = False
            VCheckBox2.Update()

        End If


    End Sub

    ''' <summary>
    ''' Writes 100 minus TrackBar1/1.3 to address 1022 and then 1 to address 1024. For example,
    ''' 80/1.3 = 61.54 rounds to 62 in the Integer, so 38 is sent.
    ''' </summary>
    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        write("#2" & Chr(13) & 968 & Chr(13) & NumericUpDown22.Value & Chr(13))
        Dim wwraz2 As Integer
        wwraz2 = (TrackBar1.Value / 1.3)
        Dim wwraz1 As Integer
        wwraz1 = 100 - wwraz2
        write("#2" & Chr(13) & 1022 & Chr(13) & wwraz1 & Chr(13))
        write("#2" & Chr(13) & 1024 & Chr(13) & 1 & Chr(13))
    End Sub

    ''' <summary>
    ''' Puts back the values Button72_Click changes: 100 at address 1022 and 0 at address 1024.
    ''' </summary>
    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        write("#2" & Chr(13) & 1022 & Chr(13) & 100 & Chr(13))
        write("#2" & Chr(13) & 1024 & Chr(13) & 0 & Chr(13))
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        ' Indexes 0 and 1 fix the number to 0 or 1 and lock the box; only index 2 lets the user
        ' type a value.
        If ComboBox5.SelectedIndex = 0 Then NumericUpDown22.Value = 0
        If ComboBox5.SelectedIndex = 1 Then NumericUpDown22.Value = 1
        If ComboBox5.SelectedIndex = 2 Then


            NumericUpDown22.Enabled = True

        Else
            NumericUpDown22.Enabled = False
        End If
    End Sub

    Private Sub VGroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VGroupBox2.Enter, VGroupBox4.Enter

    End Sub

    ''' <summary>
    ''' Exports addresses 2 to 1024 (512 reads) as a settings file, then closes the form, using the
    ''' same read, save and cancel handling as Button59_Click.
    ''' </summary>
    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click

        RTB1.Text = RTB1.Text & "Export settings in progress. Please wait.." & Chr(13)
        RTB1.Refresh()
        RichTextBox5.Clear()
        VProgressBar1a.Minimum = 2
        VProgressBar1a.Maximum = 1224
        GroupBox26.Text = "Export settings progress"
        Dim I As Integer
        For I = 2 To 1024 Step 2
            ' The bar's maximum is 1224 while the loop stops at 1024, so the bar ends short of
            ' full.
            VProgressBar1a.Value = I
            VProgressBar1a.Refresh()
            write("#1" & Chr(13) & I & Chr(13))
            RichTextBox5.Text = RichTextBox5.Text & rx & ","
        Next


        RTB1.Text = RTB1.Text & "Export settings is finished.." & Chr(13) & "After file export application will shutdown - please start it again" & Chr(13) & " Preparing for file export.." & Chr(13)
        RTB1.Refresh()

        Dim ofd = New SaveFileDialog()
        Dim Ostream As StreamWriter

        ofd.Filter = "Basic Settings File [*.bsf*]|*.bsf|" & "All Files [*.*]|*.*"
        ofd.CheckPathExists = True
        ofd.Title = "Save settings file "
        ofd.ShowDialog(Me)

        Try
            Ostream = File.CreateText(ofd.FileName)
            Ostream.Write(RichTextBox5.Rtf)
            Ostream.Flush()

        Catch ex As Exception
            If ofd.FileName <> "" Then MsgBox(ex.Message, MsgBoxStyle.Critical, ofd.Title)
        End Try
        Me.Close()

    End Sub

    ''' <summary>
    ''' Imports a settings file into addresses 2 to 1022, without the writes to address 1660 done
    ''' around a backup restore.
    ''' </summary>
    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        Dim I As Long

        Dim ofd = New OpenFileDialog()
        Dim Istream As StreamReader = Nothing
        RichTextBox5.Clear()
        ofd.Filter = "Basic Settings File [*.bsf*]|*.bsf|" & "All Files [*.*]|*.*"
        ofd.CheckFileExists = True
        ofd.Title = "Open .bsf file"
        ofd.ShowDialog(Me)
        Try
            ofd.OpenFile().Close()
            Istream = File.OpenText(ofd.FileName)
            RichTextBox5.Rtf = Istream.ReadToEnd

        Catch ex As Exception
        Finally
            If Istream IsNot Nothing Then Istream.Close()
        End Try
        RichTextBox5.Update()
        Dim txt As String
        txt = RichTextBox5.Text

        Dim x() As String
        x = Split(RichTextBox5.Text, ",")

        Dim max As Integer = x.Length - 1
        Dim j As Integer
        j = -1
        For k As Integer = 0 To max
            If (Not (x(k) = "")) Then
                j = j + 1
                x(j) = x(k)
            End If
        Next k

        ReDim Preserve x(j)
        ' A cancelled dialog or a file with fewer than 511 values sends nothing.
        If UBound(x) < 510 Then Exit Sub
        Dim rxx As Integer
        rxx = 0
        VProgressBar1a.Maximum = 510
        VProgressBar1a.Minimum = 0

        Dim stos As String
        ' Only indexes 0 to 510 are sent, to addresses 2 to 1022; an exported file holds 512
        ' values, so its last value (address 1024) is never written back.
        For I = 0 To 510 Step 1
            VProgressBar1a.Value = I
            VProgressBar1a.Update()
            stos = x(I)

            rxx = I * 2
            rxx = rxx + 2
            write("#2" & Chr(13) & rxx & Chr(13) & stos & Chr(13))
            RTB1.Text = "Sending settings file to lamp memory..." & Chr(13)
        Next
        RTB1.Text = "Lamp settings successfully imported!"

    End Sub

    Private Sub VCheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged, ComboBox6.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The check state goes to address 2210 as 1 or 0 on each change, including changes made from
    ''' code.
    ''' </summary>
    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        If (CheckBox32.Checked = True) Then
            write("#2" & Chr(13) & 2210 & Chr(13) & 1 & Chr(13))
        Else
            write("#2" & Chr(13) & 2210 & Chr(13) & 0 & Chr(13))
        End If


    End Sub

    ''' <summary>
    ''' Each of these four handlers enables a date picker only while its check box is ticked; the
    ''' pickers themselves are filled in Button51_Click_3.
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        If CheckBox30.Checked = True Then
            DateTimePicker19.Enabled = True
        Else
            DateTimePicker19.Enabled = False
        End If
    End Sub

    Private Sub CheckBox29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox29.CheckedChanged
        If CheckBox29.Checked = True Then
            DateTimePicker18.Enabled = True
        Else
            DateTimePicker18.Enabled = False
        End If
    End Sub

    Private Sub CheckBox28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox28.CheckedChanged
        If CheckBox28.Checked = True Then
            DateTimePicker17.Enabled = True
        Else
            DateTimePicker17.Enabled = False
        End If
    End Sub

    Private Sub CheckBox27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox27.CheckedChanged
        If CheckBox27.Checked = True Then
            DateTimePicker16.Enabled = True
        Else
            DateTimePicker16.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Reads four day numbers from addresses 2200, 2202, 2204 and 2206 into DateTimePicker19, 18,
    ''' 17 and 16, then fills ProgressBar5, 2, 3 and 4 from the days elapsed since each date.
    ''' </summary>
    Private Sub Button51_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        statustx()
        write("#1" & Chr(13) & 2200 & Chr(13))
        Dim a As String
        a = rx
        write("#1" & Chr(13) & 2202 & Chr(13))
        Dim b As String
        b = rx
        write("#1" & Chr(13) & 2204 & Chr(13))
        Dim c As String
        c = rx
        write("#1" & Chr(13) & 2206 & Chr(13))
        Dim d As String
        d = rx
        statusrx()

        Dim xa As Integer
        xa = Val(a)
        ' A stored day number n becomes the base date plus n-1 days: n = 1 is the base date itself
        ' and n = 32 is 31 days later.
        Dim startDate As New Date(2013, 1, 1)
        Dim pr1 As Date
        pr1 = startDate.AddDays(xa - 1)
        DateTimePicker19.Value = pr1

        Dim xb As Integer
        xb = Val(b)

        Dim startDate1 As New Date(2013, 1, 1)
        Dim pr2 As Date
        pr2 = startDate1.AddDays(xb - 1)
        DateTimePicker18.Value = pr2

        Dim xc As Integer
        xc = Val(c)

        Dim startDate2 As New Date(2013, 1, 1)
        Dim pr3 As Date
        pr3 = startDate2.AddDays(xc - 1)
        DateTimePicker17.Value = pr3

        Dim xd As Integer
        xd = Val(d)

        Dim startDate3 As New Date(2013, 1, 1)
        Dim pr4 As Date
        pr4 = startDate3.AddDays(xd - 1)
        DateTimePicker16.Value = pr4

        Dim zmian As Date
        Dim zmian1 As Date
        Dim zmian2 As Date
        Dim zmian3 As Date


        zmian = DateTimePicker19.Value
        Dim sr01 As New Date(2013, 1, 1)
        Dim long1 As Long
        ' Whole days from the picker date to now; the TimeSpan on the next line is computed the
        ' same way but is not used further.
        long1 = DateDiff(DateInterval.Day, zmian, Date.Now)
        Dim long1a As TimeSpan
        long1a = Today.Subtract(zmian)

        zmian1 = DateTimePicker18.Value
        Dim sr02 As New Date(2013, 1, 1)
        Dim long2 As Long
        long2 = DateDiff(DateInterval.Day, zmian1, Date.Now)
        Dim long2a As TimeSpan
        long2a = Today.Subtract(zmian1)

        zmian2 = DateTimePicker17.Value
        Dim sr03 As New Date(2013, 1, 1)
        Dim long3 As Long
        long3 = DateDiff(DateInterval.Day, zmian2, Date.Now)
        Dim long3a As TimeSpan
        long3a = Today.Subtract(zmian2)

        zmian3 = DateTimePicker16.Value
        Dim sr04 As New Date(2013, 1, 1)
        Dim long4 As Long
        long4 = DateDiff(DateInterval.Day, zmian3, Date.Now)
        Dim long4a As TimeSpan
        long4a = Today.Subtract(zmian3)


        ' The two values read here become a rate per day, (value at 1102 minus value at 1100) /
        ' 60, used for all four bars.
        write("#1" & Chr(13) & 1100 & Chr(13))
        Dim tx6 As Integer
        tx6 = Val(rx)

        write("#1" & Chr(13) & 1102 & Chr(13))
        Dim tx7 As Integer
        tx7 = Val(rx)

        Dim tw1 As Integer
        tw1 = zmian.Subtract(sr01.AddDays(-1)).Days
        Dim tw2 As Integer
        tw2 = zmian1.Subtract(sr02.AddDays(-1)).Days
        Dim tw3 As Integer
        tw3 = zmian2.Subtract(sr03.AddDays(-1)).Days
        Dim tw4 As Integer
        tw4 = zmian3.Subtract(sr04.AddDays(-1)).Days

        Dim rana1 As Object
        ' rana1 is an Object, so the division below yields a Double: 720/60 gives 12 and 90/60
        ' gives 1.5.
        rana1 = tx7 - tx6

        rana1 = rana1 / 60
        Dim rana11 As Integer
        ' Rate times days elapsed, rounded into an Integer: a rate of 1.5 over 100 days gives 150.
        rana11 = rana1 * long1
        Dim rana12 As Integer
        rana12 = rana1 * long2
        Dim rana13 As Integer
        rana13 = rana1 * long3
        Dim rana14 As Integer
        rana14 = rana1 * long4

        ProgressBar5.Maximum = 2700
        ProgressBar5.Minimum = 0

        ' Clamps the result to the 0 to 2700 range, so a date in the future (negative days) gives
        ' 0 and a large product shows a full bar instead of raising an error.
        If rana11 > ProgressBar5.Maximum Then
            ProgressBar5.Value = 2700
        Else
            ProgressBar5.Value = Math.Max(rana11, ProgressBar5.Minimum)
        End If

        ProgressBar2.Maximum = 2700
        ProgressBar2.Minimum = 0
        If rana12 > ProgressBar2.Maximum Then
            ProgressBar2.Value = 2700
        Else
            ProgressBar2.Value = Math.Max(rana12, ProgressBar2.Minimum)
        End If

        ProgressBar3.Maximum = 2700
        ProgressBar3.Minimum = 0
        If rana13 > ProgressBar3.Maximum Then
            ProgressBar3.Value = 2700
        Else
            ProgressBar3.Value = Math.Max(rana13, ProgressBar3.Minimum)
        End If

        ProgressBar4.Maximum = 2700
        ProgressBar4.Minimum = 0
        If rana14 > ProgressBar4.Maximum Then
            ProgressBar4.Value = 2700
        Else
            ProgressBar4.Value = Math.Max(rana14, ProgressBar4.Minimum)
        End If

        ProgressBar5.Refresh()
        ProgressBar2.Refresh()
        ProgressBar3.Refresh()
        ProgressBar4.Refresh()

    End Sub

End Class

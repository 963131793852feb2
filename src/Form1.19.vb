Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        connect()
    End Sub

    Private Sub Button112_Click(sender As Object, e As EventArgs) Handles Button112.Click
        disconnect()
    End Sub

    ''' <summary>
    ''' Closes SerialPort1 and undoes what connect enabled. write calls it from its error path, so
    ''' it must not fail on a port that is already closed.
    ''' </summary>
    Private Sub disconnect()
        On Error Resume Next
        If SerialPort1.IsOpen Then SerialPort1.Close()
        TSL2.Text = "Disconnected."
        Button5.Enabled = False
        Button16.Enabled = False
        Button18.Enabled = False
        Button23.Enabled = False
        Button25.Enabled = False
        Button49.Enabled = False
        Button26.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = False
        Button1.Enabled = False
        Button2.Enabled = True
        ComboBox1.Enabled = True
    End Sub

    ''' <summary>
    ''' Lets the user choose the firmware image; str_filename is "" when the dialog is cancelled.
    ''' </summary>
    Private Sub open_flash()
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            str_filename = OpenFileDialog1.FileName
        Else
            str_filename = ""
        End If
    End Sub

    ''' <summary>
    ''' Turns minutes after midnight, as the device stores a time, into "HH:mm" in str_time.
    ''' </summary>
    Public Sub convert_int_time(ByVal minutes As Integer)
        str_time = Format(minutes \ 60, "00") & ":" & Format(minutes Mod 60, "00")
    End Sub

    ''' <summary>
    ''' Loads the selected row of ListBox1 into its editor, the inverse of the row Button19 builds.
    ''' </summary>
    Private Sub read_item()
        If lc = 1 Or ListBox1.SelectedIndex < 0 Then Exit Sub
        Dim f() As String = Split(Trim(ListBox1.SelectedItem.ToString))
        f = Array.FindAll(f, Function(s) s <> "")
        DateTimePicker6.Text = f(1)
        DateTimePicker7.Text = f(2)
        NumericUpDown4.Value = f(3)
        NumericUpDown6.Value = f(4)
        NumericUpDown9.Value = f(5)
        NumericUpDown8.Value = f(6)
        NumericUpDown10.Value = f(7)
        NumericUpDown11.Value = f(8)
        NumericUpDown12.Value = f(9)
        NumericUpDown13.Value = f(10)
    End Sub

    Private Sub statustx()
        TSL3.Text = "TX"
        TSL3.Owner.Update()
    End Sub

    Private Sub statusrx()
        TSL3.Text = "RX"
        TSL3.Owner.Update()
    End Sub
End Class

Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents lstIP As System.Windows.Forms.ListBox
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumericUpDown74 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button217 As System.Windows.Forms.Button
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents CheckBox147 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox148 As System.Windows.Forms.CheckBox
    Friend WithEvents Label440 As System.Windows.Forms.Label
    Friend WithEvents Label439 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown75 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label436 As System.Windows.Forms.Label
    Friend WithEvents Label433 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown73 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label431 As System.Windows.Forms.Label
    Friend WithEvents Label428 As System.Windows.Forms.Label
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents CheckBox137 As System.Windows.Forms.CheckBox
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents Label407 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown62 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label331 As System.Windows.Forms.Label
    Friend WithEvents Label414 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown61 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button207 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown68 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown66 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox136 As System.Windows.Forms.CheckBox
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label413 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker37 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox47 As System.Windows.Forms.ComboBox
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents Button164 As System.Windows.Forms.Button
    Friend WithEvents Button170 As System.Windows.Forms.Button
    Friend WithEvents Button169 As System.Windows.Forms.Button

    ''' <summary>
    ''' This blocks the calling thread, so on the UI thread the window freezes for the whole time.
    ''' For example, 500 is half a second.
    ''' </summary>
    Public Sub pause(ByVal time As Integer)

        System.Threading.Thread.Sleep(time)

    End Sub
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ComboBox1.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' On any error the rest of the writes are skipped and only a message is shown. Values
        ' already written stay, and the close is not cancelled.
        On Error GoTo ErrorHandle
        Dim settings2 As New IniFile(My.Application.Info.DirectoryPath + "\language.ini")
        ' The language index goes to language.ini here and again into the settings file below. If
        ' nothing is selected, SelectedIndex is -1 and that value is passed.
        settings2.WriteString("Settings", "language", ComboBox44.SelectedIndex)
        ' A value of zero in NumericUpDown42 saves to MIREREX.ini and any other value to
        ' MIREREX2.ini. Both branches write the same keys, so a key added to one must also go in
        ' the other.
        If NumericUpDown42.Value = 0 Then
            '------------------------------------------------------------------------------------
            Dim settings As New IniFile(My.Application.Info.DirectoryPath + "\MIREREX.ini")
            ' An empty port name is saved as the text "null". This also changes portcomname
            ' itself, not just the saved copy.
            If portcomname = "" Then
                portcomname = "null"
            End If
            settings.WriteString("Settings", "Comportname", portcomname)
            settings.WriteString("Settings", "Enable_tcrit", enable_tcrit)
            settings.WriteString("Settings", "liquid1", Label159.Text)
            Label159.Update()
            settings.WriteString("Settings", "liquid2", Label160.Text)
            Label160.Update()
            settings.WriteString("Settings", "liquid3", Label161.Text)
            Label161.Update()
            settings.WriteString("Settings", "liquid4", Label162.Text)
            Label162.Update()
            settings.WriteString("Settings", "liquid5", Label163.Text)
            Label163.Update()
            ' The order of the labels is not sequential: liquid6 comes from Label370 and liquid7
            ' from Label369.
            settings.WriteString("Settings", "liquid6", Label370.Text)
            Label370.Update()
            settings.WriteString("Settings", "liquid7", Label369.Text)
            Label369.Update()
            settings.WriteString("Settings", "language", ComboBox44.SelectedIndex)
        Else
            ' This is the second settings file; its keys mirror the branch above.
            Dim settings As New IniFile(My.Application.Info.DirectoryPath + "\MIREREX2.ini")
            If portcomname = "" Then
                portcomname = "null"
            End If
            settings.WriteString("Settings", "Comportname", portcomname)
            settings.WriteString("Settings", "Enable_tcrit", enable_tcrit)
            settings.WriteString("Settings", "liquid1", Label159.Text)
            Label159.Update()
            settings.WriteString("Settings", "liquid2", Label160.Text)
            Label160.Update()
            settings.WriteString("Settings", "liquid3", Label161.Text)
            Label161.Update()
            settings.WriteString("Settings", "liquid4", Label162.Text)
            Label162.Update()
            settings.WriteString("Settings", "liquid5", Label163.Text)
            Label163.Update()
            settings.WriteString("Settings", "liquid6", Label370.Text)
            Label370.Update()
            settings.WriteString("Settings", "liquid7", Label369.Text)
            Label369.Update()
            settings.WriteString("Settings", "language", ComboBox44.SelectedIndex)
        End If
        Exit Sub
ErrorHandle:
        MsgBox(Err.Description)
        Err.Clear()
    End Sub
    Public Sub scrolldown()
        On Error GoTo ErrorHandle
        ' This moves the caret after the last character. With an empty log, the length is 0 and
        ' the caret stays at the start.
        RTB1.SelectionStart = RTB1.Text.Length
        Exit Sub
ErrorHandle:
        MsgBox(Err.Description)
        Err.Clear()
    End Sub
End Class

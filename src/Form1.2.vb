' Restores the form's saved state at load and saves it again at close. Load reads the language
' index from language.ini, then reads the COM port, the Enable_tcrit flag and seven liquid names
' from MIREREX.ini or MIREREX2.ini, depending on NumericUpDown42. It also lists the serial ports
' and fills ListBox1 with 40 default rows. FormClosing writes the same keys back to the file
' chosen by the same rule, so both handlers share portcomname, enable_tcrit and the labels. Every
' change to the RTB1 log scrolls it to the end. Option Compare Text makes the = and <> string
' tests in this file ignore case.
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents so that the Handles clauses below can attach their
    ''' events.
    ''' </summary>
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
    ''' The time is in milliseconds. Thread.Sleep blocks the calling thread, so on the UI thread the
    ''' form neither repaints nor takes input for that long.
    ''' </summary>
    Public Sub pause(ByVal time As Integer)

        System.Threading.Thread.Sleep(time)

    End Sub
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The list holds the ports that exist when the form loads; a port added later does not
        ' appear until the next start.
        ComboBox1.Items.AddRange(IO.Ports.SerialPort.GetPortNames())

        ' 0 keeps the designer's English captions; 1 is Polish and 2 French, the order of
        ' Language1 and Language2 in polish.ini and french.ini. The captions and lists change
        ' before ComboBox44 is selected, since polish() and french() rebuild its items, and before
        ' the liquid names, which replace the pump captions of Label311 to Label315 as in Button113.
        Dim settings2 As New IniFile(My.Application.Info.DirectoryPath + "\language.ini")
        ' A missing key gives "0", and Val turns non-numeric text into 0, so both cases keep
        ' English.
        Dim language As Integer = Val(settings2.GetString("Settings", "language", "0"))
        If language = 1 Then
            polish()
        ElseIf language = 2 Then
            french()
        End If
        ' The stored index must lie within ComboBox44's items, and Load has no error handler
        ' around this assignment.
        ComboBox44.SelectedIndex = language

        ' The settings come back from the file FormClosing chose when it saved them.
        Dim settings As IniFile
        ' NumericUpDown42 is read before any setting below is loaded, so its value at startup
        ' decides which file is used.
        If NumericUpDown42.Value = 0 Then
            settings = New IniFile(My.Application.Info.DirectoryPath + "\MIREREX.ini")
        Else
            settings = New IniFile(My.Application.Info.DirectoryPath + "\MIREREX2.ini")
        End If
        ' A missing key gives an empty name. The "null" text that FormClosing writes for an empty
        ' name matches no listed port unless one has that name, so ComboBox1 then keeps no
        ' selection.
        portcomname = settings.GetString("Settings", "Comportname", "")
        If ComboBox1.Items.Contains(portcomname) Then
            ComboBox1.SelectedItem = portcomname
        End If
        ' A missing or non-numeric value leaves enable_tcrit at 0.
        enable_tcrit = Val(settings.GetString("Settings", "Enable_tcrit", "0"))
        ' Each name goes to the labels Button113 gives it; a missing key keeps the designer's name.
        Label159.Text = settings.GetString("Settings", "liquid1", Label159.Text)
        Label247.Text = Label159.Text
        Label311.Text = Label159.Text
        Label288.Text = Label159.Text
        Label160.Text = settings.GetString("Settings", "liquid2", Label160.Text)
        Label312.Text = Label160.Text
        Label246.Text = Label160.Text
        Label291.Text = Label160.Text
        Label161.Text = settings.GetString("Settings", "liquid3", Label161.Text)
        Label313.Text = Label161.Text
        Label245.Text = Label161.Text
        Label287.Text = Label161.Text
        Label162.Text = settings.GetString("Settings", "liquid4", Label162.Text)
        Label314.Text = Label162.Text
        Label244.Text = Label162.Text
        Label289.Text = Label162.Text
        Label163.Text = settings.GetString("Settings", "liquid5", Label163.Text)
        Label315.Text = Label163.Text
        Label243.Text = Label163.Text
        Label290.Text = Label163.Text
        Label370.Text = settings.GetString("Settings", "liquid6", Label370.Text)
        Label352.Text = Label370.Text
        Label380.Text = Label370.Text
        Label377.Text = Label370.Text
        Label369.Text = settings.GetString("Settings", "liquid7", Label369.Text)
        Label347.Text = Label369.Text
        Label379.Text = Label369.Text
        Label375.Text = Label369.Text

        ' The light schedule starts with the 40 placeholder rows Button75 builds for ListBox3.
        For page As Byte = 1 To 40
            ' Format pads both numbers, so page 7 gives "07   00:00   23:59" followed by eight
            ' "100" fields, each set off by three spaces. Load adds these rows once, after
            ' whatever ListBox1 already holds.
            Dim temp_line As String = Format(page, "00") & "   00:00   23:59   " & Format(100, "000") & "   " & Format(100, "000") & "   " & Format(100, "000") & "   " & Format(100, "000") & "   " & Format(100, "000") & "   " & Format(100, "000") & "   " & Format(100, "000") & "   " & Format(100, "000")
            ListBox1.Items.Add(temp_line)
        Next
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any error in the writes below jumps to the handler, and the keys after the failing one
        ' are not saved. The handler does not set e.Cancel, so the form still closes.
        On Error GoTo ErrorHandle
        Dim settings2 As New IniFile(My.Application.Info.DirectoryPath + "\language.ini")
        ' Load reads the language only from this file, although both branches below also write a
        ' language key into their own file.
        settings2.WriteString("Settings", "language", ComboBox44.SelectedIndex)
        ' A value of zero in NumericUpDown42 saves to MIREREX.ini and any other value to
        ' MIREREX2.ini. Both branches write the same keys, so a key added to one must also go in
        ' the other.
        If NumericUpDown42.Value = 0 Then
            '------------------------------------------------------------------------------------
            Dim settings As New IniFile(My.Application.Info.DirectoryPath + "\MIREREX.ini")
            ' An empty port name is written as the text "null", and the field itself is changed to
            ' that text in memory too.
            If portcomname = "" Then
                portcomname = "null"
            End If
            settings.WriteString("Settings", "Comportname", portcomname)
            settings.WriteString("Settings", "Enable_tcrit", enable_tcrit)
            settings.WriteString("Settings", "liquid1", Label159.Text)
            ' Update only repaints the label and has no effect on the value just written.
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
        Else
            ' This branch mirrors the one above, writing to the second file.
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
        ' Without this line, the normal path would fall through into the error handler.
        Exit Sub
ErrorHandle:
        ' The error is shown and cleared, and the handler then returns normally.
        MsgBox(Err.Description)
        Err.Clear()
    End Sub
    ''' <summary>
    ''' Any failure while moving the caret is reported in a message box instead of being raised to
    ''' the caller.
    ''' </summary>
    Public Sub scrolldown()
        On Error GoTo ErrorHandle
        ' This moves the caret after the last character and scrolls it into view. With an empty
        ' log, the length is 0 and the caret stays at the start.
        RTB1.SelectionStart = RTB1.Text.Length
        RTB1.ScrollToCaret()
        Exit Sub
ErrorHandle:
        MsgBox(Err.Description)
        Err.Clear()
    End Sub

    ''' <summary>
    ''' Because every change to the text calls scrolldown, appended log lines stay in view. Setting
    ''' SelectionStart does not change Text, so this handler does not retrigger itself.
    ''' </summary>
    Private Sub RTB1_TextChanged(sender As Object, e As EventArgs) Handles RTB1.TextChanged
        scrolldown()
    End Sub

    ''' <summary>
    ''' Menu actions are handled by the Click handlers of the individual items, not here.
    ''' </summary>
    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing through the menu raises FormClosing, so the settings are saved just as when the
        ' window is closed.
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' The name and version come from the assembly information of the running application.
        MsgBox(My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString, MsgBoxStyle.Information)
    End Sub

    Private Sub PołożeniePlikuiniToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PołożeniePlikuiniToolStripMenuItem.Click
        ' The message shows the folder that holds language.ini, MIREREX.ini and MIREREX2.ini,
        ' since every path in this file is built from it.
        MsgBox(My.Application.Info.DirectoryPath, MsgBoxStyle.Information)
    End Sub

    Private Sub TechnicalSupportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TechnicalSupportToolStripMenuItem.Click
        ' The group box is made visible before it is raised and scrolled to. ScrollControlIntoView
        ' moves the view only when the form scrolls automatically.
        GroupBox35.Visible = True
        GroupBox35.BringToFront()
        ScrollControlIntoView(GroupBox35)
    End Sub

    ''' <summary>
    ''' This handler and the ones below run when their control raises the event, but they have no
    ''' effect.
    ''' </summary>
    Private Sub Label407_Click(sender As Object, e As EventArgs) Handles Label407.Click

    End Sub

    Private Sub CheckBox136_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox136.CheckedChanged

    End Sub

    Private Sub CheckBox137_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox137.CheckedChanged

    End Sub

    Private Sub ComboBox47_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox47.SelectedIndexChanged

    End Sub

    Private Sub NumericUpDown61_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown61.ValueChanged

    End Sub

    Private Sub NumericUpDown62_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown62.ValueChanged

    End Sub

    Private Sub NumericUpDown68_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown68.ValueChanged

    End Sub

    ''' <summary>
    ''' Clicking Button164, Button169, Button170 or Button207 runs one of these empty handlers, so
    ''' nothing happens.
    ''' </summary>
    Private Sub Button164_Click(sender As Object, e As EventArgs) Handles Button164.Click

    End Sub

    Private Sub Button169_Click(sender As Object, e As EventArgs) Handles Button169.Click

    End Sub

    Private Sub Button170_Click(sender As Object, e As EventArgs) Handles Button170.Click

    End Sub

    Private Sub Button207_Click(sender As Object, e As EventArgs) Handles Button207.Click

    End Sub
End Class

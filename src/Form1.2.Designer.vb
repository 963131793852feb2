Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim CustomLabel1 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel2 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel3 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel4 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel5 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        resources.ApplyResources(Me.Label263, "Label263")
        Me.Label263.Name = "Label263"
        Me.HelpProvider1.SetShowHelp(Me.Label263, CType(resources.GetObject("Label263.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label263, CType(resources.GetObject("Label263.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label262, "Label262")
        Me.Label262.Name = "Label262"
        Me.HelpProvider1.SetShowHelp(Me.Label262, CType(resources.GetObject("Label262.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label262, CType(resources.GetObject("Label262.ShowHelp1"), Boolean))
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {resources.GetString("ComboBox32.Items"), resources.GetString("ComboBox32.Items1"), resources.GetString("ComboBox32.Items2"), resources.GetString("ComboBox32.Items3"), resources.GetString("ComboBox32.Items4"), resources.GetString("ComboBox32.Items5"), resources.GetString("ComboBox32.Items6"), resources.GetString("ComboBox32.Items7")})
        resources.ApplyResources(Me.ComboBox32, "ComboBox32")
        Me.ComboBox32.Name = "ComboBox32"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox32, CType(resources.GetObject("ComboBox32.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox32, CType(resources.GetObject("ComboBox32.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label261, "Label261")
        Me.Label261.Name = "Label261"
        Me.HelpProvider1.SetShowHelp(Me.Label261, CType(resources.GetObject("Label261.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label261, CType(resources.GetObject("Label261.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker29, "DateTimePicker29")
        Me.DateTimePicker29.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker29.Name = "DateTimePicker29"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker29, CType(resources.GetObject("DateTimePicker29.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker29, CType(resources.GetObject("DateTimePicker29.ShowHelp1"), Boolean))
        Me.DateTimePicker29.ShowUpDown = True
        Me.DateTimePicker29.Value = New Date(2014, 4, 11, 14, 0, 0, 0)
        resources.ApplyResources(Me.DateTimePicker11, "DateTimePicker11")
        Me.DateTimePicker11.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker11.Name = "DateTimePicker11"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker11, CType(resources.GetObject("DateTimePicker11.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker11, CType(resources.GetObject("DateTimePicker11.ShowHelp1"), Boolean))
        Me.DateTimePicker11.ShowUpDown = True
        Me.DateTimePicker11.Value = New Date(2014, 4, 11, 10, 0, 0, 0)
        resources.ApplyResources(Me.CheckBox49, "CheckBox49")
        Me.CheckBox49.Name = "CheckBox49"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox49, CType(resources.GetObject("CheckBox49.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox49, CType(resources.GetObject("CheckBox49.ShowHelp1"), Boolean))
        Me.CheckBox49.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button12, "Button12")
        Me.Button12.Name = "Button12"
        Me.HelpProvider2.SetShowHelp(Me.Button12, CType(resources.GetObject("Button12.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button12, CType(resources.GetObject("Button12.ShowHelp1"), Boolean))
        Me.Button12.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox44, "CheckBox44")
        Me.CheckBox44.Name = "CheckBox44"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox44, CType(resources.GetObject("CheckBox44.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox44, CType(resources.GetObject("CheckBox44.ShowHelp1"), Boolean))
        Me.CheckBox44.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox1, CType(resources.GetObject("CheckBox1.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox1, CType(resources.GetObject("CheckBox1.ShowHelp1"), Boolean))
        Me.CheckBox1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.Name = "Label85"
        Me.HelpProvider1.SetShowHelp(Me.Label85, CType(resources.GetObject("Label85.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label85, CType(resources.GetObject("Label85.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown25, "NumericUpDown25")
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown25, CType(resources.GetObject("NumericUpDown25.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown25, CType(resources.GetObject("NumericUpDown25.ShowHelp1"), Boolean))
        Me.NumericUpDown25.Value = New Decimal(New Integer() {25, 0, 0, 0})
        resources.ApplyResources(Me.Button32, "Button32")
        Me.Button32.Name = "Button32"
        Me.HelpProvider2.SetShowHelp(Me.Button32, CType(resources.GetObject("Button32.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button32, CType(resources.GetObject("Button32.ShowHelp1"), Boolean))
        Me.Button32.UseVisualStyleBackColor = True
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {resources.GetString("ComboBox7.Items"), resources.GetString("ComboBox7.Items1"), resources.GetString("ComboBox7.Items2"), resources.GetString("ComboBox7.Items3"), resources.GetString("ComboBox7.Items4")})
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.Name = "ComboBox7"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox7, CType(resources.GetObject("ComboBox7.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox7, CType(resources.GetObject("ComboBox7.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox42, "CheckBox42")
        Me.CheckBox42.Name = "CheckBox42"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox42, CType(resources.GetObject("CheckBox42.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox42, CType(resources.GetObject("CheckBox42.ShowHelp1"), Boolean))
        Me.CheckBox42.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        Me.HelpProvider1.SetShowHelp(Me.Label41, CType(resources.GetObject("Label41.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label41, CType(resources.GetObject("Label41.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button15, "Button15")
        Me.Button15.Name = "Button15"
        Me.HelpProvider2.SetShowHelp(Me.Button15, CType(resources.GetObject("Button15.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button15, CType(resources.GetObject("Button15.ShowHelp1"), Boolean))
        Me.Button15.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        Me.HelpProvider1.SetShowHelp(Me.Label35, CType(resources.GetObject("Label35.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label35, CType(resources.GetObject("Label35.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        Me.HelpProvider1.SetShowHelp(Me.Label34, CType(resources.GetObject("Label34.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label34, CType(resources.GetObject("Label34.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.Name = "Button13"
        Me.HelpProvider2.SetShowHelp(Me.Button13, CType(resources.GetObject("Button13.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button13, CType(resources.GetObject("Button13.ShowHelp1"), Boolean))
        Me.Button13.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        Me.HelpProvider1.SetShowHelp(Me.Label32, CType(resources.GetObject("Label32.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label32, CType(resources.GetObject("Label32.ShowHelp1"), Boolean))
        Me.VTrackBar2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.VTrackBar2, "VTrackBar2")
        Me.VTrackBar2.LargeChange = 1
        Me.VTrackBar2.Maximum = 255
        Me.VTrackBar2.Name = "VTrackBar2"
        Me.VTrackBar2.RoundedCornersMask = CType(15, Byte)
        Me.VTrackBar2.RoundedCornersMaskThumb = CType(15, Byte)
        Me.HelpProvider1.SetShowHelp(Me.VTrackBar2, CType(resources.GetObject("VTrackBar2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VTrackBar2, CType(resources.GetObject("VTrackBar2.ShowHelp1"), Boolean))
        Me.VTrackBar2.Value = 255
        Me.VTrackBar2.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.HIGHCONTRASTWHITE
        Me.VGroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.VGroupBox2.BorderColor = System.Drawing.SystemColors.Control
        Me.VGroupBox2.Controls.Add(Me.Button113)
        Me.VGroupBox2.Controls.Add(Me.Button112)
        Me.VGroupBox2.Controls.Add(Me.Label15)
        Me.VGroupBox2.Controls.Add(Me.ComboBox1)
        Me.VGroupBox2.Controls.Add(Me.Button2)
        resources.ApplyResources(Me.VGroupBox2, "VGroupBox2")
        Me.VGroupBox2.ForeColor = System.Drawing.Color.Black
        Me.VGroupBox2.Name = "VGroupBox2"
        Me.HelpProvider2.SetShowHelp(Me.VGroupBox2, CType(resources.GetObject("VGroupBox2.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.VGroupBox2, CType(resources.GetObject("VGroupBox2.ShowHelp1"), Boolean))
        Me.VGroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VGroupBox2, resources.GetString("VGroupBox2.ToolTip"))
        Me.VGroupBox2.UseThemeBorderColor = True
        Me.VGroupBox2.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.NATURE
        resources.ApplyResources(Me.Button113, "Button113")
        Me.Button113.Name = "Button113"
        Me.HelpProvider2.SetShowHelp(Me.Button113, CType(resources.GetObject("Button113.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button113, CType(resources.GetObject("Button113.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Button113, resources.GetString("Button113.ToolTip"))
        Me.Button113.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button112, "Button112")
        Me.Button112.Name = "Button112"
        Me.HelpProvider2.SetShowHelp(Me.Button112, CType(resources.GetObject("Button112.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button112, CType(resources.GetObject("Button112.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Button112, resources.GetString("Button112.ToolTip"))
        Me.Button112.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Name = "Label15"
        Me.HelpProvider1.SetShowHelp(Me.Label15, CType(resources.GetObject("Label15.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label15, CType(resources.GetObject("Label15.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Name = "ComboBox1"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox1, CType(resources.GetObject("ComboBox1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox1, CType(resources.GetObject("ComboBox1.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.HelpProvider2.SetShowHelp(Me.Button2, CType(resources.GetObject("Button2.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button2, CType(resources.GetObject("Button2.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
        Me.Button2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.Name = "CheckBox4"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox4, CType(resources.GetObject("CheckBox4.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox4, CType(resources.GetObject("CheckBox4.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.CheckBox4, resources.GetString("CheckBox4.ToolTip"))
        Me.CheckBox4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox45, "CheckBox45")
        Me.CheckBox45.Name = "CheckBox45"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox45, CType(resources.GetObject("CheckBox45.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox45, CType(resources.GetObject("CheckBox45.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.CheckBox45, resources.GetString("CheckBox45.ToolTip"))
        Me.CheckBox45.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label384, "Label384")
        Me.Label384.BackColor = System.Drawing.Color.Transparent
        Me.Label384.Name = "Label384"
        Me.HelpProvider1.SetShowHelp(Me.Label384, CType(resources.GetObject("Label384.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label384, CType(resources.GetObject("Label384.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label384, resources.GetString("Label384.ToolTip"))
        resources.ApplyResources(Me.CheckBox43, "CheckBox43")
        Me.CheckBox43.Name = "CheckBox43"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox43, CType(resources.GetObject("CheckBox43.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox43, CType(resources.GetObject("CheckBox43.ShowHelp1"), Boolean))
        Me.CheckBox43.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox48, "CheckBox48")
        Me.CheckBox48.Name = "CheckBox48"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox48, CType(resources.GetObject("CheckBox48.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox48, CType(resources.GetObject("CheckBox48.ShowHelp1"), Boolean))
        Me.CheckBox48.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.NumericUpDown28, "NumericUpDown28")
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown28, CType(resources.GetObject("NumericUpDown28.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown28, CType(resources.GetObject("NumericUpDown28.ShowHelp1"), Boolean))
        Me.NumericUpDown28.Value = New Decimal(New Integer() {10, 0, 0, 0})
        resources.ApplyResources(Me.Label213, "Label213")
        Me.Label213.Name = "Label213"
        Me.HelpProvider1.SetShowHelp(Me.Label213, CType(resources.GetObject("Label213.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label213, CType(resources.GetObject("Label213.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button41, "Button41")
        Me.Button41.Name = "Button41"
        Me.HelpProvider2.SetShowHelp(Me.Button41, CType(resources.GetObject("Button41.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button41, CType(resources.GetObject("Button41.ShowHelp1"), Boolean))
        Me.Button41.UseVisualStyleBackColor = True
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 2000
        Me.RTB1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.RTB1, "RTB1")
        Me.RTB1.HideSelection = False
        Me.RTB1.Name = "RTB1"
        Me.HelpProvider1.SetShowHelp(Me.RTB1, CType(resources.GetObject("RTB1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RTB1, CType(resources.GetObject("RTB1.ShowHelp1"), Boolean))
        Me.RTB1.ShowSelectionMargin = True
        Me.RTB1.UseWaitCursor = True
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.FIleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FIleToolStripMenuItem.Name = "FIleToolStripMenuItem"
        resources.ApplyResources(Me.FIleToolStripMenuItem, "FIleToolStripMenuItem")
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.TechnicalSupportToolStripMenuItem, Me.PołożeniePlikuiniToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        resources.ApplyResources(Me.TechnicalSupportToolStripMenuItem, "TechnicalSupportToolStripMenuItem")
        Me.TechnicalSupportToolStripMenuItem.Name = "TechnicalSupportToolStripMenuItem"
        resources.ApplyResources(Me.PołożeniePlikuiniToolStripMenuItem, "PołożeniePlikuiniToolStripMenuItem")
        Me.PołożeniePlikuiniToolStripMenuItem.Name = "PołożeniePlikuiniToolStripMenuItem"
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.HelpProvider2.SetShowHelp(Me.MenuStrip1, CType(resources.GetObject("MenuStrip1.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.MenuStrip1, CType(resources.GetObject("MenuStrip1.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.HelpProvider2.SetShowHelp(Me.Button8, CType(resources.GetObject("Button8.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button8, CType(resources.GetObject("Button8.ShowHelp1"), Boolean))
        Me.Button8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        Me.HelpProvider1.SetShowHelp(Me.Label27, CType(resources.GetObject("Label27.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label27, CType(resources.GetObject("Label27.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        Me.HelpProvider1.SetShowHelp(Me.Label26, CType(resources.GetObject("Label26.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label26, CType(resources.GetObject("Label26.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        Me.HelpProvider1.SetShowHelp(Me.Label25, CType(resources.GetObject("Label25.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label25, CType(resources.GetObject("Label25.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        Me.HelpProvider1.SetShowHelp(Me.Label24, CType(resources.GetObject("Label24.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label24, CType(resources.GetObject("Label24.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        Me.HelpProvider1.SetShowHelp(Me.Label11, CType(resources.GetObject("Label11.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label11, CType(resources.GetObject("Label11.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.HelpProvider2.SetShowHelp(Me.Button7, CType(resources.GetObject("Button7.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button7, CType(resources.GetObject("Button7.ShowHelp1"), Boolean))
        Me.Button7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.HelpProvider2.SetShowHelp(Me.Button6, CType(resources.GetObject("Button6.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button6, CType(resources.GetObject("Button6.ShowHelp1"), Boolean))
        Me.Button6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        Me.HelpProvider1.SetShowHelp(Me.Label21, CType(resources.GetObject("Label21.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label21, CType(resources.GetObject("Label21.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        Me.HelpProvider1.SetShowHelp(Me.Label20, CType(resources.GetObject("Label20.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label20, CType(resources.GetObject("Label20.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        Me.HelpProvider1.SetShowHelp(Me.Label19, CType(resources.GetObject("Label19.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label19, CType(resources.GetObject("Label19.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        Me.HelpProvider1.SetShowHelp(Me.Label12, CType(resources.GetObject("Label12.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label12, CType(resources.GetObject("Label12.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown6, "NumericUpDown6")
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown6, CType(resources.GetObject("NumericUpDown6.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown6, CType(resources.GetObject("NumericUpDown6.ShowHelp1"), Boolean))
        Me.NumericUpDown6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown4, "NumericUpDown4")
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown4, CType(resources.GetObject("NumericUpDown4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown4, CType(resources.GetObject("NumericUpDown4.ShowHelp1"), Boolean))
        Me.NumericUpDown4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.DateTimePicker7, "DateTimePicker7")
        Me.DateTimePicker7.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker7.Name = "DateTimePicker7"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker7, CType(resources.GetObject("DateTimePicker7.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker7, CType(resources.GetObject("DateTimePicker7.ShowHelp1"), Boolean))
        Me.DateTimePicker7.ShowUpDown = True
        Me.DateTimePicker7.Value = New Date(2009, 9, 29, 0, 0, 0, 0)
        resources.ApplyResources(Me.DateTimePicker6, "DateTimePicker6")
        Me.DateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker6, CType(resources.GetObject("DateTimePicker6.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker6, CType(resources.GetObject("DateTimePicker6.ShowHelp1"), Boolean))
        Me.DateTimePicker6.ShowUpDown = True
        Me.DateTimePicker6.Value = New Date(2009, 9, 29, 0, 0, 0, 0)
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.HelpProvider2.SetShowHelp(Me.Button3, CType(resources.GetObject("Button3.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button3, CType(resources.GetObject("Button3.ShowHelp1"), Boolean))
        Me.Button3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Name = "ListBox1"
        Me.HelpProvider1.SetShowHelp(Me.ListBox1, CType(resources.GetObject("ListBox1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ListBox1, CType(resources.GetObject("ListBox1.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button16, "Button16")
        Me.Button16.Name = "Button16"
        Me.HelpProvider2.SetShowHelp(Me.Button16, CType(resources.GetObject("Button16.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button16, CType(resources.GetObject("Button16.ShowHelp1"), Boolean))
        Me.Button16.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button18, "Button18")
        Me.Button18.Name = "Button18"
        Me.HelpProvider2.SetShowHelp(Me.Button18, CType(resources.GetObject("Button18.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button18, CType(resources.GetObject("Button18.ShowHelp1"), Boolean))
        Me.Button18.UseVisualStyleBackColor = True
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Controls.Add(Me.DateTimePicker27)
        Me.GroupBox7.Controls.Add(Me.DateTimePicker26)
        Me.GroupBox7.Controls.Add(Me.DateTimePicker25)
        Me.GroupBox7.Controls.Add(Me.Button18)
        Me.GroupBox7.Controls.Add(Me.Button16)
        Me.GroupBox7.Controls.Add(Me.Label90)
        Me.GroupBox7.Controls.Add(Me.Label94)
        Me.GroupBox7.Controls.Add(Me.Label70)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.Label69)
        Me.GroupBox7.Controls.Add(Me.Label93)
        Me.GroupBox7.Controls.Add(Me.Label68)
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox7, CType(resources.GetObject("GroupBox7.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox7, CType(resources.GetObject("GroupBox7.ShowHelp1"), Boolean))
        Me.GroupBox7.TabStop = False
        resources.ApplyResources(Me.DateTimePicker27, "DateTimePicker27")
        Me.DateTimePicker27.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker27.Name = "DateTimePicker27"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker27, CType(resources.GetObject("DateTimePicker27.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker27, CType(resources.GetObject("DateTimePicker27.ShowHelp1"), Boolean))
        Me.DateTimePicker27.ShowUpDown = True
        Me.DateTimePicker27.Value = New Date(2013, 12, 8, 16, 0, 0, 0)
        resources.ApplyResources(Me.DateTimePicker26, "DateTimePicker26")
        Me.DateTimePicker26.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker26.Name = "DateTimePicker26"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker26, CType(resources.GetObject("DateTimePicker26.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker26, CType(resources.GetObject("DateTimePicker26.ShowHelp1"), Boolean))
        Me.DateTimePicker26.ShowUpDown = True
        Me.DateTimePicker26.Value = New Date(2013, 12, 8, 13, 0, 0, 0)
        resources.ApplyResources(Me.DateTimePicker25, "DateTimePicker25")
        Me.DateTimePicker25.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker25.Name = "DateTimePicker25"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker25, CType(resources.GetObject("DateTimePicker25.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker25, CType(resources.GetObject("DateTimePicker25.ShowHelp1"), Boolean))
        Me.DateTimePicker25.ShowUpDown = True
        Me.DateTimePicker25.Value = New Date(2013, 12, 8, 17, 0, 0, 0)
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.ForeColor = System.Drawing.Color.Orange
        Me.Label90.Name = "Label90"
        Me.HelpProvider1.SetShowHelp(Me.Label90, CType(resources.GetObject("Label90.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label90, CType(resources.GetObject("Label90.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.ForeColor = System.Drawing.Color.Blue
        Me.Label94.Name = "Label94"
        Me.HelpProvider1.SetShowHelp(Me.Label94, CType(resources.GetObject("Label94.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label94, CType(resources.GetObject("Label94.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.ForeColor = System.Drawing.Color.Green
        Me.Label70.Name = "Label70"
        Me.HelpProvider1.SetShowHelp(Me.Label70, CType(resources.GetObject("Label70.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label70, CType(resources.GetObject("Label70.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Name = "Label7"
        Me.HelpProvider1.SetShowHelp(Me.Label7, CType(resources.GetObject("Label7.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label7, CType(resources.GetObject("Label7.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.ForeColor = System.Drawing.Color.Orange
        Me.Label69.Name = "Label69"
        Me.HelpProvider1.SetShowHelp(Me.Label69, CType(resources.GetObject("Label69.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label69, CType(resources.GetObject("Label69.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.ForeColor = System.Drawing.Color.Blue
        Me.Label93.Name = "Label93"
        Me.HelpProvider1.SetShowHelp(Me.Label93, CType(resources.GetObject("Label93.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label93, CType(resources.GetObject("Label93.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.ForeColor = System.Drawing.Color.Green
        Me.Label68.Name = "Label68"
        Me.HelpProvider1.SetShowHelp(Me.Label68, CType(resources.GetObject("Label68.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label68, CType(resources.GetObject("Label68.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Name = "Label6"
        Me.HelpProvider1.SetShowHelp(Me.Label6, CType(resources.GetObject("Label6.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label6, CType(resources.GetObject("Label6.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.Name = "Label119"
        Me.HelpProvider1.SetShowHelp(Me.Label119, CType(resources.GetObject("Label119.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label119, CType(resources.GetObject("Label119.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox32, "CheckBox32")
        Me.CheckBox32.Name = "CheckBox32"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox32, CType(resources.GetObject("CheckBox32.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox32, CType(resources.GetObject("CheckBox32.ShowHelp1"), Boolean))
        Me.CheckBox32.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox18, "CheckBox18")
        Me.CheckBox18.Name = "CheckBox18"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox18, CType(resources.GetObject("CheckBox18.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox18, CType(resources.GetObject("CheckBox18.ShowHelp1"), Boolean))
        Me.CheckBox18.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.Name = "Label101"
        Me.HelpProvider1.SetShowHelp(Me.Label101, CType(resources.GetObject("Label101.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label101, CType(resources.GetObject("Label101.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.Name = "Label95"
        Me.HelpProvider1.SetShowHelp(Me.Label95, CType(resources.GetObject("Label95.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label95, CType(resources.GetObject("Label95.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {resources.GetString("ComboBox6.Items"), resources.GetString("ComboBox6.Items1"), resources.GetString("ComboBox6.Items2"), resources.GetString("ComboBox6.Items3"), resources.GetString("ComboBox6.Items4"), resources.GetString("ComboBox6.Items5")})
        Me.ComboBox6.Name = "ComboBox6"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox6, CType(resources.GetObject("ComboBox6.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox6, CType(resources.GetObject("ComboBox6.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {resources.GetString("ComboBox4.Items"), resources.GetString("ComboBox4.Items1"), resources.GetString("ComboBox4.Items2"), resources.GetString("ComboBox4.Items3"), resources.GetString("ComboBox4.Items4"), resources.GetString("ComboBox4.Items5"), resources.GetString("ComboBox4.Items6"), resources.GetString("ComboBox4.Items7"), resources.GetString("ComboBox4.Items8"), resources.GetString("ComboBox4.Items9"), resources.GetString("ComboBox4.Items10"), resources.GetString("ComboBox4.Items11"), resources.GetString("ComboBox4.Items12"), resources.GetString("ComboBox4.Items13"), resources.GetString("ComboBox4.Items14"), resources.GetString("ComboBox4.Items15"), resources.GetString("ComboBox4.Items16"), resources.GetString("ComboBox4.Items17"), resources.GetString("ComboBox4.Items18"), resources.GetString("ComboBox4.Items19")})
        Me.ComboBox4.Name = "ComboBox4"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox4, CType(resources.GetObject("ComboBox4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox4, CType(resources.GetObject("ComboBox4.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker1, CType(resources.GetObject("DateTimePicker1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker1, CType(resources.GetObject("DateTimePicker1.ShowHelp1"), Boolean))
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Value = New Date(2011, 9, 1, 10, 0, 0, 0)
        Me.NumericUpDown5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown5, CType(resources.GetObject("NumericUpDown5.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown5, CType(resources.GetObject("NumericUpDown5.ShowHelp1"), Boolean))
        Me.NumericUpDown5.Value = New Decimal(New Integer() {180, 0, 0, 0})
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Name = "Label71"
        Me.HelpProvider1.SetShowHelp(Me.Label71, CType(resources.GetObject("Label71.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label71, CType(resources.GetObject("Label71.ShowHelp1"), Boolean))
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown1, CType(resources.GetObject("NumericUpDown1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown1, CType(resources.GetObject("NumericUpDown1.ShowHelp1"), Boolean))
        Me.NumericUpDown1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.DateTimePicker2, "DateTimePicker2")
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker2, CType(resources.GetObject("DateTimePicker2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker2, CType(resources.GetObject("DateTimePicker2.ShowHelp1"), Boolean))
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Value = New Date(2011, 9, 1, 17, 0, 0, 0)
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.RichTextBox1, CType(resources.GetObject("RichTextBox1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RichTextBox1, CType(resources.GetObject("RichTextBox1.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Maximum = 830
        Me.ProgressBar1.Minimum = 50
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.HelpProvider2.SetShowHelp(Me.ProgressBar1, CType(resources.GetObject("ProgressBar1.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ProgressBar1, CType(resources.GetObject("ProgressBar1.ShowHelp1"), Boolean))
        Me.ProgressBar1.Value = 50
        resources.ApplyResources(Me.Button60, "Button60")
        Me.Button60.Name = "Button60"
        Me.HelpProvider2.SetShowHelp(Me.Button60, CType(resources.GetObject("Button60.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button60, CType(resources.GetObject("Button60.ShowHelp1"), Boolean))
        Me.Button60.UseVisualStyleBackColor = True
        Me.Chart4.BackColor = System.Drawing.Color.Transparent
        Me.Chart4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.VerticalCenter
        Me.Chart4.BackSecondaryColor = System.Drawing.Color.Transparent
        ChartArea4.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisX.IsLabelAutoFit = False
        ChartArea4.AxisX.LabelAutoFitMinFontSize = 10
        ChartArea4.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ChartArea4.AxisX.Title = "Wavelength [nm]"
        ChartArea4.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ChartArea4.AxisY.LabelStyle.Enabled = False
        ChartArea4.Name = "ChartArea1"
        ChartArea4.ShadowOffset = 3
        Me.Chart4.ChartAreas.Add(ChartArea4)
        resources.ApplyResources(Me.Chart4, "Chart4")
        Me.Chart4.Name = "Chart4"
        Series4.BackImage = "http://downloads.example/download/spek12a.jpg"
        Series4.BackImageTransparentColor = System.Drawing.Color.Transparent
        Series4.BorderColor = System.Drawing.Color.Transparent
        Series4.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.SplineArea
        Series4.Color = System.Drawing.Color.Transparent
        Series4.LabelBorderColor = System.Drawing.Color.Red
        Series4.LabelBorderWidth = 3
        Series4.Name = "spektrum"
        Series4.ShadowOffset = 2
        Me.Chart4.Series.Add(Series4)
        Me.HelpProvider1.SetShowHelp(Me.Chart4, CType(resources.GetObject("Chart4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Chart4, CType(resources.GetObject("Chart4.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button63, "Button63")
        Me.Button63.Name = "Button63"
        Me.HelpProvider2.SetShowHelp(Me.Button63, CType(resources.GetObject("Button63.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button63, CType(resources.GetObject("Button63.ShowHelp1"), Boolean))
        Me.Button63.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button28, "Button28")
        Me.Button28.Name = "Button28"
        Me.HelpProvider2.SetShowHelp(Me.Button28, CType(resources.GetObject("Button28.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button28, CType(resources.GetObject("Button28.ShowHelp1"), Boolean))
        Me.Button28.UseVisualStyleBackColor = True
        Me.Chart2.BackColor = System.Drawing.Color.Transparent
        Me.Chart2.BackImageTransparentColor = System.Drawing.Color.White
        Me.Chart2.BackSecondaryColor = System.Drawing.Color.White
        Me.Chart2.BorderlineWidth = 0
        CustomLabel2.Text = "03:00"
        CustomLabel3.Text = "06:00"
        CustomLabel4.Text = "09:00"
        CustomLabel5.Text = "12:00"
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel1)
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel2)
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel3)
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel4)
        ChartArea2.AxisX.CustomLabels.Add(CustomLabel5)
        ChartArea2.AxisX.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.LabelAutoFitMaxFontSize = 8
        ChartArea2.AxisX.LabelAutoFitMinFontSize = 8
        ChartArea2.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ChartArea2.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 5.0!)
        ChartArea2.AxisY.LabelAutoFitMaxFontSize = 7
        ChartArea2.AxisY.LabelAutoFitMinFontSize = 7
        ChartArea2.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ChartArea2.BackColor = System.Drawing.Color.Transparent
        ChartArea2.BorderWidth = 0
        ChartArea2.Name = "ChartArea1"
        ChartArea2.ShadowOffset = 5
        Me.Chart2.ChartAreas.Add(ChartArea2)
    End Sub

End Class

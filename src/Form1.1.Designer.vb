Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel3, Me.TSL1, Me.TSL2, Me.TSL3, Me.ToolStripStatusLabel2, Me.TS3, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.HelpProvider1.SetShowHelp(Me.StatusStrip1, CType(resources.GetObject("StatusStrip1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.StatusStrip1, CType(resources.GetObject("StatusStrip1.ShowHelp1"), Boolean))
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        resources.ApplyResources(Me.ToolStripStatusLabel4, "ToolStripStatusLabel4")
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        resources.ApplyResources(Me.ToolStripStatusLabel3, "ToolStripStatusLabel3")
        Me.TSL1.Name = "TSL1"
        resources.ApplyResources(Me.TSL1, "TSL1")
        Me.TSL2.Name = "TSL2"
        resources.ApplyResources(Me.TSL2, "TSL2")
        Me.TSL3.Name = "TSL3"
        resources.ApplyResources(Me.TSL3, "TSL3")
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        Me.TS3.Name = "TS3"
        resources.ApplyResources(Me.TS3, "TS3")
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        Me.Timer4.Interval = 100
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FIleToolStripMenuItem, Me.HelpToolStripMenuItem})
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        Me.HelpProvider1.SetShowHelp(Me.Label10, CType(resources.GetObject("Label10.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label10, CType(resources.GetObject("Label10.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.HelpProvider1.SetShowHelp(Me.Label3, CType(resources.GetObject("Label3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label3, CType(resources.GetObject("Label3.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Me.Label2, CType(resources.GetObject("Label2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label2, CType(resources.GetObject("Label2.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.HelpProvider1.SetShowHelp(Me.Label4, CType(resources.GetObject("Label4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label4, CType(resources.GetObject("Label4.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button79, "Button79")
        Me.Button79.Name = "Button79"
        Me.HelpProvider1.SetShowHelp(Me.Button79, CType(resources.GetObject("Button79.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Button79, CType(resources.GetObject("Button79.ShowHelp1"), Boolean))
        Me.Button79.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button80, "Button80")
        Me.Button80.Name = "Button80"
        Me.HelpProvider1.SetShowHelp(Me.Button80, CType(resources.GetObject("Button80.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Button80, CType(resources.GetObject("Button80.ShowHelp1"), Boolean))
        Me.Button80.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.NumericUpDown22, "NumericUpDown22")
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown22, CType(resources.GetObject("NumericUpDown22.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown22, CType(resources.GetObject("NumericUpDown22.ShowHelp1"), Boolean))
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.VCheckBox2, "VCheckBox2")
        Me.VCheckBox2.Name = "VCheckBox2"
        Me.HelpProvider1.SetShowHelp(Me.VCheckBox2, CType(resources.GetObject("VCheckBox2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VCheckBox2, CType(resources.GetObject("VCheckBox2.ShowHelp1"), Boolean))
        Me.VCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.VCheckBox2.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLUE
        resources.ApplyResources(Me.VCheckBox1, "VCheckBox1")
        Me.VCheckBox1.Name = "VCheckBox1"
        Me.HelpProvider1.SetShowHelp(Me.VCheckBox1, CType(resources.GetObject("VCheckBox1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VCheckBox1, CType(resources.GetObject("VCheckBox1.ShowHelp1"), Boolean))
        Me.VCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.VCheckBox1.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLUE
        Me.VGroupBox6.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.VGroupBox6, "VGroupBox6")
        Me.VGroupBox6.Controls.Add(Me.Button45)
        Me.VGroupBox6.Controls.Add(Me.VGroupBox8)
        Me.VGroupBox6.Controls.Add(Me.VGroupBox7)
        Me.VGroupBox6.Controls.Add(Me.Button117)
        Me.VGroupBox6.Controls.Add(Me.Label325)
        Me.VGroupBox6.Controls.Add(Me.DateTimePicker34)
        Me.VGroupBox6.Controls.Add(Me.DateTimePicker35)
        Me.VGroupBox6.Controls.Add(Me.Label324)
        Me.VGroupBox6.Controls.Add(Me.Label317)
        Me.VGroupBox6.Controls.Add(Me.NumericUpDown40)
        Me.VGroupBox6.Controls.Add(Me.CheckBox52)
        Me.VGroupBox6.Controls.Add(Me.Label263)
        Me.VGroupBox6.Controls.Add(Me.Label262)
        Me.VGroupBox6.Controls.Add(Me.ComboBox32)
        Me.VGroupBox6.Controls.Add(Me.Label261)
        Me.VGroupBox6.Controls.Add(Me.DateTimePicker29)
        Me.VGroupBox6.Controls.Add(Me.DateTimePicker11)
        Me.VGroupBox6.Controls.Add(Me.CheckBox49)
        Me.VGroupBox6.Controls.Add(Me.Button12)
        Me.VGroupBox6.Controls.Add(Me.CheckBox44)
        Me.VGroupBox6.Controls.Add(Me.CheckBox1)
        Me.VGroupBox6.Controls.Add(Me.Label85)
        Me.VGroupBox6.Controls.Add(Me.NumericUpDown25)
        Me.VGroupBox6.Controls.Add(Me.Button32)
        Me.VGroupBox6.Controls.Add(Me.ComboBox7)
        Me.VGroupBox6.Controls.Add(Me.CheckBox42)
        Me.VGroupBox6.Controls.Add(Me.Label41)
        Me.VGroupBox6.Controls.Add(Me.Button15)
        Me.VGroupBox6.Name = "VGroupBox6"
        Me.HelpProvider1.SetShowHelp(Me.VGroupBox6, CType(resources.GetObject("VGroupBox6.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VGroupBox6, CType(resources.GetObject("VGroupBox6.ShowHelp1"), Boolean))
        Me.VGroupBox6.TabStop = False
        Me.VGroupBox6.UseThemeBorderColor = True
        Me.VGroupBox6.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.VISTABLUE
        resources.ApplyResources(Me.Button45, "Button45")
        Me.Button45.Name = "Button45"
        Me.HelpProvider1.SetShowHelp(Me.Button45, CType(resources.GetObject("Button45.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Button45, CType(resources.GetObject("Button45.ShowHelp1"), Boolean))
        Me.Button45.UseVisualStyleBackColor = True
        Me.VGroupBox8.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.VGroupBox8, "VGroupBox8")
        Me.VGroupBox8.Controls.Add(Me.CheckBox101)
        Me.VGroupBox8.Controls.Add(Me.Label339)
        Me.VGroupBox8.Controls.Add(Me.Label338)
        Me.VGroupBox8.Controls.Add(Me.NumericUpDown43)
        Me.VGroupBox8.Controls.Add(Me.VTrackBar1)
        Me.VGroupBox8.Controls.Add(Me.Button118)
        Me.VGroupBox8.Controls.Add(Me.ComboBox31)
        Me.VGroupBox8.Controls.Add(Me.Button47)
        Me.VGroupBox8.Controls.Add(Me.Label202)
        Me.VGroupBox8.Controls.Add(Me.Label121)
        Me.VGroupBox8.Controls.Add(Me.Label120)
        Me.VGroupBox8.Controls.Add(Me.Label88)
        Me.VGroupBox8.Controls.Add(Me.NumericUpDown27)
        Me.VGroupBox8.Controls.Add(Me.NumericUpDown26)
        Me.VGroupBox8.Controls.Add(Me.CheckBox47)
        Me.VGroupBox8.Controls.Add(Me.Button44)
        Me.VGroupBox8.Controls.Add(Me.Button43)
        Me.VGroupBox8.Name = "VGroupBox8"
        Me.HelpProvider1.SetShowHelp(Me.VGroupBox8, CType(resources.GetObject("VGroupBox8.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VGroupBox8, CType(resources.GetObject("VGroupBox8.ShowHelp1"), Boolean))
        Me.VGroupBox8.TabStop = False
        Me.VGroupBox8.UseThemeBorderColor = True
        Me.VGroupBox8.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.VISTABLUE
        resources.ApplyResources(Me.CheckBox101, "CheckBox101")
        Me.CheckBox101.Name = "CheckBox101"
        Me.HelpProvider1.SetShowHelp(Me.CheckBox101, CType(resources.GetObject("CheckBox101.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.CheckBox101, CType(resources.GetObject("CheckBox101.ShowHelp1"), Boolean))
        Me.CheckBox101.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label339, "Label339")
        Me.Label339.Name = "Label339"
        Me.HelpProvider1.SetShowHelp(Me.Label339, CType(resources.GetObject("Label339.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label339, CType(resources.GetObject("Label339.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label338, "Label338")
        Me.Label338.Name = "Label338"
        Me.HelpProvider1.SetShowHelp(Me.Label338, CType(resources.GetObject("Label338.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label338, CType(resources.GetObject("Label338.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown43, "NumericUpDown43")
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown43, CType(resources.GetObject("NumericUpDown43.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown43, CType(resources.GetObject("NumericUpDown43.ShowHelp1"), Boolean))
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.VTrackBar1, "VTrackBar1")
        Me.VTrackBar1.Name = "VTrackBar1"
        Me.HelpProvider1.SetShowHelp(Me.VTrackBar1, CType(resources.GetObject("VTrackBar1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VTrackBar1, CType(resources.GetObject("VTrackBar1.ShowHelp1"), Boolean))
        Me.VTrackBar1.Maximum = 100
        Me.VTrackBar1.RoundedCornersMask = CType(15, Byte)
        Me.VTrackBar1.RoundedCornersMaskThumb = CType(15, Byte)
        Me.VTrackBar1.Value = 0
        Me.VTrackBar1.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLUE
        resources.ApplyResources(Me.Button118, "Button118")
        Me.Button118.Name = "Button118"
        Me.HelpProvider1.SetShowHelp(Me.Button118, CType(resources.GetObject("Button118.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Button118, CType(resources.GetObject("Button118.ShowHelp1"), Boolean))
        Me.Button118.UseVisualStyleBackColor = True
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {resources.GetString("ComboBox31.Items"), resources.GetString("ComboBox31.Items1")})
        resources.ApplyResources(Me.ComboBox31, "ComboBox31")
        Me.ComboBox31.Name = "ComboBox31"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox31, CType(resources.GetObject("ComboBox31.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox31, CType(resources.GetObject("ComboBox31.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button47, "Button47")
        Me.Button47.Name = "Button47"
        Me.HelpProvider1.SetShowHelp(Me.Button47, CType(resources.GetObject("Button47.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Button47, CType(resources.GetObject("Button47.ShowHelp1"), Boolean))
        Me.Button47.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.Name = "Label202"
        Me.HelpProvider1.SetShowHelp(Me.Label202, CType(resources.GetObject("Label202.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label202, CType(resources.GetObject("Label202.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.Name = "Label121"
        Me.HelpProvider1.SetShowHelp(Me.Label121, CType(resources.GetObject("Label121.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label121, CType(resources.GetObject("Label121.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.Name = "Label120"
        Me.HelpProvider1.SetShowHelp(Me.Label120, CType(resources.GetObject("Label120.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label120, CType(resources.GetObject("Label120.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.Name = "Label88"
        Me.HelpProvider1.SetShowHelp(Me.Label88, CType(resources.GetObject("Label88.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label88, CType(resources.GetObject("Label88.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown27, "NumericUpDown27")
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown27, CType(resources.GetObject("NumericUpDown27.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown27, CType(resources.GetObject("NumericUpDown27.ShowHelp1"), Boolean))
        Me.NumericUpDown27.DecimalPlaces = 2
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown27.Value = New Decimal(New Integer() {0, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown26, "NumericUpDown26")
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown26, CType(resources.GetObject("NumericUpDown26.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown26, CType(resources.GetObject("NumericUpDown26.ShowHelp1"), Boolean))
        Me.NumericUpDown26.DecimalPlaces = 2
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown26.Value = New Decimal(New Integer() {0, 0, 0, 0})
        resources.ApplyResources(Me.CheckBox47, "CheckBox47")
        Me.CheckBox47.Name = "CheckBox47"
        Me.HelpProvider1.SetShowHelp(Me.CheckBox47, CType(resources.GetObject("CheckBox47.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.CheckBox47, CType(resources.GetObject("CheckBox47.ShowHelp1"), Boolean))
        Me.CheckBox47.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button44, "Button44")
        Me.Button44.Name = "Button44"
        Me.HelpProvider1.SetShowHelp(Me.Button44, CType(resources.GetObject("Button44.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Button44, CType(resources.GetObject("Button44.ShowHelp1"), Boolean))
        Me.Button44.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button43, "Button43")
        Me.Button43.Name = "Button43"
        Me.HelpProvider1.SetShowHelp(Me.Button43, CType(resources.GetObject("Button43.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Button43, CType(resources.GetObject("Button43.ShowHelp1"), Boolean))
        Me.Button43.UseVisualStyleBackColor = True
        Me.VGroupBox7.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.VGroupBox7, "VGroupBox7")
        Me.VGroupBox7.Controls.Add(Me.Label35)
        Me.VGroupBox7.Controls.Add(Me.Label34)
        Me.VGroupBox7.Controls.Add(Me.Button13)
        Me.VGroupBox7.Controls.Add(Me.Label32)
        Me.VGroupBox7.Controls.Add(Me.VTrackBar2)
        Me.VGroupBox7.Name = "VGroupBox7"
        Me.HelpProvider1.SetShowHelp(Me.VGroupBox7, CType(resources.GetObject("VGroupBox7.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VGroupBox7, CType(resources.GetObject("VGroupBox7.ShowHelp1"), Boolean))
        Me.VGroupBox7.TabStop = False
        Me.VGroupBox7.UseThemeBorderColor = True
        Me.VGroupBox7.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.VISTABLUE
        resources.ApplyResources(Me.Button117, "Button117")
        Me.Button117.Name = "Button117"
        Me.HelpProvider1.SetShowHelp(Me.Button117, CType(resources.GetObject("Button117.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Button117, CType(resources.GetObject("Button117.ShowHelp1"), Boolean))
        Me.Button117.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label325, "Label325")
        Me.Label325.Name = "Label325"
        Me.HelpProvider1.SetShowHelp(Me.Label325, CType(resources.GetObject("Label325.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label325, CType(resources.GetObject("Label325.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker34, "DateTimePicker34")
        Me.DateTimePicker34.Name = "DateTimePicker34"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker34, CType(resources.GetObject("DateTimePicker34.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker34, CType(resources.GetObject("DateTimePicker34.ShowHelp1"), Boolean))
        Me.DateTimePicker34.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker34.ShowUpDown = True
        Me.DateTimePicker34.Value = New Date(2014, 4, 11, 22, 0, 0, 0)
        resources.ApplyResources(Me.DateTimePicker35, "DateTimePicker35")
        Me.DateTimePicker35.Name = "DateTimePicker35"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker35, CType(resources.GetObject("DateTimePicker35.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker35, CType(resources.GetObject("DateTimePicker35.ShowHelp1"), Boolean))
        Me.DateTimePicker35.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker35.ShowUpDown = True
        Me.DateTimePicker35.Value = New Date(2014, 4, 11, 8, 0, 0, 0)
        resources.ApplyResources(Me.Label324, "Label324")
        Me.Label324.Name = "Label324"
        Me.HelpProvider1.SetShowHelp(Me.Label324, CType(resources.GetObject("Label324.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label324, CType(resources.GetObject("Label324.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label317, "Label317")
        Me.Label317.Name = "Label317"
        Me.HelpProvider1.SetShowHelp(Me.Label317, CType(resources.GetObject("Label317.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label317, CType(resources.GetObject("Label317.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown40, "NumericUpDown40")
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown40, CType(resources.GetObject("NumericUpDown40.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown40, CType(resources.GetObject("NumericUpDown40.ShowHelp1"), Boolean))
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        resources.ApplyResources(Me.CheckBox52, "CheckBox52")
        Me.CheckBox52.Name = "CheckBox52"
        Me.HelpProvider1.SetShowHelp(Me.CheckBox52, CType(resources.GetObject("CheckBox52.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.CheckBox52, CType(resources.GetObject("CheckBox52.ShowHelp1"), Boolean))
        Me.CheckBox52.UseVisualStyleBackColor = True
    End Sub

    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents VGroupBox8 As VIBlend.WinForms.Controls.vGroupBox
    Friend WithEvents CheckBox101 As System.Windows.Forms.CheckBox
    Friend WithEvents Label339 As System.Windows.Forms.Label
    Friend WithEvents Label338 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown43 As System.Windows.Forms.NumericUpDown
    Friend WithEvents VTrackBar1 As VIBlend.WinForms.Controls.vTrackBar
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown27 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown26 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker34 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker35 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown40 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker29 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker11 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents VGroupBox2 As VIBlend.WinForms.Controls.vGroupBox
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown28 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker27 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker26 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker25 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents VTrackBar19 As VIBlend.WinForms.Controls.vTrackBar
    Friend WithEvents VTrackBar18 As VIBlend.WinForms.Controls.vTrackBar
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Chart3 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents VProgressBar2 As VIBlend.WinForms.Controls.vProgressBar
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button198 As System.Windows.Forms.Button
    Friend WithEvents Button197 As System.Windows.Forms.Button
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents VGroupBox1 As VIBlend.WinForms.Controls.vGroupBox
    Friend WithEvents Label399 As System.Windows.Forms.Label
    Friend WithEvents Label400 As System.Windows.Forms.Label
    Friend WithEvents Label397 As System.Windows.Forms.Label
    Friend WithEvents Label398 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents VGroupBox9 As VIBlend.WinForms.Controls.vGroupBox
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox124 As System.Windows.Forms.CheckBox
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents ComboBox37 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox36 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox35 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar10 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox50 As System.Windows.Forms.GroupBox
    Friend WithEvents Button176 As System.Windows.Forms.Button
    Friend WithEvents Button177 As System.Windows.Forms.Button
    Friend WithEvents Label375 As System.Windows.Forms.Label
    Friend WithEvents CheckBox107 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox108 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox109 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox110 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox111 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox112 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox113 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox114 As System.Windows.Forms.CheckBox
    Friend WithEvents Label376 As System.Windows.Forms.Label
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown41 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents ComboBox42 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox51 As System.Windows.Forms.GroupBox
    Friend WithEvents Button178 As System.Windows.Forms.Button
    Friend WithEvents Button179 As System.Windows.Forms.Button
    Friend WithEvents Label377 As System.Windows.Forms.Label
    Friend WithEvents CheckBox115 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox116 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox117 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox118 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox119 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox120 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox121 As System.Windows.Forms.CheckBox
    Friend WithEvents Label378 As System.Windows.Forms.Label
    Friend WithEvents CheckBox122 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents ComboBox40 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents CheckBox93 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox94 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox95 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox96 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox97 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox98 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox99 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox100 As System.Windows.Forms.CheckBox
    Friend WithEvents Label349 As System.Windows.Forms.Label
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents CheckBox85 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox86 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox87 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox88 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox89 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox90 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox92 As System.Windows.Forms.CheckBox
    Friend WithEvents Label346 As System.Windows.Forms.Label
    Friend WithEvents CheckBox91 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents CheckBox77 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox78 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox79 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox84 As System.Windows.Forms.CheckBox
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents CheckBox80 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox81 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox82 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox83 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents CheckBox76 As System.Windows.Forms.CheckBox
    Friend WithEvents Label340 As System.Windows.Forms.Label
    Friend WithEvents CheckBox69 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox70 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox71 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox72 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox73 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox74 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox75 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox68 As System.Windows.Forms.CheckBox
    Friend WithEvents Label337 As System.Windows.Forms.Label
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox48 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox50 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label373 As System.Windows.Forms.Label
    Friend WithEvents GroupBox49 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox51 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label374 As System.Windows.Forms.Label
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox45 As System.Windows.Forms.ComboBox
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Button135 As System.Windows.Forms.Button
    Friend WithEvents Label344 As System.Windows.Forms.Label
    Friend WithEvents Button133 As System.Windows.Forms.Button
    Friend WithEvents Label342 As System.Windows.Forms.Label
    Friend WithEvents Label341 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown44 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button132 As System.Windows.Forms.Button
    Friend WithEvents ComboBox43 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown39 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown30 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown29 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox39 As System.Windows.Forms.ComboBox
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Label355 As System.Windows.Forms.Label
    Friend WithEvents Label356 As System.Windows.Forms.Label
    Friend WithEvents ComboBox48 As System.Windows.Forms.ComboBox
    Friend WithEvents Label357 As System.Windows.Forms.Label
    Friend WithEvents ComboBox49 As System.Windows.Forms.ComboBox
    Friend WithEvents Label358 As System.Windows.Forms.Label
    Friend WithEvents Label359 As System.Windows.Forms.Label
    Friend WithEvents Button173 As System.Windows.Forms.Button
    Friend WithEvents Label360 As System.Windows.Forms.Label
    Friend WithEvents Label361 As System.Windows.Forms.Label
    Friend WithEvents Label362 As System.Windows.Forms.Label
    Friend WithEvents Label363 As System.Windows.Forms.Label
    Friend WithEvents Label364 As System.Windows.Forms.Label
    Friend WithEvents CheckBox105 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox106 As System.Windows.Forms.CheckBox
    Friend WithEvents Label365 As System.Windows.Forms.Label
    Friend WithEvents Label366 As System.Windows.Forms.Label
    Friend WithEvents Label367 As System.Windows.Forms.Label
    Friend WithEvents Label368 As System.Windows.Forms.Label
    Friend WithEvents Label369 As System.Windows.Forms.Label
    Friend WithEvents Label370 As System.Windows.Forms.Label
    Friend WithEvents Label371 As System.Windows.Forms.Label
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Button174 As System.Windows.Forms.Button
    Friend WithEvents Button175 As System.Windows.Forms.Button
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox102 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar5 As System.Windows.Forms.TrackBar
    Friend WithEvents Label334 As System.Windows.Forms.Label
    Friend WithEvents Label336 As System.Windows.Forms.Label
    Friend WithEvents Label335 As System.Windows.Forms.Label
    Friend WithEvents Button130 As System.Windows.Forms.Button
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label333 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label332 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents CheckBox67 As System.Windows.Forms.CheckBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown31 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button124 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown32 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox54 As System.Windows.Forms.GroupBox
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents ComboBox56 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox135 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown60 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents CheckBox134 As System.Windows.Forms.CheckBox
    Friend WithEvents Button195 As System.Windows.Forms.Button
    Friend WithEvents Button196 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown59 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents CheckBox133 As System.Windows.Forms.CheckBox
    Friend WithEvents Button194 As System.Windows.Forms.Button
    Friend WithEvents Button193 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown58 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label401 As System.Windows.Forms.Label
    Friend WithEvents GroupBox53 As System.Windows.Forms.GroupBox
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents Label437 As System.Windows.Forms.Label
    Friend WithEvents Label427 As System.Windows.Forms.Label
    Friend WithEvents Label426 As System.Windows.Forms.Label
    Friend WithEvents Label425 As System.Windows.Forms.Label
    Friend WithEvents CheckBox127 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox128 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox126 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox125 As System.Windows.Forms.CheckBox
    Friend WithEvents Label389 As System.Windows.Forms.Label
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents Button184 As System.Windows.Forms.Button
    Friend WithEvents Button185 As System.Windows.Forms.Button
    Friend WithEvents Button182 As System.Windows.Forms.Button
    Friend WithEvents Button181 As System.Windows.Forms.Button
    Friend WithEvents Button180 As System.Windows.Forms.Button
    Friend WithEvents GroupBox59 As System.Windows.Forms.GroupBox
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents Button215 As System.Windows.Forms.Button
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents CheckBox146 As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Button214 As System.Windows.Forms.Button
    Friend WithEvents GroupBox58 As System.Windows.Forms.GroupBox
    Friend WithEvents Label435 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Button147 As System.Windows.Forms.Button
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label417 As System.Windows.Forms.Label
    Friend WithEvents Label416 As System.Windows.Forms.Label
    Friend WithEvents GroupBox56 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox145 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox57 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown67 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button206 As System.Windows.Forms.Button
    Friend WithEvents CheckBox144 As System.Windows.Forms.CheckBox
    Friend WithEvents Label434 As System.Windows.Forms.Label
    Friend WithEvents Label420 As System.Windows.Forms.Label
    Friend WithEvents Button212 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown72 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DateTimePicker41 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox142 As System.Windows.Forms.CheckBox
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker40 As System.Windows.Forms.DateTimePicker
    Friend WithEvents NumericUpDown71 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button183 As System.Windows.Forms.Button
    Friend WithEvents CheckBox141 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox140 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox139 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox138 As System.Windows.Forms.CheckBox
    Friend WithEvents Button213 As System.Windows.Forms.Button
    Friend WithEvents Button209 As System.Windows.Forms.Button
    Friend WithEvents Button201 As System.Windows.Forms.Button
    Friend WithEvents Button210 As System.Windows.Forms.Button
    Friend WithEvents Button211 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown70 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label415 As System.Windows.Forms.Label
    Friend WithEvents Button208 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown69 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button205 As System.Windows.Forms.Button
    Friend WithEvents Button156 As System.Windows.Forms.Button
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox143 As System.Windows.Forms.CheckBox
    Friend WithEvents Button200 As System.Windows.Forms.Button
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents btnIP As System.Windows.Forms.Button
    Friend WithEvents txtIP As System.Windows.Forms.TextBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Button216 As System.Windows.Forms.Button
    Friend WithEvents Label412 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown65 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button204 As System.Windows.Forms.Button
    Friend WithEvents Label411 As System.Windows.Forms.Label
    Friend WithEvents Label410 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown64 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label409 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown63 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button203 As System.Windows.Forms.Button
    Friend WithEvents Button202 As System.Windows.Forms.Button
    Friend WithEvents Button146 As System.Windows.Forms.Button
    Friend WithEvents Button145 As System.Windows.Forms.Button
    Friend WithEvents Button144 As System.Windows.Forms.Button
    Friend WithEvents Button143 As System.Windows.Forms.Button
    Friend WithEvents Button141 As System.Windows.Forms.Button
    Friend WithEvents Button142 As System.Windows.Forms.Button
    Friend WithEvents CheckBox103 As System.Windows.Forms.CheckBox
    Friend WithEvents Button140 As System.Windows.Forms.Button
    Friend WithEvents Button139 As System.Windows.Forms.Button
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Button138 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown45 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button137 As System.Windows.Forms.Button
    Friend WithEvents Button136 As System.Windows.Forms.Button
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox44 As System.Windows.Forms.ComboBox
    Friend WithEvents Button131 As System.Windows.Forms.Button
    Friend WithEvents Button134 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown42 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button129 As System.Windows.Forms.Button
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Button123 As System.Windows.Forms.Button
    Friend WithEvents Button122 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker36 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents ComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents RichTextBox16 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox15 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox14 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox13 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox12 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox11 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox10 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox55 As System.Windows.Forms.GroupBox
    Friend WithEvents Button186 As System.Windows.Forms.Button
    Friend WithEvents Button153 As System.Windows.Forms.Button
    Friend WithEvents Button155 As System.Windows.Forms.Button
    Friend WithEvents Button154 As System.Windows.Forms.Button
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Button199 As System.Windows.Forms.Button
    Friend WithEvents GroupBox52 As System.Windows.Forms.GroupBox
    Friend WithEvents Label396 As System.Windows.Forms.Label
    Friend WithEvents Label395 As System.Windows.Forms.Label
    Friend WithEvents Label394 As System.Windows.Forms.Label
    Friend WithEvents Label393 As System.Windows.Forms.Label
    Friend WithEvents CheckBox129 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox130 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox131 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox132 As System.Windows.Forms.CheckBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents Button125 As System.Windows.Forms.Button
    Friend WithEvents Button127 As System.Windows.Forms.Button
    Friend WithEvents Button148 As System.Windows.Forms.Button
    Friend WithEvents Button149 As System.Windows.Forms.Button
    Friend WithEvents Button150 As System.Windows.Forms.Button
    Friend WithEvents Button151 As System.Windows.Forms.Button
    Friend WithEvents Button152 As System.Windows.Forms.Button
    Friend WithEvents Button157 As System.Windows.Forms.Button
    Friend WithEvents Button187 As System.Windows.Forms.Button
    Friend WithEvents Button188 As System.Windows.Forms.Button
    Friend WithEvents Button189 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button190 As System.Windows.Forms.Button
    Friend WithEvents Button191 As System.Windows.Forms.Button
    Friend WithEvents Button192 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox38 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker10 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker20 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker21 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker22 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker23 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker28 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker30 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker31 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker32 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker33 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label391 As System.Windows.Forms.Label
    Friend WithEvents Label392 As System.Windows.Forms.Label
    Friend WithEvents Label421 As System.Windows.Forms.Label
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents Label423 As System.Windows.Forms.Label
    Friend WithEvents Label424 As System.Windows.Forms.Label
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents Label432 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown33 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown34 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown35 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown36 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown37 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown38 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown46 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar12 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar14 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar16 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar17 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar18 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar6 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar7 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar8 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar9 As System.Windows.Forms.ProgressBar
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox7 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents VButton1 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VListBox1 As VIBlend.WinForms.Controls.vListBox

End Class

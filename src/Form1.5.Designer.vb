Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        HelpProvider1.SetShowHelp(Label350, CType(resources.GetObject("Label350.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label350, CType(resources.GetObject("Label350.ShowHelp1"), Boolean))
        resources.ApplyResources(Label351, "Label351")
        Label351.Name = "Label351"
        HelpProvider1.SetShowHelp(Label351, CType(resources.GetObject("Label351.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label351, CType(resources.GetObject("Label351.ShowHelp1"), Boolean))
        resources.ApplyResources(Label352, "Label352")
        Label352.Name = "Label352"
        HelpProvider1.SetShowHelp(Label352, CType(resources.GetObject("Label352.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label352, CType(resources.GetObject("Label352.ShowHelp1"), Boolean))
        resources.ApplyResources(Label353, "Label353")
        Label353.Name = "Label353"
        HelpProvider1.SetShowHelp(Label353, CType(resources.GetObject("Label353.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label353, CType(resources.GetObject("Label353.ShowHelp1"), Boolean))
        resources.ApplyResources(Label354, "Label354")
        Label354.Name = "Label354"
        HelpProvider1.SetShowHelp(Label354, CType(resources.GetObject("Label354.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label354, CType(resources.GetObject("Label354.ShowHelp1"), Boolean))
        resources.ApplyResources(Label286, "Label286")
        Label286.Name = "Label286"
        HelpProvider1.SetShowHelp(Label286, CType(resources.GetObject("Label286.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label286, CType(resources.GetObject("Label286.ShowHelp1"), Boolean))
        resources.ApplyResources(Label291, "Label291")
        Label291.Name = "Label291"
        HelpProvider1.SetShowHelp(Label291, CType(resources.GetObject("Label291.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label291, CType(resources.GetObject("Label291.ShowHelp1"), Boolean))
        resources.ApplyResources(Label296, "Label296")
        Label296.Name = "Label296"
        HelpProvider1.SetShowHelp(Label296, CType(resources.GetObject("Label296.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label296, CType(resources.GetObject("Label296.ShowHelp1"), Boolean))
        resources.ApplyResources(Label279, "Label279")
        Label279.Name = "Label279"
        HelpProvider1.SetShowHelp(Label279, CType(resources.GetObject("Label279.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label279, CType(resources.GetObject("Label279.ShowHelp1"), Boolean))
        resources.ApplyResources(Label285, "Label285")
        Label285.Name = "Label285"
        HelpProvider1.SetShowHelp(Label285, CType(resources.GetObject("Label285.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label285, CType(resources.GetObject("Label285.ShowHelp1"), Boolean))
        resources.ApplyResources(Label290, "Label290")
        Label290.Name = "Label290"
        HelpProvider1.SetShowHelp(Label290, CType(resources.GetObject("Label290.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label290, CType(resources.GetObject("Label290.ShowHelp1"), Boolean))
        resources.ApplyResources(Label295, "Label295")
        Label295.Name = "Label295"
        HelpProvider1.SetShowHelp(Label295, CType(resources.GetObject("Label295.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label295, CType(resources.GetObject("Label295.ShowHelp1"), Boolean))
        resources.ApplyResources(Label281, "Label281")
        Label281.Name = "Label281"
        HelpProvider1.SetShowHelp(Label281, CType(resources.GetObject("Label281.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label281, CType(resources.GetObject("Label281.ShowHelp1"), Boolean))
        resources.ApplyResources(Label284, "Label284")
        Label284.Name = "Label284"
        HelpProvider1.SetShowHelp(Label284, CType(resources.GetObject("Label284.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label284, CType(resources.GetObject("Label284.ShowHelp1"), Boolean))
        resources.ApplyResources(Label289, "Label289")
        Label289.Name = "Label289"
        HelpProvider1.SetShowHelp(Label289, CType(resources.GetObject("Label289.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label289, CType(resources.GetObject("Label289.ShowHelp1"), Boolean))
        resources.ApplyResources(Label294, "Label294")
        Label294.Name = "Label294"
        HelpProvider1.SetShowHelp(Label294, CType(resources.GetObject("Label294.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label294, CType(resources.GetObject("Label294.ShowHelp1"), Boolean))
        resources.ApplyResources(Label277, "Label277")
        Label277.Name = "Label277"
        HelpProvider1.SetShowHelp(Label277, CType(resources.GetObject("Label277.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label277, CType(resources.GetObject("Label277.ShowHelp1"), Boolean))
        resources.ApplyResources(Label283, "Label283")
        Label283.Name = "Label283"
        HelpProvider1.SetShowHelp(Label283, CType(resources.GetObject("Label283.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label283, CType(resources.GetObject("Label283.ShowHelp1"), Boolean))
        resources.ApplyResources(Label282, "Label282")
        Label282.Name = "Label282"
        HelpProvider1.SetShowHelp(Label282, CType(resources.GetObject("Label282.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label282, CType(resources.GetObject("Label282.ShowHelp1"), Boolean))
        resources.ApplyResources(Label288, "Label288")
        Label288.Name = "Label288"
        HelpProvider1.SetShowHelp(Label288, CType(resources.GetObject("Label288.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label288, CType(resources.GetObject("Label288.ShowHelp1"), Boolean))
        resources.ApplyResources(Label287, "Label287")
        Label287.Name = "Label287"
        HelpProvider1.SetShowHelp(Label287, CType(resources.GetObject("Label287.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label287, CType(resources.GetObject("Label287.ShowHelp1"), Boolean))
        resources.ApplyResources(Label293, "Label293")
        Label293.Name = "Label293"
        HelpProvider1.SetShowHelp(Label293, CType(resources.GetObject("Label293.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label293, CType(resources.GetObject("Label293.ShowHelp1"), Boolean))
        resources.ApplyResources(Label292, "Label292")
        Label292.Name = "Label292"
        HelpProvider1.SetShowHelp(Label292, CType(resources.GetObject("Label292.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label292, CType(resources.GetObject("Label292.ShowHelp1"), Boolean))
        resources.ApplyResources(Label280, "Label280")
        Label280.Name = "Label280"
        HelpProvider1.SetShowHelp(Label280, CType(resources.GetObject("Label280.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label280, CType(resources.GetObject("Label280.ShowHelp1"), Boolean))
        resources.ApplyResources(Label278, "Label278")
        Label278.Name = "Label278"
        HelpProvider1.SetShowHelp(Label278, CType(resources.GetObject("Label278.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label278, CType(resources.GetObject("Label278.ShowHelp1"), Boolean))
        VGroupBox4.BackColor = System.Drawing.Color.Transparent
        VGroupBox4.BorderColor = System.Drawing.SystemColors.Control
        VGroupBox4.Controls.Add(Me.Button114)
        VGroupBox4.Controls.Add(Me.Label48)
        VGroupBox4.Controls.Add(Me.Label87)
        VGroupBox4.Controls.Add(Me.Label28)
        VGroupBox4.Controls.Add(Me.Label42)
        VGroupBox4.Controls.Add(Me.Label86)
        VGroupBox4.Controls.Add(Me.Label49)
        resources.ApplyResources(VGroupBox4, "VGroupBox4")
        VGroupBox4.ForeColor = System.Drawing.Color.Black
        VGroupBox4.Name = "VGroupBox4"
        HelpProvider2.SetShowHelp(VGroupBox4, CType(resources.GetObject("VGroupBox4.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(VGroupBox4, CType(resources.GetObject("VGroupBox4.ShowHelp1"), Boolean))
        VGroupBox4.TabStop = False
        VGroupBox4.UseThemeBorderColor = True
        VGroupBox4.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.VISTABLUE
        resources.ApplyResources(Button114, "Button114")
        Button114.Name = "Button114"
        HelpProvider2.SetShowHelp(Button114, CType(resources.GetObject("Button114.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button114, CType(resources.GetObject("Button114.ShowHelp1"), Boolean))
        Button114.UseVisualStyleBackColor = True
        resources.ApplyResources(Label48, "Label48")
        Label48.Name = "Label48"
        HelpProvider1.SetShowHelp(Label48, CType(resources.GetObject("Label48.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label48, CType(resources.GetObject("Label48.ShowHelp1"), Boolean))
        resources.ApplyResources(Label87, "Label87")
        Label87.Name = "Label87"
        HelpProvider1.SetShowHelp(Label87, CType(resources.GetObject("Label87.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label87, CType(resources.GetObject("Label87.ShowHelp1"), Boolean))
        resources.ApplyResources(Label28, "Label28")
        Label28.Name = "Label28"
        HelpProvider1.SetShowHelp(Label28, CType(resources.GetObject("Label28.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label28, CType(resources.GetObject("Label28.ShowHelp1"), Boolean))
        resources.ApplyResources(Label42, "Label42")
        Label42.Name = "Label42"
        HelpProvider1.SetShowHelp(Label42, CType(resources.GetObject("Label42.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label42, CType(resources.GetObject("Label42.ShowHelp1"), Boolean))
        resources.ApplyResources(Label86, "Label86")
        Label86.Name = "Label86"
        HelpProvider1.SetShowHelp(Label86, CType(resources.GetObject("Label86.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label86, CType(resources.GetObject("Label86.ShowHelp1"), Boolean))
        resources.ApplyResources(Label49, "Label49")
        Label49.Name = "Label49"
        HelpProvider1.SetShowHelp(Label49, CType(resources.GetObject("Label49.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label49, CType(resources.GetObject("Label49.ShowHelp1"), Boolean))
        TabPage3.BackColor = System.Drawing.Color.White
        TabPage3.BackgroundImage = My.Resources.Resources.tlo_dosers66
        resources.ApplyResources(TabPage3, "TabPage3")
        TabPage3.Controls.Add(Me.GroupBox6)
        TabPage3.Controls.Add(Me.Label100)
        TabPage3.Controls.Add(Me.Label8)
        TabPage3.Name = "TabPage3"
        HelpProvider2.SetShowHelp(TabPage3, CType(resources.GetObject("TabPage3.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(TabPage3, CType(resources.GetObject("TabPage3.ShowHelp1"), Boolean))
        GroupBox6.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(GroupBox6, "GroupBox6")
        GroupBox6.Controls.Add(Me.Label390)
        GroupBox6.Controls.Add(Me.ComboBox52)
        GroupBox6.Controls.Add(Me.ComboBox53)
        GroupBox6.Controls.Add(Me.Label379)
        GroupBox6.Controls.Add(Me.Label175)
        GroupBox6.Controls.Add(Me.Label380)
        GroupBox6.Controls.Add(Me.NumericUpDown56)
        GroupBox6.Controls.Add(Me.NumericUpDown57)
        GroupBox6.Controls.Add(Me.Label381)
        GroupBox6.Controls.Add(Me.DateTimePicker38)
        GroupBox6.Controls.Add(Me.Label383)
        GroupBox6.Controls.Add(Me.DateTimePicker39)
        GroupBox6.Controls.Add(Me.Label385)
        GroupBox6.Controls.Add(Me.Label386)
        GroupBox6.Controls.Add(Me.Label387)
        GroupBox6.Controls.Add(Me.ComboBox54)
        GroupBox6.Controls.Add(Me.ComboBox55)
        GroupBox6.Controls.Add(Me.CheckBox123)
        GroupBox6.Controls.Add(Me.CheckBox124)
        GroupBox6.Controls.Add(Me.Button121)
        GroupBox6.Controls.Add(Me.TextBox21)
        GroupBox6.Controls.Add(Me.TextBox20)
        GroupBox6.Controls.Add(Me.Label264)
        GroupBox6.Controls.Add(Me.ComboBox37)
        GroupBox6.Controls.Add(Me.ComboBox36)
        GroupBox6.Controls.Add(Me.ComboBox35)
        GroupBox6.Controls.Add(Me.ComboBox34)
        GroupBox6.Controls.Add(Me.ComboBox33)
        GroupBox6.Controls.Add(Me.DateTimePicker5)
        GroupBox6.Controls.Add(Me.Label243)
        GroupBox6.Controls.Add(Me.Label244)
        GroupBox6.Controls.Add(Me.Label245)
        GroupBox6.Controls.Add(Me.Label246)
        GroupBox6.Controls.Add(Me.Label247)
        GroupBox6.Controls.Add(Me.Label131)
        GroupBox6.Controls.Add(Me.Button62)
        GroupBox6.Controls.Add(Me.Button61)
        GroupBox6.Controls.Add(Me.ProgressBar10)
        GroupBox6.Controls.Add(Me.CheckBox45)
        GroupBox6.Controls.Add(Me.RichTextBox6)
        GroupBox6.Controls.Add(Me.NumericUpDown24)
        GroupBox6.Controls.Add(Me.NumericUpDown23)
        GroupBox6.Controls.Add(Me.NumericUpDown7)
        GroupBox6.Controls.Add(Me.NumericUpDown3)
        GroupBox6.Controls.Add(Me.NumericUpDown2)
        GroupBox6.Controls.Add(Me.Button36)
        GroupBox6.Controls.Add(Me.Button35)
        GroupBox6.Controls.Add(Me.Label181)
        GroupBox6.Controls.Add(Me.DateTimePicker24)
        GroupBox6.Controls.Add(Me.Label180)
        GroupBox6.Controls.Add(Me.DateTimePicker13)
        GroupBox6.Controls.Add(Me.Label179)
        GroupBox6.Controls.Add(Me.DateTimePicker12)
        GroupBox6.Controls.Add(Me.Label178)
        GroupBox6.Controls.Add(Me.DateTimePicker9)
        GroupBox6.Controls.Add(Me.Label177)
        GroupBox6.Controls.Add(Me.DateTimePicker8)
        GroupBox6.Controls.Add(Me.Label33)
        GroupBox6.Controls.Add(Me.Label176)
        GroupBox6.Controls.Add(Me.Label174)
        GroupBox6.Controls.Add(Me.Label173)
        GroupBox6.Controls.Add(Me.Label172)
        GroupBox6.Controls.Add(Me.Label183)
        GroupBox6.Controls.Add(Me.Label79)
        GroupBox6.Controls.Add(Me.Label78)
        GroupBox6.Controls.Add(Me.Label77)
        GroupBox6.Controls.Add(Me.Label76)
        GroupBox6.Controls.Add(Me.Label44)
        GroupBox6.Controls.Add(Me.Label182)
        GroupBox6.Controls.Add(Me.Label171)
        GroupBox6.Controls.Add(Me.Label9)
        GroupBox6.Controls.Add(Me.ComboBox12)
        GroupBox6.Controls.Add(Me.ComboBox11)
        GroupBox6.Controls.Add(Me.ComboBox10)
        GroupBox6.Controls.Add(Me.ComboBox9)
        GroupBox6.Controls.Add(Me.ComboBox8)
        GroupBox6.Controls.Add(Me.CheckBox40)
        GroupBox6.Controls.Add(Me.CheckBox39)
        GroupBox6.Controls.Add(Me.CheckBox38)
        GroupBox6.Controls.Add(Me.CheckBox8)
        GroupBox6.Controls.Add(Me.CheckBox6)
        GroupBox6.Name = "GroupBox6"
        HelpProvider1.SetShowHelp(GroupBox6, CType(resources.GetObject("GroupBox6.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(GroupBox6, CType(resources.GetObject("GroupBox6.ShowHelp1"), Boolean))
        GroupBox6.TabStop = False
        resources.ApplyResources(Label390, "Label390")
        Label390.Name = "Label390"
        HelpProvider1.SetShowHelp(Label390, CType(resources.GetObject("Label390.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label390, CType(resources.GetObject("Label390.ShowHelp1"), Boolean))
        Me.ComboBox52.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(ComboBox52, "ComboBox52")
        ComboBox52.FormattingEnabled = True
        ComboBox52.Items.AddRange(New Object() {resources.GetString("ComboBox52.Items"), resources.GetString("ComboBox52.Items1")})
        ComboBox52.Name = "ComboBox52"
        HelpProvider1.SetShowHelp(ComboBox52, CType(resources.GetObject("ComboBox52.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(ComboBox52, CType(resources.GetObject("ComboBox52.ShowHelp1"), Boolean))
        Me.ComboBox53.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(ComboBox53, "ComboBox53")
        ComboBox53.FormattingEnabled = True
        ComboBox53.Items.AddRange(New Object() {resources.GetString("ComboBox53.Items"), resources.GetString("ComboBox53.Items1")})
        ComboBox53.Name = "ComboBox53"
        HelpProvider1.SetShowHelp(ComboBox53, CType(resources.GetObject("ComboBox53.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(ComboBox53, CType(resources.GetObject("ComboBox53.ShowHelp1"), Boolean))
        resources.ApplyResources(Label379, "Label379")
        Label379.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label379.Name = "Label379"
        HelpProvider1.SetShowHelp(Label379, CType(resources.GetObject("Label379.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label379, CType(resources.GetObject("Label379.ShowHelp1"), Boolean))
        resources.ApplyResources(Label175, "Label175")
        Label175.Name = "Label175"
        HelpProvider1.SetShowHelp(Label175, CType(resources.GetObject("Label175.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label175, CType(resources.GetObject("Label175.ShowHelp1"), Boolean))
        resources.ApplyResources(Label380, "Label380")
        Label380.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label380.Name = "Label380"
        HelpProvider1.SetShowHelp(Label380, CType(resources.GetObject("Label380.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label380, CType(resources.GetObject("Label380.ShowHelp1"), Boolean))
        NumericUpDown56.DecimalPlaces = 2
        resources.ApplyResources(NumericUpDown56, "NumericUpDown56")
        NumericUpDown56.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDown56.Maximum = New Decimal(New Integer() {6500, 0, 0, 0})
        NumericUpDown56.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDown56.Name = "NumericUpDown56"
        HelpProvider1.SetShowHelp(NumericUpDown56, CType(resources.GetObject("NumericUpDown56.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(NumericUpDown56, CType(resources.GetObject("NumericUpDown56.ShowHelp1"), Boolean))
        NumericUpDown56.Value = New Decimal(New Integer() {100, 0, 0, 0})
        NumericUpDown57.DecimalPlaces = 2
        resources.ApplyResources(NumericUpDown57, "NumericUpDown57")
        NumericUpDown57.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDown57.Maximum = New Decimal(New Integer() {6500, 0, 0, 0})
        NumericUpDown57.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDown57.Name = "NumericUpDown57"
        HelpProvider1.SetShowHelp(NumericUpDown57, CType(resources.GetObject("NumericUpDown57.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(NumericUpDown57, CType(resources.GetObject("NumericUpDown57.ShowHelp1"), Boolean))
        NumericUpDown57.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Label381, "Label381")
        Label381.Name = "Label381"
        HelpProvider1.SetShowHelp(Label381, CType(resources.GetObject("Label381.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label381, CType(resources.GetObject("Label381.ShowHelp1"), Boolean))
        resources.ApplyResources(DateTimePicker38, "DateTimePicker38")
        DateTimePicker38.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        DateTimePicker38.Name = "DateTimePicker38"
        HelpProvider1.SetShowHelp(DateTimePicker38, CType(resources.GetObject("DateTimePicker38.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(DateTimePicker38, CType(resources.GetObject("DateTimePicker38.ShowHelp1"), Boolean))
        DateTimePicker38.ShowUpDown = True
        DateTimePicker38.Value = New Date(2013, 12, 8, 9, 40, 0, 0)
        resources.ApplyResources(Label383, "Label383")
        Label383.Name = "Label383"
        HelpProvider1.SetShowHelp(Label383, CType(resources.GetObject("Label383.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label383, CType(resources.GetObject("Label383.ShowHelp1"), Boolean))
        resources.ApplyResources(DateTimePicker39, "DateTimePicker39")
        DateTimePicker39.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        DateTimePicker39.Name = "DateTimePicker39"
        HelpProvider1.SetShowHelp(DateTimePicker39, CType(resources.GetObject("DateTimePicker39.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(DateTimePicker39, CType(resources.GetObject("DateTimePicker39.ShowHelp1"), Boolean))
        DateTimePicker39.ShowUpDown = True
        DateTimePicker39.Value = New Date(2012, 11, 6, 9, 30, 0, 0)
        resources.ApplyResources(Label385, "Label385")
        Label385.Name = "Label385"
        HelpProvider1.SetShowHelp(Label385, CType(resources.GetObject("Label385.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label385, CType(resources.GetObject("Label385.ShowHelp1"), Boolean))
        resources.ApplyResources(Label386, "Label386")
        Label386.Name = "Label386"
        HelpProvider1.SetShowHelp(Label386, CType(resources.GetObject("Label386.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label386, CType(resources.GetObject("Label386.ShowHelp1"), Boolean))
        resources.ApplyResources(Label387, "Label387")
        Label387.Name = "Label387"
        HelpProvider1.SetShowHelp(Label387, CType(resources.GetObject("Label387.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label387, CType(resources.GetObject("Label387.ShowHelp1"), Boolean))
        Me.ComboBox54.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(ComboBox54, "ComboBox54")
        ComboBox54.FormattingEnabled = True
        ComboBox54.Items.AddRange(New Object() {resources.GetString("ComboBox54.Items"), resources.GetString("ComboBox54.Items1"), resources.GetString("ComboBox54.Items2"), resources.GetString("ComboBox54.Items3"), resources.GetString("ComboBox54.Items4"), resources.GetString("ComboBox54.Items5"), resources.GetString("ComboBox54.Items6"), resources.GetString("ComboBox54.Items7")})
        ComboBox54.Name = "ComboBox54"
        HelpProvider1.SetShowHelp(ComboBox54, CType(resources.GetObject("ComboBox54.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(ComboBox54, CType(resources.GetObject("ComboBox54.ShowHelp1"), Boolean))
        Me.ComboBox55.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(ComboBox55, "ComboBox55")
        ComboBox55.FormattingEnabled = True
        ComboBox55.Items.AddRange(New Object() {resources.GetString("ComboBox55.Items"), resources.GetString("ComboBox55.Items1"), resources.GetString("ComboBox55.Items2"), resources.GetString("ComboBox55.Items3"), resources.GetString("ComboBox55.Items4"), resources.GetString("ComboBox55.Items5"), resources.GetString("ComboBox55.Items6"), resources.GetString("ComboBox55.Items7")})
        ComboBox55.Name = "ComboBox55"
        HelpProvider1.SetShowHelp(ComboBox55, CType(resources.GetObject("ComboBox55.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(ComboBox55, CType(resources.GetObject("ComboBox55.ShowHelp1"), Boolean))
        resources.ApplyResources(CheckBox123, "CheckBox123")
        CheckBox123.Name = "CheckBox123"
        HelpProvider2.SetShowHelp(CheckBox123, CType(resources.GetObject("CheckBox123.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox123, CType(resources.GetObject("CheckBox123.ShowHelp1"), Boolean))
        CheckBox123.UseVisualStyleBackColor = True
        resources.ApplyResources(CheckBox124, "CheckBox124")
        CheckBox124.Name = "CheckBox124"
        HelpProvider2.SetShowHelp(CheckBox124, CType(resources.GetObject("CheckBox124.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox124, CType(resources.GetObject("CheckBox124.ShowHelp1"), Boolean))
        CheckBox124.UseVisualStyleBackColor = True
        resources.ApplyResources(Button121, "Button121")
        Button121.Name = "Button121"
        HelpProvider2.SetShowHelp(Button121, CType(resources.GetObject("Button121.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button121, CType(resources.GetObject("Button121.ShowHelp1"), Boolean))
        Button121.UseVisualStyleBackColor = True
        resources.ApplyResources(TextBox21, "TextBox21")
        TextBox21.Name = "TextBox21"
        HelpProvider1.SetShowHelp(TextBox21, CType(resources.GetObject("TextBox21.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(TextBox21, CType(resources.GetObject("TextBox21.ShowHelp1"), Boolean))
        resources.ApplyResources(TextBox20, "TextBox20")
        TextBox20.Name = "TextBox20"
        HelpProvider1.SetShowHelp(TextBox20, CType(resources.GetObject("TextBox20.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(TextBox20, CType(resources.GetObject("TextBox20.ShowHelp1"), Boolean))
        resources.ApplyResources(Label264, "Label264")
        Label264.Name = "Label264"
        HelpProvider1.SetShowHelp(Label264, CType(resources.GetObject("Label264.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label264, CType(resources.GetObject("Label264.ShowHelp1"), Boolean))
        Me.ComboBox37.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(ComboBox37, "ComboBox37")
        ComboBox37.FormattingEnabled = True
        ComboBox37.Items.AddRange(New Object() {resources.GetString("ComboBox37.Items"), resources.GetString("ComboBox37.Items1")})
        ComboBox37.Name = "ComboBox37"
        HelpProvider1.SetShowHelp(ComboBox37, CType(resources.GetObject("ComboBox37.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(ComboBox37, CType(resources.GetObject("ComboBox37.ShowHelp1"), Boolean))
        Me.ComboBox36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(ComboBox36, "ComboBox36")
        ComboBox36.FormattingEnabled = True
        ComboBox36.Items.AddRange(New Object() {resources.GetString("ComboBox36.Items"), resources.GetString("ComboBox36.Items1")})
        ComboBox36.Name = "ComboBox36"
        HelpProvider1.SetShowHelp(ComboBox36, CType(resources.GetObject("ComboBox36.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(ComboBox36, CType(resources.GetObject("ComboBox36.ShowHelp1"), Boolean))
        Me.ComboBox35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(ComboBox35, "ComboBox35")
        ComboBox35.FormattingEnabled = True
        ComboBox35.Items.AddRange(New Object() {resources.GetString("ComboBox35.Items"), resources.GetString("ComboBox35.Items1")})
        ComboBox35.Name = "ComboBox35"
        HelpProvider1.SetShowHelp(ComboBox35, CType(resources.GetObject("ComboBox35.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(ComboBox35, CType(resources.GetObject("ComboBox35.ShowHelp1"), Boolean))
        Me.ComboBox34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(ComboBox34, "ComboBox34")
        ComboBox34.FormattingEnabled = True
        ComboBox34.Items.AddRange(New Object() {resources.GetString("ComboBox34.Items"), resources.GetString("ComboBox34.Items1")})
        ComboBox34.Name = "ComboBox34"
        HelpProvider1.SetShowHelp(ComboBox34, CType(resources.GetObject("ComboBox34.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(ComboBox34, CType(resources.GetObject("ComboBox34.ShowHelp1"), Boolean))
        Me.ComboBox33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(ComboBox33, "ComboBox33")
        ComboBox33.FormattingEnabled = True
        ComboBox33.Items.AddRange(New Object() {resources.GetString("ComboBox33.Items"), resources.GetString("ComboBox33.Items1")})
        ComboBox33.Name = "ComboBox33"
        HelpProvider1.SetShowHelp(ComboBox33, CType(resources.GetObject("ComboBox33.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(ComboBox33, CType(resources.GetObject("ComboBox33.ShowHelp1"), Boolean))
        resources.ApplyResources(DateTimePicker5, "DateTimePicker5")
        DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        DateTimePicker5.Name = "DateTimePicker5"
        HelpProvider1.SetShowHelp(DateTimePicker5, CType(resources.GetObject("DateTimePicker5.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(DateTimePicker5, CType(resources.GetObject("DateTimePicker5.ShowHelp1"), Boolean))
        resources.ApplyResources(Label243, "Label243")
        Label243.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label243.Name = "Label243"
        HelpProvider1.SetShowHelp(Label243, CType(resources.GetObject("Label243.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label243, CType(resources.GetObject("Label243.ShowHelp1"), Boolean))
        resources.ApplyResources(Label244, "Label244")
        Label244.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label244.Name = "Label244"
        HelpProvider1.SetShowHelp(Label244, CType(resources.GetObject("Label244.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label244, CType(resources.GetObject("Label244.ShowHelp1"), Boolean))
        resources.ApplyResources(Label245, "Label245")
        Label245.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label245.Name = "Label245"
        HelpProvider1.SetShowHelp(Label245, CType(resources.GetObject("Label245.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label245, CType(resources.GetObject("Label245.ShowHelp1"), Boolean))
        resources.ApplyResources(Label246, "Label246")
        Label246.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label246.Name = "Label246"
        HelpProvider1.SetShowHelp(Label246, CType(resources.GetObject("Label246.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label246, CType(resources.GetObject("Label246.ShowHelp1"), Boolean))
        resources.ApplyResources(Label247, "Label247")
        Label247.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Label247.Name = "Label247"
        HelpProvider1.SetShowHelp(Label247, CType(resources.GetObject("Label247.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label247, CType(resources.GetObject("Label247.ShowHelp1"), Boolean))
        resources.ApplyResources(Label131, "Label131")
        Label131.Name = "Label131"
        HelpProvider1.SetShowHelp(Label131, CType(resources.GetObject("Label131.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label131, CType(resources.GetObject("Label131.ShowHelp1"), Boolean))
        resources.ApplyResources(Button62, "Button62")
        Button62.Name = "Button62"
        HelpProvider2.SetShowHelp(Button62, CType(resources.GetObject("Button62.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button62, CType(resources.GetObject("Button62.ShowHelp1"), Boolean))
        Button62.UseVisualStyleBackColor = True
        resources.ApplyResources(Button61, "Button61")
        Button61.Name = "Button61"
        HelpProvider2.SetShowHelp(Button61, CType(resources.GetObject("Button61.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button61, CType(resources.GetObject("Button61.ShowHelp1"), Boolean))
        Button61.UseVisualStyleBackColor = True
        resources.ApplyResources(ProgressBar10, "ProgressBar10")
        ProgressBar10.Name = "ProgressBar10"
        HelpProvider2.SetShowHelp(ProgressBar10, CType(resources.GetObject("ProgressBar10.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(ProgressBar10, CType(resources.GetObject("ProgressBar10.ShowHelp1"), Boolean))
        resources.ApplyResources(RichTextBox6, "RichTextBox6")
        RichTextBox6.Name = "RichTextBox6"
        HelpProvider1.SetShowHelp(RichTextBox6, CType(resources.GetObject("RichTextBox6.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(RichTextBox6, CType(resources.GetObject("RichTextBox6.ShowHelp1"), Boolean))
        NumericUpDown24.DecimalPlaces = 2
        resources.ApplyResources(NumericUpDown24, "NumericUpDown24")
        NumericUpDown24.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDown24.Maximum = New Decimal(New Integer() {6500, 0, 0, 0})
        NumericUpDown24.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDown24.Name = "NumericUpDown24"
        HelpProvider1.SetShowHelp(NumericUpDown24, CType(resources.GetObject("NumericUpDown24.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(NumericUpDown24, CType(resources.GetObject("NumericUpDown24.ShowHelp1"), Boolean))
        NumericUpDown24.Value = New Decimal(New Integer() {100, 0, 0, 0})
        NumericUpDown23.DecimalPlaces = 2
        resources.ApplyResources(NumericUpDown23, "NumericUpDown23")
        NumericUpDown23.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDown23.Maximum = New Decimal(New Integer() {6500, 0, 0, 0})
        NumericUpDown23.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDown23.Name = "NumericUpDown23"
        HelpProvider1.SetShowHelp(NumericUpDown23, CType(resources.GetObject("NumericUpDown23.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(NumericUpDown23, CType(resources.GetObject("NumericUpDown23.ShowHelp1"), Boolean))
        NumericUpDown23.Value = New Decimal(New Integer() {100, 0, 0, 0})
        NumericUpDown7.DecimalPlaces = 2
        resources.ApplyResources(NumericUpDown7, "NumericUpDown7")
        NumericUpDown7.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDown7.Maximum = New Decimal(New Integer() {6500, 0, 0, 0})
        NumericUpDown7.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDown7.Name = "NumericUpDown7"
        HelpProvider1.SetShowHelp(NumericUpDown7, CType(resources.GetObject("NumericUpDown7.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(NumericUpDown7, CType(resources.GetObject("NumericUpDown7.ShowHelp1"), Boolean))
        NumericUpDown7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        NumericUpDown3.DecimalPlaces = 2
        resources.ApplyResources(NumericUpDown3, "NumericUpDown3")
        NumericUpDown3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDown3.Maximum = New Decimal(New Integer() {6500, 0, 0, 0})
        NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDown3.Name = "NumericUpDown3"
        HelpProvider1.SetShowHelp(NumericUpDown3, CType(resources.GetObject("NumericUpDown3.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(NumericUpDown3, CType(resources.GetObject("NumericUpDown3.ShowHelp1"), Boolean))
        NumericUpDown3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        NumericUpDown2.DecimalPlaces = 1
        resources.ApplyResources(NumericUpDown2, "NumericUpDown2")
        NumericUpDown2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDown2.Maximum = New Decimal(New Integer() {6500, 0, 0, 0})
        NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDown2.Name = "NumericUpDown2"
        HelpProvider1.SetShowHelp(NumericUpDown2, CType(resources.GetObject("NumericUpDown2.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(NumericUpDown2, CType(resources.GetObject("NumericUpDown2.ShowHelp1"), Boolean))
        NumericUpDown2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Button36, "Button36")
        Button36.Name = "Button36"
        HelpProvider2.SetShowHelp(Button36, CType(resources.GetObject("Button36.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button36, CType(resources.GetObject("Button36.ShowHelp1"), Boolean))
        Button36.UseVisualStyleBackColor = True
        resources.ApplyResources(Button35, "Button35")
        Button35.Name = "Button35"
        HelpProvider2.SetShowHelp(Button35, CType(resources.GetObject("Button35.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button35, CType(resources.GetObject("Button35.ShowHelp1"), Boolean))
        Button35.UseVisualStyleBackColor = True
        resources.ApplyResources(Label181, "Label181")
        Label181.Name = "Label181"
        HelpProvider1.SetShowHelp(Label181, CType(resources.GetObject("Label181.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label181, CType(resources.GetObject("Label181.ShowHelp1"), Boolean))
        resources.ApplyResources(DateTimePicker24, "DateTimePicker24")
        DateTimePicker24.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        DateTimePicker24.Name = "DateTimePicker24"
        HelpProvider1.SetShowHelp(DateTimePicker24, CType(resources.GetObject("DateTimePicker24.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(DateTimePicker24, CType(resources.GetObject("DateTimePicker24.ShowHelp1"), Boolean))
        DateTimePicker24.ShowUpDown = True
        DateTimePicker24.Value = New Date(2013, 12, 8, 9, 40, 0, 0)
        resources.ApplyResources(Label180, "Label180")
        Label180.Name = "Label180"
        HelpProvider1.SetShowHelp(Label180, CType(resources.GetObject("Label180.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label180, CType(resources.GetObject("Label180.ShowHelp1"), Boolean))
        resources.ApplyResources(DateTimePicker13, "DateTimePicker13")
        DateTimePicker13.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        DateTimePicker13.Name = "DateTimePicker13"
        HelpProvider1.SetShowHelp(DateTimePicker13, CType(resources.GetObject("DateTimePicker13.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(DateTimePicker13, CType(resources.GetObject("DateTimePicker13.ShowHelp1"), Boolean))
        DateTimePicker13.ShowUpDown = True
    End Sub
End Class

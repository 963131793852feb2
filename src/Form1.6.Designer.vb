Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.DateTimePicker13.Value = New Date(2012, 11, 6, 9, 30, 0, 0)
        resources.ApplyResources(Me.Label179, "Label179")
        Me.Label179.Name = "Label179"
        Me.HelpProvider1.SetShowHelp(Me.Label179, CType(resources.GetObject("Label179.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label179, CType(resources.GetObject("Label179.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker12, "DateTimePicker12")
        Me.DateTimePicker12.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker12.Name = "DateTimePicker12"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker12, CType(resources.GetObject("DateTimePicker12.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker12, CType(resources.GetObject("DateTimePicker12.ShowHelp1"), Boolean))
        Me.DateTimePicker12.ShowUpDown = True
        Me.DateTimePicker12.Value = New Date(2012, 11, 22, 9, 20, 0, 0)
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.Name = "Label178"
        Me.HelpProvider1.SetShowHelp(Me.Label178, CType(resources.GetObject("Label178.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label178, CType(resources.GetObject("Label178.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker9, "DateTimePicker9")
        Me.DateTimePicker9.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker9.Name = "DateTimePicker9"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker9, CType(resources.GetObject("DateTimePicker9.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker9, CType(resources.GetObject("DateTimePicker9.ShowHelp1"), Boolean))
        Me.DateTimePicker9.ShowUpDown = True
        Me.DateTimePicker9.Value = New Date(2009, 11, 29, 9, 10, 0, 0)
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.Name = "Label177"
        Me.HelpProvider1.SetShowHelp(Me.Label177, CType(resources.GetObject("Label177.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label177, CType(resources.GetObject("Label177.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker8, "DateTimePicker8")
        Me.DateTimePicker8.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker8.Name = "DateTimePicker8"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker8, CType(resources.GetObject("DateTimePicker8.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker8, CType(resources.GetObject("DateTimePicker8.ShowHelp1"), Boolean))
        Me.DateTimePicker8.ShowUpDown = True
        Me.DateTimePicker8.Value = New Date(2014, 4, 6, 9, 0, 0, 0)
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        Me.HelpProvider1.SetShowHelp(Me.Label33, CType(resources.GetObject("Label33.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label33, CType(resources.GetObject("Label33.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.Name = "Label176"
        Me.HelpProvider1.SetShowHelp(Me.Label176, CType(resources.GetObject("Label176.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label176, CType(resources.GetObject("Label176.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label174, "Label174")
        Me.Label174.Name = "Label174"
        Me.HelpProvider1.SetShowHelp(Me.Label174, CType(resources.GetObject("Label174.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label174, CType(resources.GetObject("Label174.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.Name = "Label173"
        Me.HelpProvider1.SetShowHelp(Me.Label173, CType(resources.GetObject("Label173.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label173, CType(resources.GetObject("Label173.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label172, "Label172")
        Me.Label172.Name = "Label172"
        Me.HelpProvider1.SetShowHelp(Me.Label172, CType(resources.GetObject("Label172.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label172, CType(resources.GetObject("Label172.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label183, "Label183")
        Me.Label183.Name = "Label183"
        Me.HelpProvider1.SetShowHelp(Me.Label183, CType(resources.GetObject("Label183.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label183, CType(resources.GetObject("Label183.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.Name = "Label79"
        Me.HelpProvider1.SetShowHelp(Me.Label79, CType(resources.GetObject("Label79.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label79, CType(resources.GetObject("Label79.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.Name = "Label78"
        Me.HelpProvider1.SetShowHelp(Me.Label78, CType(resources.GetObject("Label78.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label78, CType(resources.GetObject("Label78.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.Name = "Label77"
        Me.HelpProvider1.SetShowHelp(Me.Label77, CType(resources.GetObject("Label77.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label77, CType(resources.GetObject("Label77.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.Name = "Label76"
        Me.HelpProvider1.SetShowHelp(Me.Label76, CType(resources.GetObject("Label76.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label76, CType(resources.GetObject("Label76.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        Me.HelpProvider1.SetShowHelp(Me.Label44, CType(resources.GetObject("Label44.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label44, CType(resources.GetObject("Label44.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label182, "Label182")
        Me.Label182.Name = "Label182"
        Me.HelpProvider1.SetShowHelp(Me.Label182, CType(resources.GetObject("Label182.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label182, CType(resources.GetObject("Label182.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label171, "Label171")
        Me.Label171.Name = "Label171"
        Me.HelpProvider1.SetShowHelp(Me.Label171, CType(resources.GetObject("Label171.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label171, CType(resources.GetObject("Label171.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        Me.HelpProvider1.SetShowHelp(Me.Label9, CType(resources.GetObject("Label9.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label9, CType(resources.GetObject("Label9.ShowHelp1"), Boolean))
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox12, "ComboBox12")
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {resources.GetString("ComboBox12.Items"), resources.GetString("ComboBox12.Items1"), resources.GetString("ComboBox12.Items2"), resources.GetString("ComboBox12.Items3"), resources.GetString("ComboBox12.Items4"), resources.GetString("ComboBox12.Items5"), resources.GetString("ComboBox12.Items6"), resources.GetString("ComboBox12.Items7")})
        Me.ComboBox12.Name = "ComboBox12"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox12, CType(resources.GetObject("ComboBox12.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox12, CType(resources.GetObject("ComboBox12.ShowHelp1"), Boolean))
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox11, "ComboBox11")
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {resources.GetString("ComboBox11.Items"), resources.GetString("ComboBox11.Items1"), resources.GetString("ComboBox11.Items2"), resources.GetString("ComboBox11.Items3"), resources.GetString("ComboBox11.Items4"), resources.GetString("ComboBox11.Items5"), resources.GetString("ComboBox11.Items6"), resources.GetString("ComboBox11.Items7"), resources.GetString("ComboBox11.Items8")})
        Me.ComboBox11.Name = "ComboBox11"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox11, CType(resources.GetObject("ComboBox11.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox11, CType(resources.GetObject("ComboBox11.ShowHelp1"), Boolean))
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox10, "ComboBox10")
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {resources.GetString("ComboBox10.Items"), resources.GetString("ComboBox10.Items1"), resources.GetString("ComboBox10.Items2"), resources.GetString("ComboBox10.Items3"), resources.GetString("ComboBox10.Items4"), resources.GetString("ComboBox10.Items5"), resources.GetString("ComboBox10.Items6"), resources.GetString("ComboBox10.Items7")})
        Me.ComboBox10.Name = "ComboBox10"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox10, CType(resources.GetObject("ComboBox10.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox10, CType(resources.GetObject("ComboBox10.ShowHelp1"), Boolean))
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox9, "ComboBox9")
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {resources.GetString("ComboBox9.Items"), resources.GetString("ComboBox9.Items1"), resources.GetString("ComboBox9.Items2"), resources.GetString("ComboBox9.Items3"), resources.GetString("ComboBox9.Items4"), resources.GetString("ComboBox9.Items5"), resources.GetString("ComboBox9.Items6"), resources.GetString("ComboBox9.Items7")})
        Me.ComboBox9.Name = "ComboBox9"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox9, CType(resources.GetObject("ComboBox9.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox9, CType(resources.GetObject("ComboBox9.ShowHelp1"), Boolean))
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {resources.GetString("ComboBox8.Items"), resources.GetString("ComboBox8.Items1"), resources.GetString("ComboBox8.Items2"), resources.GetString("ComboBox8.Items3"), resources.GetString("ComboBox8.Items4"), resources.GetString("ComboBox8.Items5"), resources.GetString("ComboBox8.Items6"), resources.GetString("ComboBox8.Items7")})
        Me.ComboBox8.Name = "ComboBox8"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox8, CType(resources.GetObject("ComboBox8.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox8, CType(resources.GetObject("ComboBox8.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox40, "CheckBox40")
        Me.CheckBox40.Name = "CheckBox40"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox40, CType(resources.GetObject("CheckBox40.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox40, CType(resources.GetObject("CheckBox40.ShowHelp1"), Boolean))
        Me.CheckBox40.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox39, "CheckBox39")
        Me.CheckBox39.Name = "CheckBox39"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox39, CType(resources.GetObject("CheckBox39.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox39, CType(resources.GetObject("CheckBox39.ShowHelp1"), Boolean))
        Me.CheckBox39.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox38, "CheckBox38")
        Me.CheckBox38.Name = "CheckBox38"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox38, CType(resources.GetObject("CheckBox38.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox38, CType(resources.GetObject("CheckBox38.ShowHelp1"), Boolean))
        Me.CheckBox38.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.Name = "CheckBox8"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox8, CType(resources.GetObject("CheckBox8.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox8, CType(resources.GetObject("CheckBox8.ShowHelp1"), Boolean))
        Me.CheckBox8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.Name = "CheckBox6"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox6, CType(resources.GetObject("CheckBox6.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox6, CType(resources.GetObject("CheckBox6.ShowHelp1"), Boolean))
        Me.CheckBox6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.Name = "Label100"
        Me.HelpProvider1.SetShowHelp(Me.Label100, CType(resources.GetObject("Label100.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label100, CType(resources.GetObject("Label100.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        Me.HelpProvider1.SetShowHelp(Me.Label8, CType(resources.GetObject("Label8.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label8, CType(resources.GetObject("Label8.ShowHelp1"), Boolean))
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.BackgroundImage = My.Resources.Resources.tlo_dosers66
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Controls.Add(Me.GroupBox27)
        Me.TabPage5.Name = "TabPage5"
        Me.HelpProvider2.SetShowHelp(Me.TabPage5, CType(resources.GetObject("TabPage5.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TabPage5, CType(resources.GetObject("TabPage5.ShowHelp1"), Boolean))
        Me.GroupBox27.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox27.BackgroundImage = My.Resources.Resources.tlo_dosers66
        resources.ApplyResources(Me.GroupBox27, "GroupBox27")
        Me.GroupBox27.Controls.Add(Me.GroupBox50)
        Me.GroupBox27.Controls.Add(Me.GroupBox41)
        Me.GroupBox27.Controls.Add(Me.GroupBox51)
        Me.GroupBox27.Controls.Add(Me.GroupBox39)
        Me.GroupBox27.Controls.Add(Me.GroupBox37)
        Me.GroupBox27.Controls.Add(Me.GroupBox34)
        Me.GroupBox27.Controls.Add(Me.GroupBox31)
        Me.GroupBox27.Controls.Add(Me.GroupBox30)
        Me.GroupBox27.Controls.Add(Me.GroupBox29)
        Me.GroupBox27.Name = "GroupBox27"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox27, CType(resources.GetObject("GroupBox27.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox27, CType(resources.GetObject("GroupBox27.ShowHelp1"), Boolean))
        Me.GroupBox27.TabStop = False
        Me.GroupBox50.Controls.Add(Me.Button176)
        Me.GroupBox50.Controls.Add(Me.Button177)
        Me.GroupBox50.Controls.Add(Me.Label375)
        Me.GroupBox50.Controls.Add(Me.CheckBox107)
        Me.GroupBox50.Controls.Add(Me.CheckBox108)
        Me.GroupBox50.Controls.Add(Me.CheckBox109)
        Me.GroupBox50.Controls.Add(Me.CheckBox110)
        Me.GroupBox50.Controls.Add(Me.CheckBox111)
        Me.GroupBox50.Controls.Add(Me.CheckBox112)
        Me.GroupBox50.Controls.Add(Me.CheckBox113)
        Me.GroupBox50.Controls.Add(Me.CheckBox114)
        Me.GroupBox50.Controls.Add(Me.Label376)
        resources.ApplyResources(Me.GroupBox50, "GroupBox50")
        Me.GroupBox50.Name = "GroupBox50"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox50, CType(resources.GetObject("GroupBox50.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox50, CType(resources.GetObject("GroupBox50.ShowHelp1"), Boolean))
        Me.GroupBox50.TabStop = False
        resources.ApplyResources(Me.Button176, "Button176")
        Me.Button176.Name = "Button176"
        Me.HelpProvider2.SetShowHelp(Me.Button176, CType(resources.GetObject("Button176.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button176, CType(resources.GetObject("Button176.ShowHelp1"), Boolean))
        Me.Button176.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button177, "Button177")
        Me.Button177.Name = "Button177"
        Me.HelpProvider2.SetShowHelp(Me.Button177, CType(resources.GetObject("Button177.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button177, CType(resources.GetObject("Button177.ShowHelp1"), Boolean))
        Me.Button177.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label375, "Label375")
        Me.Label375.Name = "Label375"
        Me.HelpProvider1.SetShowHelp(Me.Label375, CType(resources.GetObject("Label375.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label375, CType(resources.GetObject("Label375.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox107, "CheckBox107")
        Me.CheckBox107.Name = "CheckBox107"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox107, CType(resources.GetObject("CheckBox107.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox107, CType(resources.GetObject("CheckBox107.ShowHelp1"), Boolean))
        Me.CheckBox107.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox108, "CheckBox108")
        Me.CheckBox108.Name = "CheckBox108"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox108, CType(resources.GetObject("CheckBox108.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox108, CType(resources.GetObject("CheckBox108.ShowHelp1"), Boolean))
        Me.CheckBox108.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox109, "CheckBox109")
        Me.CheckBox109.Name = "CheckBox109"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox109, CType(resources.GetObject("CheckBox109.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox109, CType(resources.GetObject("CheckBox109.ShowHelp1"), Boolean))
        Me.CheckBox109.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox110, "CheckBox110")
        Me.CheckBox110.Name = "CheckBox110"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox110, CType(resources.GetObject("CheckBox110.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox110, CType(resources.GetObject("CheckBox110.ShowHelp1"), Boolean))
        Me.CheckBox110.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox111, "CheckBox111")
        Me.CheckBox111.Name = "CheckBox111"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox111, CType(resources.GetObject("CheckBox111.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox111, CType(resources.GetObject("CheckBox111.ShowHelp1"), Boolean))
        Me.CheckBox111.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox112, "CheckBox112")
        Me.CheckBox112.Name = "CheckBox112"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox112, CType(resources.GetObject("CheckBox112.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox112, CType(resources.GetObject("CheckBox112.ShowHelp1"), Boolean))
        Me.CheckBox112.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox113, "CheckBox113")
        Me.CheckBox113.Name = "CheckBox113"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox113, CType(resources.GetObject("CheckBox113.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox113, CType(resources.GetObject("CheckBox113.ShowHelp1"), Boolean))
        Me.CheckBox113.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox114, "CheckBox114")
        Me.CheckBox114.Name = "CheckBox114"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox114, CType(resources.GetObject("CheckBox114.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox114, CType(resources.GetObject("CheckBox114.ShowHelp1"), Boolean))
        Me.CheckBox114.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label376, "Label376")
        Me.Label376.Name = "Label376"
        Me.HelpProvider1.SetShowHelp(Me.Label376, CType(resources.GetObject("Label376.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label376, CType(resources.GetObject("Label376.ShowHelp1"), Boolean))
        Me.GroupBox41.Controls.Add(Me.Button116)
        Me.GroupBox41.Controls.Add(Me.Label323)
        Me.GroupBox41.Controls.Add(Me.NumericUpDown41)
        Me.GroupBox41.Controls.Add(Me.Label322)
        Me.GroupBox41.Controls.Add(Me.Label321)
        Me.GroupBox41.Controls.Add(Me.ComboBox42)
        resources.ApplyResources(Me.GroupBox41, "GroupBox41")
        Me.GroupBox41.Name = "GroupBox41"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox41, CType(resources.GetObject("GroupBox41.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox41, CType(resources.GetObject("GroupBox41.ShowHelp1"), Boolean))
        Me.GroupBox41.TabStop = False
        resources.ApplyResources(Me.Button116, "Button116")
        Me.Button116.Name = "Button116"
        Me.HelpProvider2.SetShowHelp(Me.Button116, CType(resources.GetObject("Button116.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button116, CType(resources.GetObject("Button116.ShowHelp1"), Boolean))
        Me.Button116.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label323, "Label323")
        Me.Label323.Name = "Label323"
        Me.HelpProvider1.SetShowHelp(Me.Label323, CType(resources.GetObject("Label323.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label323, CType(resources.GetObject("Label323.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown41, "NumericUpDown41")
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown41, CType(resources.GetObject("NumericUpDown41.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown41, CType(resources.GetObject("NumericUpDown41.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label322, "Label322")
        Me.Label322.Name = "Label322"
        Me.HelpProvider1.SetShowHelp(Me.Label322, CType(resources.GetObject("Label322.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label322, CType(resources.GetObject("Label322.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label321, "Label321")
        Me.Label321.Name = "Label321"
        Me.HelpProvider1.SetShowHelp(Me.Label321, CType(resources.GetObject("Label321.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label321, CType(resources.GetObject("Label321.ShowHelp1"), Boolean))
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {resources.GetString("ComboBox42.Items"), resources.GetString("ComboBox42.Items1"), resources.GetString("ComboBox42.Items2"), resources.GetString("ComboBox42.Items3"), resources.GetString("ComboBox42.Items4"), resources.GetString("ComboBox42.Items5"), resources.GetString("ComboBox42.Items6")})
        resources.ApplyResources(Me.ComboBox42, "ComboBox42")
        Me.ComboBox42.Name = "ComboBox42"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox42, CType(resources.GetObject("ComboBox42.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox42, CType(resources.GetObject("ComboBox42.ShowHelp1"), Boolean))
        Me.GroupBox51.Controls.Add(Me.Button178)
        Me.GroupBox51.Controls.Add(Me.Button179)
        Me.GroupBox51.Controls.Add(Me.Label377)
        Me.GroupBox51.Controls.Add(Me.CheckBox115)
        Me.GroupBox51.Controls.Add(Me.CheckBox116)
        Me.GroupBox51.Controls.Add(Me.CheckBox117)
        Me.GroupBox51.Controls.Add(Me.CheckBox118)
        Me.GroupBox51.Controls.Add(Me.CheckBox119)
        Me.GroupBox51.Controls.Add(Me.CheckBox120)
        Me.GroupBox51.Controls.Add(Me.CheckBox121)
        Me.GroupBox51.Controls.Add(Me.Label378)
        Me.GroupBox51.Controls.Add(Me.CheckBox122)
        resources.ApplyResources(Me.GroupBox51, "GroupBox51")
        Me.GroupBox51.Name = "GroupBox51"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox51, CType(resources.GetObject("GroupBox51.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox51, CType(resources.GetObject("GroupBox51.ShowHelp1"), Boolean))
        Me.GroupBox51.TabStop = False
        resources.ApplyResources(Me.Button178, "Button178")
        Me.Button178.Name = "Button178"
        Me.HelpProvider2.SetShowHelp(Me.Button178, CType(resources.GetObject("Button178.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button178, CType(resources.GetObject("Button178.ShowHelp1"), Boolean))
        Me.Button178.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button179, "Button179")
        Me.Button179.Name = "Button179"
        Me.HelpProvider2.SetShowHelp(Me.Button179, CType(resources.GetObject("Button179.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button179, CType(resources.GetObject("Button179.ShowHelp1"), Boolean))
        Me.Button179.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label377, "Label377")
        Me.Label377.Name = "Label377"
        Me.HelpProvider1.SetShowHelp(Me.Label377, CType(resources.GetObject("Label377.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label377, CType(resources.GetObject("Label377.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox115, "CheckBox115")
        Me.CheckBox115.Name = "CheckBox115"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox115, CType(resources.GetObject("CheckBox115.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox115, CType(resources.GetObject("CheckBox115.ShowHelp1"), Boolean))
        Me.CheckBox115.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox116, "CheckBox116")
        Me.CheckBox116.Name = "CheckBox116"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox116, CType(resources.GetObject("CheckBox116.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox116, CType(resources.GetObject("CheckBox116.ShowHelp1"), Boolean))
        Me.CheckBox116.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox117, "CheckBox117")
        Me.CheckBox117.Name = "CheckBox117"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox117, CType(resources.GetObject("CheckBox117.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox117, CType(resources.GetObject("CheckBox117.ShowHelp1"), Boolean))
        Me.CheckBox117.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox118, "CheckBox118")
        Me.CheckBox118.Name = "CheckBox118"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox118, CType(resources.GetObject("CheckBox118.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox118, CType(resources.GetObject("CheckBox118.ShowHelp1"), Boolean))
        Me.CheckBox118.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox119, "CheckBox119")
        Me.CheckBox119.Name = "CheckBox119"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox119, CType(resources.GetObject("CheckBox119.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox119, CType(resources.GetObject("CheckBox119.ShowHelp1"), Boolean))
        Me.CheckBox119.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox120, "CheckBox120")
        Me.CheckBox120.Name = "CheckBox120"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox120, CType(resources.GetObject("CheckBox120.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox120, CType(resources.GetObject("CheckBox120.ShowHelp1"), Boolean))
        Me.CheckBox120.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox121, "CheckBox121")
        Me.CheckBox121.Name = "CheckBox121"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox121, CType(resources.GetObject("CheckBox121.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox121, CType(resources.GetObject("CheckBox121.ShowHelp1"), Boolean))
        Me.CheckBox121.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label378, "Label378")
        Me.Label378.Name = "Label378"
        Me.HelpProvider1.SetShowHelp(Me.Label378, CType(resources.GetObject("Label378.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label378, CType(resources.GetObject("Label378.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox122, "CheckBox122")
        Me.CheckBox122.Name = "CheckBox122"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox122, CType(resources.GetObject("CheckBox122.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox122, CType(resources.GetObject("CheckBox122.ShowHelp1"), Boolean))
        Me.CheckBox122.UseVisualStyleBackColor = True
        Me.GroupBox39.Controls.Add(Me.Button105)
        Me.GroupBox39.Controls.Add(Me.ComboBox40)
        Me.GroupBox39.Controls.Add(Me.TextBox12)
        resources.ApplyResources(Me.GroupBox39, "GroupBox39")
        Me.GroupBox39.Name = "GroupBox39"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox39, CType(resources.GetObject("GroupBox39.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox39, CType(resources.GetObject("GroupBox39.ShowHelp1"), Boolean))
        Me.GroupBox39.TabStop = False
        resources.ApplyResources(Me.Button105, "Button105")
        Me.Button105.Name = "Button105"
        Me.HelpProvider2.SetShowHelp(Me.Button105, CType(resources.GetObject("Button105.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button105, CType(resources.GetObject("Button105.ShowHelp1"), Boolean))
        Me.Button105.UseVisualStyleBackColor = True
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {resources.GetString("ComboBox40.Items"), resources.GetString("ComboBox40.Items1"), resources.GetString("ComboBox40.Items2"), resources.GetString("ComboBox40.Items3"), resources.GetString("ComboBox40.Items4"), resources.GetString("ComboBox40.Items5"), resources.GetString("ComboBox40.Items6")})
        resources.ApplyResources(Me.ComboBox40, "ComboBox40")
        Me.ComboBox40.Name = "ComboBox40"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox40, CType(resources.GetObject("ComboBox40.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox40, CType(resources.GetObject("ComboBox40.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        Me.HelpProvider1.SetShowHelp(Me.TextBox12, CType(resources.GetObject("TextBox12.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox12, CType(resources.GetObject("TextBox12.ShowHelp1"), Boolean))
        Me.GroupBox37.Controls.Add(Me.Button103)
        Me.GroupBox37.Controls.Add(Me.Button94)
        Me.GroupBox37.Controls.Add(Me.Label315)
        Me.GroupBox37.Controls.Add(Me.CheckBox93)
        Me.GroupBox37.Controls.Add(Me.CheckBox94)
        Me.GroupBox37.Controls.Add(Me.CheckBox95)
        Me.GroupBox37.Controls.Add(Me.CheckBox96)
        Me.GroupBox37.Controls.Add(Me.CheckBox97)
        Me.GroupBox37.Controls.Add(Me.CheckBox98)
        Me.GroupBox37.Controls.Add(Me.CheckBox99)
        Me.GroupBox37.Controls.Add(Me.CheckBox100)
        Me.GroupBox37.Controls.Add(Me.Label349)
        resources.ApplyResources(Me.GroupBox37, "GroupBox37")
        Me.GroupBox37.Name = "GroupBox37"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox37, CType(resources.GetObject("GroupBox37.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox37, CType(resources.GetObject("GroupBox37.ShowHelp1"), Boolean))
        Me.GroupBox37.TabStop = False
        resources.ApplyResources(Me.Button103, "Button103")
        Me.Button103.Name = "Button103"
        Me.HelpProvider2.SetShowHelp(Me.Button103, CType(resources.GetObject("Button103.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button103, CType(resources.GetObject("Button103.ShowHelp1"), Boolean))
        Me.Button103.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button94, "Button94")
        Me.Button94.Name = "Button94"
        Me.HelpProvider2.SetShowHelp(Me.Button94, CType(resources.GetObject("Button94.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button94, CType(resources.GetObject("Button94.ShowHelp1"), Boolean))
        Me.Button94.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label315, "Label315")
        Me.Label315.Name = "Label315"
        Me.HelpProvider1.SetShowHelp(Me.Label315, CType(resources.GetObject("Label315.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label315, CType(resources.GetObject("Label315.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox93, "CheckBox93")
        Me.CheckBox93.Name = "CheckBox93"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox93, CType(resources.GetObject("CheckBox93.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox93, CType(resources.GetObject("CheckBox93.ShowHelp1"), Boolean))
        Me.CheckBox93.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox94, "CheckBox94")
        Me.CheckBox94.Name = "CheckBox94"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox94, CType(resources.GetObject("CheckBox94.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox94, CType(resources.GetObject("CheckBox94.ShowHelp1"), Boolean))
        Me.CheckBox94.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox95, "CheckBox95")
        Me.CheckBox95.Name = "CheckBox95"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox95, CType(resources.GetObject("CheckBox95.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox95, CType(resources.GetObject("CheckBox95.ShowHelp1"), Boolean))
        Me.CheckBox95.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox96, "CheckBox96")
        Me.CheckBox96.Name = "CheckBox96"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox96, CType(resources.GetObject("CheckBox96.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox96, CType(resources.GetObject("CheckBox96.ShowHelp1"), Boolean))
        Me.CheckBox96.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox97, "CheckBox97")
        Me.CheckBox97.Name = "CheckBox97"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox97, CType(resources.GetObject("CheckBox97.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox97, CType(resources.GetObject("CheckBox97.ShowHelp1"), Boolean))
        Me.CheckBox97.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox98, "CheckBox98")
        Me.CheckBox98.Name = "CheckBox98"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox98, CType(resources.GetObject("CheckBox98.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox98, CType(resources.GetObject("CheckBox98.ShowHelp1"), Boolean))
        Me.CheckBox98.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox99, "CheckBox99")
        Me.CheckBox99.Name = "CheckBox99"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox99, CType(resources.GetObject("CheckBox99.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox99, CType(resources.GetObject("CheckBox99.ShowHelp1"), Boolean))
        Me.CheckBox99.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox100, "CheckBox100")
        Me.CheckBox100.Name = "CheckBox100"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox100, CType(resources.GetObject("CheckBox100.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox100, CType(resources.GetObject("CheckBox100.ShowHelp1"), Boolean))
        Me.CheckBox100.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label349, "Label349")
        Me.Label349.Name = "Label349"
        Me.HelpProvider1.SetShowHelp(Me.Label349, CType(resources.GetObject("Label349.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label349, CType(resources.GetObject("Label349.ShowHelp1"), Boolean))
        Me.GroupBox34.Controls.Add(Me.Button102)
        Me.GroupBox34.Controls.Add(Me.Button93)
        Me.GroupBox34.Controls.Add(Me.Label314)
        Me.GroupBox34.Controls.Add(Me.CheckBox85)
        Me.GroupBox34.Controls.Add(Me.CheckBox86)
        Me.GroupBox34.Controls.Add(Me.CheckBox87)
        Me.GroupBox34.Controls.Add(Me.CheckBox88)
        Me.GroupBox34.Controls.Add(Me.CheckBox89)
        Me.GroupBox34.Controls.Add(Me.CheckBox90)
        Me.GroupBox34.Controls.Add(Me.CheckBox92)
        Me.GroupBox34.Controls.Add(Me.Label346)
        Me.GroupBox34.Controls.Add(Me.CheckBox91)
        resources.ApplyResources(Me.GroupBox34, "GroupBox34")
        Me.GroupBox34.Name = "GroupBox34"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox34, CType(resources.GetObject("GroupBox34.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox34, CType(resources.GetObject("GroupBox34.ShowHelp1"), Boolean))
        Me.GroupBox34.TabStop = False
        resources.ApplyResources(Me.Button102, "Button102")
        Me.Button102.Name = "Button102"
        Me.HelpProvider2.SetShowHelp(Me.Button102, CType(resources.GetObject("Button102.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button102, CType(resources.GetObject("Button102.ShowHelp1"), Boolean))
        Me.Button102.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button93, "Button93")
        Me.Button93.Name = "Button93"
        Me.HelpProvider2.SetShowHelp(Me.Button93, CType(resources.GetObject("Button93.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button93, CType(resources.GetObject("Button93.ShowHelp1"), Boolean))
        Me.Button93.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label314, "Label314")
        Me.Label314.Name = "Label314"
        Me.HelpProvider1.SetShowHelp(Me.Label314, CType(resources.GetObject("Label314.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label314, CType(resources.GetObject("Label314.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox85, "CheckBox85")
        Me.CheckBox85.Name = "CheckBox85"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox85, CType(resources.GetObject("CheckBox85.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox85, CType(resources.GetObject("CheckBox85.ShowHelp1"), Boolean))
        Me.CheckBox85.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox86, "CheckBox86")
        Me.CheckBox86.Name = "CheckBox86"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox86, CType(resources.GetObject("CheckBox86.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox86, CType(resources.GetObject("CheckBox86.ShowHelp1"), Boolean))
        Me.CheckBox86.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox87, "CheckBox87")
        Me.CheckBox87.Name = "CheckBox87"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox87, CType(resources.GetObject("CheckBox87.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox87, CType(resources.GetObject("CheckBox87.ShowHelp1"), Boolean))
        Me.CheckBox87.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox88, "CheckBox88")
        Me.CheckBox88.Name = "CheckBox88"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox88, CType(resources.GetObject("CheckBox88.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox88, CType(resources.GetObject("CheckBox88.ShowHelp1"), Boolean))
        Me.CheckBox88.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox89, "CheckBox89")
        Me.CheckBox89.Name = "CheckBox89"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox89, CType(resources.GetObject("CheckBox89.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox89, CType(resources.GetObject("CheckBox89.ShowHelp1"), Boolean))
        Me.CheckBox89.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox90, "CheckBox90")
        Me.CheckBox90.Name = "CheckBox90"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox90, CType(resources.GetObject("CheckBox90.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox90, CType(resources.GetObject("CheckBox90.ShowHelp1"), Boolean))
        Me.CheckBox90.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox92, "CheckBox92")
        Me.CheckBox92.Name = "CheckBox92"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox92, CType(resources.GetObject("CheckBox92.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox92, CType(resources.GetObject("CheckBox92.ShowHelp1"), Boolean))
        Me.CheckBox92.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label346, "Label346")
        Me.Label346.Name = "Label346"
        Me.HelpProvider1.SetShowHelp(Me.Label346, CType(resources.GetObject("Label346.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label346, CType(resources.GetObject("Label346.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox91, "CheckBox91")
        Me.CheckBox91.Name = "CheckBox91"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox91, CType(resources.GetObject("CheckBox91.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox91, CType(resources.GetObject("CheckBox91.ShowHelp1"), Boolean))
        Me.CheckBox91.UseVisualStyleBackColor = True
        Me.GroupBox31.Controls.Add(Me.Button101)
        Me.GroupBox31.Controls.Add(Me.Button92)
        Me.GroupBox31.Controls.Add(Me.Label313)
        Me.GroupBox31.Controls.Add(Me.CheckBox77)
        Me.GroupBox31.Controls.Add(Me.CheckBox78)
        Me.GroupBox31.Controls.Add(Me.CheckBox79)
        Me.GroupBox31.Controls.Add(Me.CheckBox84)
        Me.GroupBox31.Controls.Add(Me.Label343)
        Me.GroupBox31.Controls.Add(Me.CheckBox80)
        Me.GroupBox31.Controls.Add(Me.CheckBox81)
        Me.GroupBox31.Controls.Add(Me.CheckBox82)
        Me.GroupBox31.Controls.Add(Me.CheckBox83)
        resources.ApplyResources(Me.GroupBox31, "GroupBox31")
        Me.GroupBox31.Name = "GroupBox31"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox31, CType(resources.GetObject("GroupBox31.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox31, CType(resources.GetObject("GroupBox31.ShowHelp1"), Boolean))
        Me.GroupBox31.TabStop = False
        resources.ApplyResources(Me.Button101, "Button101")
        Me.Button101.Name = "Button101"
    End Sub

End Class

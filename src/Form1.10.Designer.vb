Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.HelpProvider2.SetShowHelp(Me.Label231, CType(resources.GetObject("Label231.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox67, "CheckBox67")
        Me.CheckBox67.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox67.Name = "CheckBox67"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox67, CType(resources.GetObject("CheckBox67.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox67, CType(resources.GetObject("CheckBox67.ShowHelp1"), Boolean))
        Me.CheckBox67.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Name = "Label143"
        Me.HelpProvider1.SetShowHelp(Me.Label143, CType(resources.GetObject("Label143.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label143, CType(resources.GetObject("Label143.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label185, "Label185")
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Name = "Label185"
        Me.HelpProvider1.SetShowHelp(Me.Label185, CType(resources.GetObject("Label185.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label185, CType(resources.GetObject("Label185.ShowHelp1"), Boolean))
        Me.Button126.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Button126, "Button126")
        Me.Button126.Name = "Button126"
        Me.HelpProvider2.SetShowHelp(Me.Button126, CType(resources.GetObject("Button126.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button126, CType(resources.GetObject("Button126.ShowHelp1"), Boolean))
        Me.Button126.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label227, "Label227")
        Me.Label227.BackColor = System.Drawing.Color.Transparent
        Me.Label227.Name = "Label227"
        Me.HelpProvider1.SetShowHelp(Me.Label227, CType(resources.GetObject("Label227.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label227, CType(resources.GetObject("Label227.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label233, "Label233")
        Me.Label233.BackColor = System.Drawing.Color.Transparent
        Me.Label233.Name = "Label233"
        Me.HelpProvider1.SetShowHelp(Me.Label233, CType(resources.GetObject("Label233.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label233, CType(resources.GetObject("Label233.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label230, "Label230")
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.Name = "Label230"
        Me.HelpProvider1.SetShowHelp(Me.Label230, CType(resources.GetObject("Label230.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label230, CType(resources.GetObject("Label230.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label239, "Label239")
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.Name = "Label239"
        Me.HelpProvider1.SetShowHelp(Me.Label239, CType(resources.GetObject("Label239.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label239, CType(resources.GetObject("Label239.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown31, "NumericUpDown31")
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown31, CType(resources.GetObject("NumericUpDown31.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown31, CType(resources.GetObject("NumericUpDown31.ShowHelp1"), Boolean))
        Me.NumericUpDown31.Value = New Decimal(New Integer() {500, 0, 0, 0})
        resources.ApplyResources(Me.Button124, "Button124")
        Me.Button124.Name = "Button124"
        Me.HelpProvider2.SetShowHelp(Me.Button124, CType(resources.GetObject("Button124.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button124, CType(resources.GetObject("Button124.ShowHelp1"), Boolean))
        Me.Button124.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.NumericUpDown32, "NumericUpDown32")
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown32, CType(resources.GetObject("NumericUpDown32.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown32, CType(resources.GetObject("NumericUpDown32.ShowHelp1"), Boolean))
        Me.NumericUpDown32.Value = New Decimal(New Integer() {50, 0, 0, 0})
        resources.ApplyResources(Me.Label232, "Label232")
        Me.Label232.BackColor = System.Drawing.Color.Transparent
        Me.Label232.Name = "Label232"
        Me.HelpProvider1.SetShowHelp(Me.Label232, CType(resources.GetObject("Label232.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label232, CType(resources.GetObject("Label232.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button66, "Button66")
        Me.Button66.Name = "Button66"
        Me.HelpProvider2.SetShowHelp(Me.Button66, CType(resources.GetObject("Button66.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button66, CType(resources.GetObject("Button66.ShowHelp1"), Boolean))
        Me.Button66.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label238, "Label238")
        Me.Label238.BackColor = System.Drawing.Color.Transparent
        Me.Label238.Name = "Label238"
        Me.HelpProvider1.SetShowHelp(Me.Label238, CType(resources.GetObject("Label238.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label238, CType(resources.GetObject("Label238.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button67, "Button67")
        Me.Button67.Name = "Button67"
        Me.HelpProvider2.SetShowHelp(Me.Button67, CType(resources.GetObject("Button67.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button67, CType(resources.GetObject("Button67.ShowHelp1"), Boolean))
        Me.Button67.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label229, "Label229")
        Me.Label229.BackColor = System.Drawing.Color.Transparent
        Me.Label229.Name = "Label229"
        Me.HelpProvider1.SetShowHelp(Me.Label229, CType(resources.GetObject("Label229.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label229, CType(resources.GetObject("Label229.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label225, "Label225")
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.Name = "Label225"
        Me.HelpProvider1.SetShowHelp(Me.Label225, CType(resources.GetObject("Label225.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label225, CType(resources.GetObject("Label225.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label237, "Label237")
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.Name = "Label237"
        Me.HelpProvider1.SetShowHelp(Me.Label237, CType(resources.GetObject("Label237.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label237, CType(resources.GetObject("Label237.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label234, "Label234")
        Me.Label234.BackColor = System.Drawing.Color.Transparent
        Me.Label234.Name = "Label234"
        Me.HelpProvider1.SetShowHelp(Me.Label234, CType(resources.GetObject("Label234.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label234, CType(resources.GetObject("Label234.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label228, "Label228")
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Name = "Label228"
        Me.HelpProvider1.SetShowHelp(Me.Label228, CType(resources.GetObject("Label228.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label228, CType(resources.GetObject("Label228.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label226, "Label226")
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Name = "Label226"
        Me.HelpProvider1.SetShowHelp(Me.Label226, CType(resources.GetObject("Label226.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label226, CType(resources.GetObject("Label226.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label236, "Label236")
        Me.Label236.BackColor = System.Drawing.Color.Transparent
        Me.Label236.Name = "Label236"
        Me.HelpProvider1.SetShowHelp(Me.Label236, CType(resources.GetObject("Label236.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label236, CType(resources.GetObject("Label236.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label235, "Label235")
        Me.Label235.BackColor = System.Drawing.Color.Transparent
        Me.Label235.Name = "Label235"
        Me.HelpProvider1.SetShowHelp(Me.Label235, CType(resources.GetObject("Label235.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label235, CType(resources.GetObject("Label235.ShowHelp1"), Boolean))
        Me.TabPage10.BackColor = System.Drawing.Color.White
        Me.TabPage10.BackgroundImage = My.Resources.Resources.tlo_dosers66
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Controls.Add(Me.GroupBox54)
        Me.TabPage10.Controls.Add(Me.GroupBox53)
        Me.TabPage10.Name = "TabPage10"
        '
        'GroupBox54
        '
        Me.GroupBox54.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox54.Controls.Add(Me.Label405)
        Me.GroupBox54.Controls.Add(Me.ComboBox56)
        Me.GroupBox54.Controls.Add(Me.CheckBox135)
        Me.GroupBox54.Controls.Add(Me.NumericUpDown60)
        Me.GroupBox54.Controls.Add(Me.Label406)
        Me.GroupBox54.Controls.Add(Me.Label403)
        Me.GroupBox54.Controls.Add(Me.CheckBox134)
        Me.GroupBox54.Controls.Add(Me.Button195)
        Me.GroupBox54.Controls.Add(Me.Button196)
        Me.GroupBox54.Controls.Add(Me.NumericUpDown59)
        Me.GroupBox54.Controls.Add(Me.Label404)
        Me.GroupBox54.Controls.Add(Me.Label402)
        Me.GroupBox54.Controls.Add(Me.CheckBox133)
        Me.GroupBox54.Controls.Add(Me.Button194)
        Me.GroupBox54.Controls.Add(Me.Button193)
        Me.GroupBox54.Controls.Add(Me.NumericUpDown58)
        Me.GroupBox54.Controls.Add(Me.Label401)
        resources.ApplyResources(Me.GroupBox54, "GroupBox54")
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.TabStop = False
        '
        'Label405
        '
        resources.ApplyResources(Me.Label405, "Label405")
        Me.Label405.Name = "Label405"
        Me.HelpProvider1.SetShowHelp(Me.Label405, CType(resources.GetObject("Label405.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label405, CType(resources.GetObject("Label405.ShowHelp1"), Boolean))
        '
        'ComboBox56
        '
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Items.AddRange(New Object() {resources.GetString("ComboBox56.Items"), resources.GetString("ComboBox56.Items1")})
        resources.ApplyResources(Me.ComboBox56, "ComboBox56")
        Me.ComboBox56.Name = "ComboBox56"
        '
        'CheckBox135
        '
        resources.ApplyResources(Me.CheckBox135, "CheckBox135")
        Me.CheckBox135.Name = "CheckBox135"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox135, CType(resources.GetObject("CheckBox135.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox135, CType(resources.GetObject("CheckBox135.ShowHelp1"), Boolean))
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'NumericUpDown60
        '
        Me.NumericUpDown60.DecimalPlaces = 2
        Me.NumericUpDown60.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.NumericUpDown60, "NumericUpDown60")
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown60.Minimum = New Decimal(New Integer() {55, 0, 0, 65536})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown60, CType(resources.GetObject("NumericUpDown60.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown60, CType(resources.GetObject("NumericUpDown60.ShowHelp1"), Boolean))
        Me.NumericUpDown60.Value = New Decimal(New Integer() {63, 0, 0, 65536})
        '
        'Label406
        '
        resources.ApplyResources(Me.Label406, "Label406")
        Me.Label406.Name = "Label406"
        Me.HelpProvider1.SetShowHelp(Me.Label406, CType(resources.GetObject("Label406.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label406, CType(resources.GetObject("Label406.ShowHelp1"), Boolean))
        '
        'Label403
        '
        resources.ApplyResources(Me.Label403, "Label403")
        Me.Label403.Name = "Label403"
        Me.HelpProvider1.SetShowHelp(Me.Label403, CType(resources.GetObject("Label403.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label403, CType(resources.GetObject("Label403.ShowHelp1"), Boolean))
        '
        'CheckBox134
        '
        resources.ApplyResources(Me.CheckBox134, "CheckBox134")
        Me.CheckBox134.Name = "CheckBox134"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox134, CType(resources.GetObject("CheckBox134.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox134, CType(resources.GetObject("CheckBox134.ShowHelp1"), Boolean))
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'Button195
        '
        resources.ApplyResources(Me.Button195, "Button195")
        Me.Button195.Name = "Button195"
        Me.HelpProvider2.SetShowHelp(Me.Button195, CType(resources.GetObject("Button195.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button195, CType(resources.GetObject("Button195.ShowHelp1"), Boolean))
        Me.Button195.UseVisualStyleBackColor = True
        '
        'Button196
        '
        resources.ApplyResources(Me.Button196, "Button196")
        Me.Button196.Name = "Button196"
        Me.HelpProvider2.SetShowHelp(Me.Button196, CType(resources.GetObject("Button196.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button196, CType(resources.GetObject("Button196.ShowHelp1"), Boolean))
        Me.Button196.UseVisualStyleBackColor = True
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown59, "NumericUpDown59")
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown59, CType(resources.GetObject("NumericUpDown59.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown59, CType(resources.GetObject("NumericUpDown59.ShowHelp1"), Boolean))
        Me.NumericUpDown59.Value = New Decimal(New Integer() {77, 0, 0, 65536})
        '
        'Label404
        '
        resources.ApplyResources(Me.Label404, "Label404")
        Me.Label404.Name = "Label404"
        Me.HelpProvider1.SetShowHelp(Me.Label404, CType(resources.GetObject("Label404.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label404, CType(resources.GetObject("Label404.ShowHelp1"), Boolean))
        '
        'Label402
        '
        resources.ApplyResources(Me.Label402, "Label402")
        Me.Label402.Name = "Label402"
        Me.HelpProvider1.SetShowHelp(Me.Label402, CType(resources.GetObject("Label402.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label402, CType(resources.GetObject("Label402.ShowHelp1"), Boolean))
        '
        'CheckBox133
        '
        resources.ApplyResources(Me.CheckBox133, "CheckBox133")
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'Button194
        '
        resources.ApplyResources(Me.Button194, "Button194")
        Me.Button194.Name = "Button194"
        Me.HelpProvider2.SetShowHelp(Me.Button194, CType(resources.GetObject("Button194.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button194, CType(resources.GetObject("Button194.ShowHelp1"), Boolean))
        Me.Button194.UseVisualStyleBackColor = True
        '
        'Button193
        '
        resources.ApplyResources(Me.Button193, "Button193")
        Me.Button193.Name = "Button193"
        Me.HelpProvider2.SetShowHelp(Me.Button193, CType(resources.GetObject("Button193.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button193, CType(resources.GetObject("Button193.ShowHelp1"), Boolean))
        Me.Button193.UseVisualStyleBackColor = True
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.DecimalPlaces = 2
        Me.NumericUpDown58.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.NumericUpDown58, "NumericUpDown58")
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown58.Minimum = New Decimal(New Integer() {55, 0, 0, 65536})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Value = New Decimal(New Integer() {63, 0, 0, 65536})
        '
        'Label401
        '
        resources.ApplyResources(Me.Label401, "Label401")
        Me.Label401.Name = "Label401"
        '
        'GroupBox53
        '
        Me.GroupBox53.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox53.Controls.Add(Me.Label438)
        Me.GroupBox53.Controls.Add(Me.Label437)
        Me.GroupBox53.Controls.Add(Me.Label427)
        Me.GroupBox53.Controls.Add(Me.Label426)
        Me.GroupBox53.Controls.Add(Me.Label425)
        Me.GroupBox53.Controls.Add(Me.CheckBox127)
        Me.GroupBox53.Controls.Add(Me.CheckBox128)
        Me.GroupBox53.Controls.Add(Me.CheckBox126)
        Me.GroupBox53.Controls.Add(Me.CheckBox125)
        Me.GroupBox53.Controls.Add(Me.Label389)
        Me.GroupBox53.Controls.Add(Me.Label388)
        Me.GroupBox53.Controls.Add(Me.Button184)
        Me.GroupBox53.Controls.Add(Me.Button185)
        Me.GroupBox53.Controls.Add(Me.Button182)
        Me.GroupBox53.Controls.Add(Me.Button181)
        Me.GroupBox53.Controls.Add(Me.Button180)
        resources.ApplyResources(Me.GroupBox53, "GroupBox53")
        Me.GroupBox53.Name = "GroupBox53"
        Me.HelpProvider2.SetShowHelp(Me.GroupBox53, CType(resources.GetObject("GroupBox53.ShowHelp"), Boolean))
        Me.GroupBox53.TabStop = False
        '
        'Label438
        '
        resources.ApplyResources(Me.Label438, "Label438")
        Me.Label438.Name = "Label438"
        Me.HelpProvider1.SetShowHelp(Me.Label438, CType(resources.GetObject("Label438.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label438, CType(resources.GetObject("Label438.ShowHelp1"), Boolean))
        '
        'Label437
        '
        resources.ApplyResources(Me.Label437, "Label437")
        Me.Label437.Name = "Label437"
        Me.HelpProvider1.SetShowHelp(Me.Label437, CType(resources.GetObject("Label437.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label437, CType(resources.GetObject("Label437.ShowHelp1"), Boolean))
        '
        'Label427
        '
        resources.ApplyResources(Me.Label427, "Label427")
        Me.Label427.Name = "Label427"
        Me.HelpProvider1.SetShowHelp(Me.Label427, CType(resources.GetObject("Label427.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label427, CType(resources.GetObject("Label427.ShowHelp1"), Boolean))
        '
        'Label426
        '
        resources.ApplyResources(Me.Label426, "Label426")
        Me.Label426.Name = "Label426"
        Me.HelpProvider1.SetShowHelp(Me.Label426, CType(resources.GetObject("Label426.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label426, CType(resources.GetObject("Label426.ShowHelp1"), Boolean))
        '
        'Label425
        '
        resources.ApplyResources(Me.Label425, "Label425")
        Me.Label425.Name = "Label425"
        Me.HelpProvider1.SetShowHelp(Me.Label425, CType(resources.GetObject("Label425.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label425, CType(resources.GetObject("Label425.ShowHelp1"), Boolean))
        '
        'CheckBox127
        '
        resources.ApplyResources(Me.CheckBox127, "CheckBox127")
        Me.CheckBox127.Name = "CheckBox127"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox127, CType(resources.GetObject("CheckBox127.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox127, CType(resources.GetObject("CheckBox127.ShowHelp1"), Boolean))
        Me.CheckBox127.UseVisualStyleBackColor = True
        '
        'CheckBox128
        '
        resources.ApplyResources(Me.CheckBox128, "CheckBox128")
        Me.CheckBox128.Name = "CheckBox128"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox128, CType(resources.GetObject("CheckBox128.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox128, CType(resources.GetObject("CheckBox128.ShowHelp1"), Boolean))
        Me.CheckBox128.UseVisualStyleBackColor = True
        '
        'CheckBox126
        '
        resources.ApplyResources(Me.CheckBox126, "CheckBox126")
        Me.CheckBox126.Name = "CheckBox126"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox126, CType(resources.GetObject("CheckBox126.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox126, CType(resources.GetObject("CheckBox126.ShowHelp1"), Boolean))
        Me.CheckBox126.UseVisualStyleBackColor = True
        '
        'CheckBox125
        '
        resources.ApplyResources(Me.CheckBox125, "CheckBox125")
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.UseVisualStyleBackColor = True
        '
        'Label389
        '
        resources.ApplyResources(Me.Label389, "Label389")
        Me.Label389.BackColor = System.Drawing.Color.Transparent
        Me.Label389.Name = "Label389"
        Me.HelpProvider1.SetShowHelp(Me.Label389, CType(resources.GetObject("Label389.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label389, CType(resources.GetObject("Label389.ShowHelp1"), Boolean))
        '
        'Label388
        '
        resources.ApplyResources(Me.Label388, "Label388")
        Me.Label388.Name = "Label388"
        Me.HelpProvider1.SetShowHelp(Me.Label388, CType(resources.GetObject("Label388.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label388, CType(resources.GetObject("Label388.ShowHelp1"), Boolean))
        '
        'Button184
        '
        resources.ApplyResources(Me.Button184, "Button184")
        Me.Button184.Name = "Button184"
        Me.HelpProvider2.SetShowHelp(Me.Button184, CType(resources.GetObject("Button184.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button184, CType(resources.GetObject("Button184.ShowHelp1"), Boolean))
        Me.Button184.UseVisualStyleBackColor = True
        '
        'Button185
        '
        resources.ApplyResources(Me.Button185, "Button185")
        Me.Button185.Name = "Button185"
        Me.HelpProvider2.SetShowHelp(Me.Button185, CType(resources.GetObject("Button185.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button185, CType(resources.GetObject("Button185.ShowHelp1"), Boolean))
        Me.Button185.UseVisualStyleBackColor = True
        '
        'Button182
        '
        resources.ApplyResources(Me.Button182, "Button182")
        Me.Button182.Name = "Button182"
        Me.HelpProvider2.SetShowHelp(Me.Button182, CType(resources.GetObject("Button182.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button182, CType(resources.GetObject("Button182.ShowHelp1"), Boolean))
        Me.Button182.UseVisualStyleBackColor = True
        '
        'Button181
        '
        resources.ApplyResources(Me.Button181, "Button181")
        Me.Button181.Name = "Button181"
        Me.HelpProvider2.SetShowHelp(Me.Button181, CType(resources.GetObject("Button181.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button181, CType(resources.GetObject("Button181.ShowHelp1"), Boolean))
        Me.Button181.UseVisualStyleBackColor = True
        '
        'Button180
        '
        resources.ApplyResources(Me.Button180, "Button180")
        Me.Button180.Name = "Button180"
        Me.HelpProvider2.SetShowHelp(Me.Button180, CType(resources.GetObject("Button180.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button180, CType(resources.GetObject("Button180.ShowHelp1"), Boolean))
        Me.Button180.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.BackgroundImage = My.Resources.Resources.tlo_dosers66
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Controls.Add(Me.GroupBox59)
        Me.TabPage4.Controls.Add(Me.GroupBox58)
        Me.TabPage4.Controls.Add(Me.GroupBox56)
        Me.TabPage4.Controls.Add(Me.GroupBox47)
        Me.TabPage4.Controls.Add(Me.GroupBox46)
        Me.TabPage4.Name = "TabPage4"
        Me.HelpProvider2.SetShowHelp(Me.TabPage4, CType(resources.GetObject("TabPage4.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TabPage4, CType(resources.GetObject("TabPage4.ShowHelp1"), Boolean))
        '
        'GroupBox59
        '
        Me.GroupBox59.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox59.Controls.Add(Me.Label170)
        Me.GroupBox59.Controls.Add(Me.Button217)
        Me.GroupBox59.Controls.Add(Me.NumericUpDown74)
        Me.GroupBox59.Controls.Add(Me.Label382)
        Me.GroupBox59.Controls.Add(Me.Label384)
        Me.GroupBox59.Controls.Add(Me.Button215)
        Me.GroupBox59.Controls.Add(Me.Label169)
        Me.GroupBox59.Controls.Add(Me.Label168)
        Me.GroupBox59.Controls.Add(Me.Label83)
        Me.GroupBox59.Controls.Add(Me.CheckBox146)
        Me.GroupBox59.Controls.Add(Me.Label57)
        Me.GroupBox59.Controls.Add(Me.Button214)
        resources.ApplyResources(Me.GroupBox59, "GroupBox59")
        Me.GroupBox59.Name = "GroupBox59"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox59, CType(resources.GetObject("GroupBox59.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox59, CType(resources.GetObject("GroupBox59.ShowHelp1"), Boolean))
        Me.GroupBox59.TabStop = False
        '
        'Label170
        '
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Name = "Label170"
        Me.HelpProvider1.SetShowHelp(Me.Label170, CType(resources.GetObject("Label170.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label170, CType(resources.GetObject("Label170.ShowHelp1"), Boolean))
        '
        'Button217
        '
        resources.ApplyResources(Me.Button217, "Button217")
        Me.Button217.Name = "Button217"
        Me.HelpProvider2.SetShowHelp(Me.Button217, CType(resources.GetObject("Button217.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button217, CType(resources.GetObject("Button217.ShowHelp1"), Boolean))
        Me.Button217.UseVisualStyleBackColor = True
        '
        'NumericUpDown74
        '
        resources.ApplyResources(Me.NumericUpDown74, "NumericUpDown74")
        Me.NumericUpDown74.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown74.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown74.Name = "NumericUpDown74"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown74, CType(resources.GetObject("NumericUpDown74.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown74, CType(resources.GetObject("NumericUpDown74.ShowHelp1"), Boolean))
        Me.NumericUpDown74.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'Label382
        '
        resources.ApplyResources(Me.Label382, "Label382")
        Me.Label382.BackColor = System.Drawing.Color.Transparent
        Me.Label382.Name = "Label382"
        Me.HelpProvider1.SetShowHelp(Me.Label382, CType(resources.GetObject("Label382.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label382, CType(resources.GetObject("Label382.ShowHelp1"), Boolean))
        '
        'Button215
        '
        resources.ApplyResources(Me.Button215, "Button215")
        Me.Button215.Name = "Button215"
        Me.HelpProvider2.SetShowHelp(Me.Button215, CType(resources.GetObject("Button215.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button215, CType(resources.GetObject("Button215.ShowHelp1"), Boolean))
        Me.Button215.UseVisualStyleBackColor = True
        '
        'Label169
        '
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Name = "Label169"
        Me.HelpProvider1.SetShowHelp(Me.Label169, CType(resources.GetObject("Label169.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label169, CType(resources.GetObject("Label169.ShowHelp1"), Boolean))
        '
        'Label168
        '
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Name = "Label168"
        Me.HelpProvider1.SetShowHelp(Me.Label168, CType(resources.GetObject("Label168.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label168, CType(resources.GetObject("Label168.ShowHelp1"), Boolean))
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Name = "Label83"
        Me.HelpProvider1.SetShowHelp(Me.Label83, CType(resources.GetObject("Label83.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label83, CType(resources.GetObject("Label83.ShowHelp1"), Boolean))
        '
        'CheckBox146
        '
        resources.ApplyResources(Me.CheckBox146, "CheckBox146")
        Me.CheckBox146.Name = "CheckBox146"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox146, CType(resources.GetObject("CheckBox146.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox146, CType(resources.GetObject("CheckBox146.ShowHelp1"), Boolean))
        Me.CheckBox146.UseVisualStyleBackColor = True
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Name = "Label57"
        Me.HelpProvider1.SetShowHelp(Me.Label57, CType(resources.GetObject("Label57.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label57, CType(resources.GetObject("Label57.ShowHelp1"), Boolean))
        '
        'Button214
        '
        resources.ApplyResources(Me.Button214, "Button214")
        Me.Button214.Name = "Button214"
        Me.HelpProvider2.SetShowHelp(Me.Button214, CType(resources.GetObject("Button214.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button214, CType(resources.GetObject("Button214.ShowHelp1"), Boolean))
        Me.Button214.UseVisualStyleBackColor = True
        '
        'GroupBox58
        '
        Me.GroupBox58.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox58.Controls.Add(Me.Label435)
        Me.GroupBox58.Controls.Add(Me.TextBox31)
        Me.GroupBox58.Controls.Add(Me.Button147)
        Me.GroupBox58.Controls.Add(Me.TextBox26)
        Me.GroupBox58.Controls.Add(Me.TextBox27)
        Me.GroupBox58.Controls.Add(Me.Label418)
        Me.GroupBox58.Controls.Add(Me.TextBox25)
        Me.GroupBox58.Controls.Add(Me.Label417)
        Me.GroupBox58.Controls.Add(Me.Label416)
        resources.ApplyResources(Me.GroupBox58, "GroupBox58")
        Me.GroupBox58.Name = "GroupBox58"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox58, CType(resources.GetObject("GroupBox58.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox58, CType(resources.GetObject("GroupBox58.ShowHelp1"), Boolean))
        Me.GroupBox58.TabStop = False
        '
        'Label435
        '
        resources.ApplyResources(Me.Label435, "Label435")
        Me.Label435.BackColor = System.Drawing.Color.Transparent
        Me.Label435.Name = "Label435"
        Me.HelpProvider1.SetShowHelp(Me.Label435, CType(resources.GetObject("Label435.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label435, CType(resources.GetObject("Label435.ShowHelp1"), Boolean))
        '
        'TextBox31
        '
        resources.ApplyResources(Me.TextBox31, "TextBox31")
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.UseSystemPasswordChar = True
        '
        'Button147
        '
        resources.ApplyResources(Me.Button147, "Button147")
        Me.Button147.Name = "Button147"
        Me.HelpProvider2.SetShowHelp(Me.Button147, CType(resources.GetObject("Button147.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button147, CType(resources.GetObject("Button147.ShowHelp1"), Boolean))
        Me.Button147.UseVisualStyleBackColor = True
        '
        'TextBox26
        '
        resources.ApplyResources(Me.TextBox26, "TextBox26")
        Me.TextBox26.Name = "TextBox26"
        Me.HelpProvider1.SetShowHelp(Me.TextBox26, CType(resources.GetObject("TextBox26.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox26, CType(resources.GetObject("TextBox26.ShowHelp1"), Boolean))
        '
        'TextBox27
        '
        resources.ApplyResources(Me.TextBox27, "TextBox27")
        Me.TextBox27.Name = "TextBox27"
        Me.HelpProvider1.SetShowHelp(Me.TextBox27, CType(resources.GetObject("TextBox27.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox27, CType(resources.GetObject("TextBox27.ShowHelp1"), Boolean))
        '
        'Label418
        '
        resources.ApplyResources(Me.Label418, "Label418")
        Me.Label418.BackColor = System.Drawing.Color.Transparent
        Me.Label418.Name = "Label418"
        Me.HelpProvider1.SetShowHelp(Me.Label418, CType(resources.GetObject("Label418.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label418, CType(resources.GetObject("Label418.ShowHelp1"), Boolean))
        '
        'TextBox25
        '
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox25.Name = "TextBox25"
        Me.HelpProvider1.SetShowHelp(Me.TextBox25, CType(resources.GetObject("TextBox25.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox25, CType(resources.GetObject("TextBox25.ShowHelp1"), Boolean))
        '
        'Label417
        '
        resources.ApplyResources(Me.Label417, "Label417")
        Me.Label417.BackColor = System.Drawing.Color.Transparent
        Me.Label417.Name = "Label417"
        Me.HelpProvider1.SetShowHelp(Me.Label417, CType(resources.GetObject("Label417.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label417, CType(resources.GetObject("Label417.ShowHelp1"), Boolean))
        '
        'Label416
        '
        resources.ApplyResources(Me.Label416, "Label416")
        Me.Label416.BackColor = System.Drawing.Color.Transparent
        Me.Label416.Name = "Label416"
        Me.HelpProvider1.SetShowHelp(Me.Label416, CType(resources.GetObject("Label416.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label416, CType(resources.GetObject("Label416.ShowHelp1"), Boolean))
        '
        'GroupBox56
        '
        Me.GroupBox56.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox56.Controls.Add(Me.CheckBox147)
        Me.GroupBox56.Controls.Add(Me.CheckBox145)
        Me.GroupBox56.Controls.Add(Me.GroupBox57)
        Me.GroupBox56.Controls.Add(Me.CheckBox144)
        Me.GroupBox56.Controls.Add(Me.Label434)
        Me.GroupBox56.Controls.Add(Me.Label420)
        Me.GroupBox56.Controls.Add(Me.Button212)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown72)
        Me.GroupBox56.Controls.Add(Me.DateTimePicker41)
        Me.GroupBox56.Controls.Add(Me.CheckBox142)
        Me.GroupBox56.Controls.Add(Me.Label419)
        Me.GroupBox56.Controls.Add(Me.DateTimePicker40)
        Me.GroupBox56.Controls.Add(Me.NumericUpDown71)
        Me.GroupBox56.Controls.Add(Me.Button183)
        Me.GroupBox56.Controls.Add(Me.CheckBox141)
        Me.GroupBox56.Controls.Add(Me.CheckBox140)
        Me.GroupBox56.Controls.Add(Me.CheckBox139)
        Me.GroupBox56.Controls.Add(Me.CheckBox138)
        Me.GroupBox56.Controls.Add(Me.Button213)
        resources.ApplyResources(Me.GroupBox56, "GroupBox56")
        Me.GroupBox56.Name = "GroupBox56"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox56, CType(resources.GetObject("GroupBox56.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox56, CType(resources.GetObject("GroupBox56.ShowHelp1"), Boolean))
        Me.GroupBox56.TabStop = False
        '
        'CheckBox145
        '
        resources.ApplyResources(Me.CheckBox145, "CheckBox145")
        Me.CheckBox145.Name = "CheckBox145"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox145, CType(resources.GetObject("CheckBox145.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox145, CType(resources.GetObject("CheckBox145.ShowHelp1"), Boolean))
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'GroupBox57
        '
        Me.GroupBox57.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox57.Controls.Add(Me.NumericUpDown67)
        Me.GroupBox57.Controls.Add(Me.Button206)
        resources.ApplyResources(Me.GroupBox57, "GroupBox57")
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.TabStop = False
        '
        'NumericUpDown67
        '
        resources.ApplyResources(Me.NumericUpDown67, "NumericUpDown67")
        Me.NumericUpDown67.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown67.Name = "NumericUpDown67"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown67, CType(resources.GetObject("NumericUpDown67.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown67, CType(resources.GetObject("NumericUpDown67.ShowHelp1"), Boolean))
        '
        'Button206
        '
        resources.ApplyResources(Me.Button206, "Button206")
        Me.Button206.Name = "Button206"
        Me.HelpProvider2.SetShowHelp(Me.Button206, CType(resources.GetObject("Button206.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button206, CType(resources.GetObject("Button206.ShowHelp1"), Boolean))
        Me.Button206.UseVisualStyleBackColor = True
        '
        'CheckBox144
        '
        resources.ApplyResources(Me.CheckBox144, "CheckBox144")
        Me.CheckBox144.Name = "CheckBox144"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox144, CType(resources.GetObject("CheckBox144.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox144, CType(resources.GetObject("CheckBox144.ShowHelp1"), Boolean))
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'Label434
        '
        resources.ApplyResources(Me.Label434, "Label434")
        Me.Label434.BackColor = System.Drawing.Color.Transparent
        Me.Label434.Name = "Label434"
        Me.HelpProvider1.SetShowHelp(Me.Label434, CType(resources.GetObject("Label434.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label434, CType(resources.GetObject("Label434.ShowHelp1"), Boolean))
        '
        'Label420
        '
        resources.ApplyResources(Me.Label420, "Label420")
        Me.Label420.Name = "Label420"
        Me.HelpProvider1.SetShowHelp(Me.Label420, CType(resources.GetObject("Label420.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label420, CType(resources.GetObject("Label420.ShowHelp1"), Boolean))
        '
        'Button212
        '
        resources.ApplyResources(Me.Button212, "Button212")
        Me.Button212.Name = "Button212"
        Me.HelpProvider2.SetShowHelp(Me.Button212, CType(resources.GetObject("Button212.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button212, CType(resources.GetObject("Button212.ShowHelp1"), Boolean))
        Me.Button212.UseVisualStyleBackColor = True
        '
        'NumericUpDown72
        '
        resources.ApplyResources(Me.NumericUpDown72, "NumericUpDown72")
        Me.NumericUpDown72.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NumericUpDown72.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown72.Name = "NumericUpDown72"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown72, CType(resources.GetObject("NumericUpDown72.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown72, CType(resources.GetObject("NumericUpDown72.ShowHelp1"), Boolean))
        Me.NumericUpDown72.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'DateTimePicker41
        '
        resources.ApplyResources(Me.DateTimePicker41, "DateTimePicker41")
        Me.DateTimePicker41.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker41.Name = "DateTimePicker41"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker41, CType(resources.GetObject("DateTimePicker41.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker41, CType(resources.GetObject("DateTimePicker41.ShowHelp1"), Boolean))
        Me.DateTimePicker41.ShowUpDown = True
        Me.DateTimePicker41.Value = New Date(2014, 4, 6, 5, 0, 0, 0)
        '
        'CheckBox142
        '
        resources.ApplyResources(Me.CheckBox142, "CheckBox142")
        Me.CheckBox142.Name = "CheckBox142"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox142, CType(resources.GetObject("CheckBox142.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox142, CType(resources.GetObject("CheckBox142.ShowHelp1"), Boolean))
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'Label419
        '
        resources.ApplyResources(Me.Label419, "Label419")
        Me.Label419.Name = "Label419"
        Me.HelpProvider1.SetShowHelp(Me.Label419, CType(resources.GetObject("Label419.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label419, CType(resources.GetObject("Label419.ShowHelp1"), Boolean))
        '
        'DateTimePicker40
        '
        resources.ApplyResources(Me.DateTimePicker40, "DateTimePicker40")
        Me.DateTimePicker40.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker40.Name = "DateTimePicker40"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker40, CType(resources.GetObject("DateTimePicker40.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker40, CType(resources.GetObject("DateTimePicker40.ShowHelp1"), Boolean))
        Me.DateTimePicker40.ShowUpDown = True
        Me.DateTimePicker40.Value = New Date(2014, 4, 6, 23, 0, 0, 0)
        '
        'NumericUpDown71
        '
        Me.NumericUpDown71.DecimalPlaces = 1
        Me.NumericUpDown71.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.NumericUpDown71, "NumericUpDown71")
        Me.NumericUpDown71.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown71.Name = "NumericUpDown71"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown71, CType(resources.GetObject("NumericUpDown71.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown71, CType(resources.GetObject("NumericUpDown71.ShowHelp1"), Boolean))
        Me.NumericUpDown71.Value = New Decimal(New Integer() {55, 0, 0, 65536})
        '
        'Button183
        '
        resources.ApplyResources(Me.Button183, "Button183")
        Me.Button183.Name = "Button183"
        Me.HelpProvider2.SetShowHelp(Me.Button183, CType(resources.GetObject("Button183.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button183, CType(resources.GetObject("Button183.ShowHelp1"), Boolean))
        Me.Button183.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        resources.ApplyResources(Me.CheckBox141, "CheckBox141")
        Me.CheckBox141.Name = "CheckBox141"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox141, CType(resources.GetObject("CheckBox141.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox141, CType(resources.GetObject("CheckBox141.ShowHelp1"), Boolean))
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'CheckBox140
        '
        resources.ApplyResources(Me.CheckBox140, "CheckBox140")
        Me.CheckBox140.Name = "CheckBox140"
    End Sub

End Class

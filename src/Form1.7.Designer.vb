Partial Class Form1
    Inherits System.Windows.Forms.Form

    'UWAGA: następująca procedura jest wymagana przez Projektanta formularzy systemu Windows
    'Możesz to modyfikować, używając Projektanta formularzy systemu Windows.  
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Button101
        '
        HelpProvider2.SetShowHelp(Button101, CType(resources.GetObject("Button101.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button101, CType(resources.GetObject("Button101.ShowHelp1"), Boolean))
        Button101.UseVisualStyleBackColor = True
        '
        'Button92
        '
        resources.ApplyResources(Button92, "Button92")
        Button92.Name = "Button92"
        HelpProvider2.SetShowHelp(Button92, CType(resources.GetObject("Button92.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button92, CType(resources.GetObject("Button92.ShowHelp1"), Boolean))
        Button92.UseVisualStyleBackColor = True
        '
        'Label313
        '
        resources.ApplyResources(Label313, "Label313")
        Label313.Name = "Label313"
        HelpProvider1.SetShowHelp(Label313, CType(resources.GetObject("Label313.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label313, CType(resources.GetObject("Label313.ShowHelp1"), Boolean))
        '
        'CheckBox77
        '
        resources.ApplyResources(CheckBox77, "CheckBox77")
        Me.CheckBox77.Name = "CheckBox77"
        HelpProvider2.SetShowHelp(CheckBox77, CType(resources.GetObject("CheckBox77.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox77, CType(resources.GetObject("CheckBox77.ShowHelp1"), Boolean))
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        resources.ApplyResources(Me.CheckBox78, "CheckBox78")
        Me.CheckBox78.Name = "CheckBox78"
        HelpProvider2.SetShowHelp(CheckBox78, CType(resources.GetObject("CheckBox78.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox78, CType(resources.GetObject("CheckBox78.ShowHelp1"), Boolean))
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        resources.ApplyResources(Me.CheckBox79, "CheckBox79")
        Me.CheckBox79.Name = "CheckBox79"
        HelpProvider2.SetShowHelp(CheckBox79, CType(resources.GetObject("CheckBox79.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox79, CType(resources.GetObject("CheckBox79.ShowHelp1"), Boolean))
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        resources.ApplyResources(Me.CheckBox84, "CheckBox84")
        Me.CheckBox84.Name = "CheckBox84"
        HelpProvider2.SetShowHelp(CheckBox84, CType(resources.GetObject("CheckBox84.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox84, CType(resources.GetObject("CheckBox84.ShowHelp1"), Boolean))
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'Label343
        '
        resources.ApplyResources(Label343, "Label343")
        Label343.Name = "Label343"
        HelpProvider1.SetShowHelp(Label343, CType(resources.GetObject("Label343.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label343, CType(resources.GetObject("Label343.ShowHelp1"), Boolean))
        '
        'CheckBox80
        '
        resources.ApplyResources(Me.CheckBox80, "CheckBox80")
        Me.CheckBox80.Name = "CheckBox80"
        HelpProvider2.SetShowHelp(CheckBox80, CType(resources.GetObject("CheckBox80.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox80, CType(resources.GetObject("CheckBox80.ShowHelp1"), Boolean))
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        resources.ApplyResources(Me.CheckBox81, "CheckBox81")
        Me.CheckBox81.Name = "CheckBox81"
        HelpProvider2.SetShowHelp(CheckBox81, CType(resources.GetObject("CheckBox81.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox81, CType(resources.GetObject("CheckBox81.ShowHelp1"), Boolean))
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        resources.ApplyResources(Me.CheckBox82, "CheckBox82")
        Me.CheckBox82.Name = "CheckBox82"
        HelpProvider2.SetShowHelp(CheckBox82, CType(resources.GetObject("CheckBox82.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox82, CType(resources.GetObject("CheckBox82.ShowHelp1"), Boolean))
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        resources.ApplyResources(Me.CheckBox83, "CheckBox83")
        Me.CheckBox83.Name = "CheckBox83"
        HelpProvider2.SetShowHelp(CheckBox83, CType(resources.GetObject("CheckBox83.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox83, CType(resources.GetObject("CheckBox83.ShowHelp1"), Boolean))
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.Button100)
        Me.GroupBox30.Controls.Add(Me.Button91)
        Me.GroupBox30.Controls.Add(Me.Label312)
        Me.GroupBox30.Controls.Add(Me.CheckBox76)
        Me.GroupBox30.Controls.Add(Me.Label340)
        Me.GroupBox30.Controls.Add(Me.CheckBox69)
        Me.GroupBox30.Controls.Add(Me.CheckBox70)
        Me.GroupBox30.Controls.Add(Me.CheckBox71)
        Me.GroupBox30.Controls.Add(Me.CheckBox72)
        Me.GroupBox30.Controls.Add(Me.CheckBox73)
        Me.GroupBox30.Controls.Add(Me.CheckBox74)
        Me.GroupBox30.Controls.Add(Me.CheckBox75)
        resources.ApplyResources(Me.GroupBox30, "GroupBox30")
        Me.GroupBox30.Name = "GroupBox30"
        HelpProvider1.SetShowHelp(GroupBox30, CType(resources.GetObject("GroupBox30.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(GroupBox30, CType(resources.GetObject("GroupBox30.ShowHelp1"), Boolean))
        Me.GroupBox30.TabStop = False
        '
        'Button100
        '
        resources.ApplyResources(Me.Button100, "Button100")
        Me.Button100.Name = "Button100"
        HelpProvider2.SetShowHelp(Button100, CType(resources.GetObject("Button100.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button100, CType(resources.GetObject("Button100.ShowHelp1"), Boolean))
        Me.Button100.UseVisualStyleBackColor = True
        '
        'Button91
        '
        resources.ApplyResources(Me.Button91, "Button91")
        Me.Button91.Name = "Button91"
        HelpProvider2.SetShowHelp(Button91, CType(resources.GetObject("Button91.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button91, CType(resources.GetObject("Button91.ShowHelp1"), Boolean))
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Label312
        '
        resources.ApplyResources(Label312, "Label312")
        Label312.Name = "Label312"
        HelpProvider1.SetShowHelp(Label312, CType(resources.GetObject("Label312.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label312, CType(resources.GetObject("Label312.ShowHelp1"), Boolean))
        '
        'CheckBox76
        '
        resources.ApplyResources(Me.CheckBox76, "CheckBox76")
        Me.CheckBox76.Name = "CheckBox76"
        HelpProvider2.SetShowHelp(CheckBox76, CType(resources.GetObject("CheckBox76.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox76, CType(resources.GetObject("CheckBox76.ShowHelp1"), Boolean))
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'Label340
        '
        resources.ApplyResources(Label340, "Label340")
        Label340.Name = "Label340"
        HelpProvider1.SetShowHelp(Label340, CType(resources.GetObject("Label340.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label340, CType(resources.GetObject("Label340.ShowHelp1"), Boolean))
        '
        'CheckBox69
        '
        resources.ApplyResources(Me.CheckBox69, "CheckBox69")
        Me.CheckBox69.Name = "CheckBox69"
        HelpProvider2.SetShowHelp(CheckBox69, CType(resources.GetObject("CheckBox69.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox69, CType(resources.GetObject("CheckBox69.ShowHelp1"), Boolean))
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        resources.ApplyResources(Me.CheckBox70, "CheckBox70")
        Me.CheckBox70.Name = "CheckBox70"
        HelpProvider2.SetShowHelp(CheckBox70, CType(resources.GetObject("CheckBox70.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox70, CType(resources.GetObject("CheckBox70.ShowHelp1"), Boolean))
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        resources.ApplyResources(Me.CheckBox71, "CheckBox71")
        Me.CheckBox71.Name = "CheckBox71"
        HelpProvider2.SetShowHelp(CheckBox71, CType(resources.GetObject("CheckBox71.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox71, CType(resources.GetObject("CheckBox71.ShowHelp1"), Boolean))
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        resources.ApplyResources(Me.CheckBox72, "CheckBox72")
        Me.CheckBox72.Name = "CheckBox72"
        HelpProvider2.SetShowHelp(CheckBox72, CType(resources.GetObject("CheckBox72.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox72, CType(resources.GetObject("CheckBox72.ShowHelp1"), Boolean))
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        resources.ApplyResources(Me.CheckBox73, "CheckBox73")
        Me.CheckBox73.Name = "CheckBox73"
        HelpProvider2.SetShowHelp(CheckBox73, CType(resources.GetObject("CheckBox73.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox73, CType(resources.GetObject("CheckBox73.ShowHelp1"), Boolean))
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'CheckBox74
        '
        resources.ApplyResources(Me.CheckBox74, "CheckBox74")
        Me.CheckBox74.Name = "CheckBox74"
        HelpProvider2.SetShowHelp(CheckBox74, CType(resources.GetObject("CheckBox74.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox74, CType(resources.GetObject("CheckBox74.ShowHelp1"), Boolean))
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        resources.ApplyResources(Me.CheckBox75, "CheckBox75")
        Me.CheckBox75.Name = "CheckBox75"
        HelpProvider2.SetShowHelp(CheckBox75, CType(resources.GetObject("CheckBox75.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox75, CType(resources.GetObject("CheckBox75.ShowHelp1"), Boolean))
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.CheckBox68)
        Me.GroupBox29.Controls.Add(Me.Label337)
        Me.GroupBox29.Controls.Add(Me.Button98)
        Me.GroupBox29.Controls.Add(Me.Button90)
        Me.GroupBox29.Controls.Add(Me.Label311)
        Me.GroupBox29.Controls.Add(Me.CheckBox66)
        Me.GroupBox29.Controls.Add(Me.CheckBox60)
        Me.GroupBox29.Controls.Add(Me.CheckBox65)
        Me.GroupBox29.Controls.Add(Me.CheckBox61)
        Me.GroupBox29.Controls.Add(Me.CheckBox64)
        Me.GroupBox29.Controls.Add(Me.CheckBox62)
        Me.GroupBox29.Controls.Add(Me.CheckBox63)
        resources.ApplyResources(Me.GroupBox29, "GroupBox29")
        Me.GroupBox29.Name = "GroupBox29"
        HelpProvider1.SetShowHelp(GroupBox29, CType(resources.GetObject("GroupBox29.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(GroupBox29, CType(resources.GetObject("GroupBox29.ShowHelp1"), Boolean))
        Me.GroupBox29.TabStop = False
        '
        'CheckBox68
        '
        resources.ApplyResources(Me.CheckBox68, "CheckBox68")
        Me.CheckBox68.Name = "CheckBox68"
        HelpProvider2.SetShowHelp(CheckBox68, CType(resources.GetObject("CheckBox68.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox68, CType(resources.GetObject("CheckBox68.ShowHelp1"), Boolean))
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'Label337
        '
        resources.ApplyResources(Label337, "Label337")
        Label337.Name = "Label337"
        HelpProvider1.SetShowHelp(Label337, CType(resources.GetObject("Label337.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label337, CType(resources.GetObject("Label337.ShowHelp1"), Boolean))
        '
        'Button98
        '
        resources.ApplyResources(Me.Button98, "Button98")
        Me.Button98.Name = "Button98"
        HelpProvider2.SetShowHelp(Button98, CType(resources.GetObject("Button98.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button98, CType(resources.GetObject("Button98.ShowHelp1"), Boolean))
        Me.Button98.UseVisualStyleBackColor = True
        '
        'Button90
        '
        resources.ApplyResources(Me.Button90, "Button90")
        Me.Button90.Name = "Button90"
        HelpProvider2.SetShowHelp(Button90, CType(resources.GetObject("Button90.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button90, CType(resources.GetObject("Button90.ShowHelp1"), Boolean))
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Label311
        '
        resources.ApplyResources(Label311, "Label311")
        Label311.Name = "Label311"
        HelpProvider1.SetShowHelp(Label311, CType(resources.GetObject("Label311.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label311, CType(resources.GetObject("Label311.ShowHelp1"), Boolean))
        '
        'CheckBox66
        '
        resources.ApplyResources(Me.CheckBox66, "CheckBox66")
        Me.CheckBox66.Name = "CheckBox66"
        HelpProvider2.SetShowHelp(CheckBox66, CType(resources.GetObject("CheckBox66.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox66, CType(resources.GetObject("CheckBox66.ShowHelp1"), Boolean))
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        resources.ApplyResources(Me.CheckBox60, "CheckBox60")
        Me.CheckBox60.Name = "CheckBox60"
        HelpProvider2.SetShowHelp(CheckBox60, CType(resources.GetObject("CheckBox60.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox60, CType(resources.GetObject("CheckBox60.ShowHelp1"), Boolean))
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox65
        '
        resources.ApplyResources(Me.CheckBox65, "CheckBox65")
        Me.CheckBox65.Name = "CheckBox65"
        HelpProvider2.SetShowHelp(CheckBox65, CType(resources.GetObject("CheckBox65.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox65, CType(resources.GetObject("CheckBox65.ShowHelp1"), Boolean))
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        resources.ApplyResources(Me.CheckBox61, "CheckBox61")
        Me.CheckBox61.Name = "CheckBox61"
        HelpProvider2.SetShowHelp(CheckBox61, CType(resources.GetObject("CheckBox61.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox61, CType(resources.GetObject("CheckBox61.ShowHelp1"), Boolean))
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckBox64
        '
        resources.ApplyResources(Me.CheckBox64, "CheckBox64")
        Me.CheckBox64.Name = "CheckBox64"
        HelpProvider2.SetShowHelp(CheckBox64, CType(resources.GetObject("CheckBox64.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox64, CType(resources.GetObject("CheckBox64.ShowHelp1"), Boolean))
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        resources.ApplyResources(Me.CheckBox62, "CheckBox62")
        Me.CheckBox62.Name = "CheckBox62"
        HelpProvider2.SetShowHelp(CheckBox62, CType(resources.GetObject("CheckBox62.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox62, CType(resources.GetObject("CheckBox62.ShowHelp1"), Boolean))
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox63
        '
        resources.ApplyResources(Me.CheckBox63, "CheckBox63")
        Me.CheckBox63.Name = "CheckBox63"
        HelpProvider2.SetShowHelp(CheckBox63, CType(resources.GetObject("CheckBox63.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox63, CType(resources.GetObject("CheckBox63.ShowHelp1"), Boolean))
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.BackgroundImage = My.Resources.Resources.tlo_dosers66
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Controls.Add(Me.GroupBox10)
        Me.TabPage7.Name = "TabPage7"
        HelpProvider2.SetShowHelp(TabPage7, CType(resources.GetObject("TabPage7.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(TabPage7, CType(resources.GetObject("TabPage7.ShowHelp1"), Boolean))
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.GroupBox48)
        Me.GroupBox10.Controls.Add(Me.GroupBox49)
        Me.GroupBox10.Controls.Add(Me.GroupBox45)
        Me.GroupBox10.Controls.Add(Me.GroupBox44)
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.GroupBox1)
        Me.GroupBox10.Controls.Add(Me.GroupBox9)
        Me.GroupBox10.Controls.Add(Me.GroupBox5)
        Me.GroupBox10.Controls.Add(Me.GroupBox3)
        Me.GroupBox10.Controls.Add(Me.GroupBox2)
        Me.GroupBox10.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        HelpProvider1.SetShowHelp(GroupBox10, CType(resources.GetObject("GroupBox10.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(GroupBox10, CType(resources.GetObject("GroupBox10.ShowHelp1"), Boolean))
        Me.GroupBox10.TabStop = False
        '
        'GroupBox48
        '
        Me.GroupBox48.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox48.Controls.Add(Me.ComboBox50)
        Me.GroupBox48.Controls.Add(Me.PictureBox10)
        Me.GroupBox48.Controls.Add(Me.Label373)
        resources.ApplyResources(Me.GroupBox48, "GroupBox48")
        Me.GroupBox48.Name = "GroupBox48"
        HelpProvider1.SetShowHelp(GroupBox48, CType(resources.GetObject("GroupBox48.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(GroupBox48, CType(resources.GetObject("GroupBox48.ShowHelp1"), Boolean))
        Me.GroupBox48.TabStop = False
        '
        'ComboBox50
        '
        Me.ComboBox50.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {resources.GetString("ComboBox50.Items")})
        resources.ApplyResources(Me.ComboBox50, "ComboBox50")
        Me.ComboBox50.Name = "ComboBox50"
        HelpProvider1.SetShowHelp(ComboBox50, CType(resources.GetObject("ComboBox50.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(ComboBox50, CType(resources.GetObject("ComboBox50.ShowHelp1"), Boolean))
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.but_off
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.Name = "PictureBox10"
        HelpProvider1.SetShowHelp(PictureBox10, CType(resources.GetObject("PictureBox10.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(PictureBox10, CType(resources.GetObject("PictureBox10.ShowHelp1"), Boolean))
        Me.PictureBox10.TabStop = False
        '
        'Label373
        '
        resources.ApplyResources(Label373, "Label373")
        Label373.BackColor = System.Drawing.Color.Transparent
        Label373.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Label373.Name = "Label373"
        HelpProvider1.SetShowHelp(Label373, CType(resources.GetObject("Label373.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label373, CType(resources.GetObject("Label373.ShowHelp1"), Boolean))
        '
        'GroupBox49
        '
        Me.GroupBox49.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox49.Controls.Add(Me.ComboBox51)
        Me.GroupBox49.Controls.Add(Me.PictureBox11)
        Me.GroupBox49.Controls.Add(Me.Label374)
        resources.ApplyResources(Me.GroupBox49, "GroupBox49")
        Me.GroupBox49.Name = "GroupBox49"
        HelpProvider1.SetShowHelp(GroupBox49, CType(resources.GetObject("GroupBox49.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(GroupBox49, CType(resources.GetObject("GroupBox49.ShowHelp1"), Boolean))
        Me.GroupBox49.TabStop = False
        '
        'ComboBox51
        '
        Me.ComboBox51.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Items.AddRange(New Object() {resources.GetString("ComboBox51.Items")})
        resources.ApplyResources(Me.ComboBox51, "ComboBox51")
        Me.ComboBox51.Name = "ComboBox51"
        HelpProvider1.SetShowHelp(ComboBox51, CType(resources.GetObject("ComboBox51.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(ComboBox51, CType(resources.GetObject("ComboBox51.ShowHelp1"), Boolean))
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.but_off
        resources.ApplyResources(Me.PictureBox11, "PictureBox11")
        Me.PictureBox11.Name = "PictureBox11"
        HelpProvider1.SetShowHelp(PictureBox11, CType(resources.GetObject("PictureBox11.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(PictureBox11, CType(resources.GetObject("PictureBox11.ShowHelp1"), Boolean))
        Me.PictureBox11.TabStop = False
        '
        'Label374
        '
        resources.ApplyResources(Label374, "Label374")
        Label374.BackColor = System.Drawing.Color.Transparent
        Label374.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Label374.Name = "Label374"
        HelpProvider1.SetShowHelp(Label374, CType(resources.GetObject("Label374.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label374, CType(resources.GetObject("Label374.ShowHelp1"), Boolean))
        '
        'GroupBox45
        '
        Me.GroupBox45.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox45.Controls.Add(Me.CheckBox48)
        Me.GroupBox45.Controls.Add(Me.NumericUpDown52)
        Me.GroupBox45.Controls.Add(Me.NumericUpDown28)
        Me.GroupBox45.Controls.Add(Me.Label203)
        Me.GroupBox45.Controls.Add(Me.Label213)
        Me.GroupBox45.Controls.Add(Me.Button165)
        Me.GroupBox45.Controls.Add(Me.Button41)
        Me.GroupBox45.Controls.Add(Me.CheckBox104)
        Me.GroupBox45.Controls.Add(Me.Button166)
        Me.GroupBox45.Controls.Add(Me.NumericUpDown53)
        Me.GroupBox45.Controls.Add(Me.Label205)
        Me.GroupBox45.Controls.Add(Me.Label206)
        Me.GroupBox45.Controls.Add(Me.Button167)
        Me.GroupBox45.Controls.Add(Me.Label209)
        Me.GroupBox45.Controls.Add(Me.Label216)
        Me.GroupBox45.Controls.Add(Me.Label217)
        Me.GroupBox45.Controls.Add(Me.ComboBox46)
        resources.ApplyResources(Me.GroupBox45, "GroupBox45")
        Me.GroupBox45.Name = "GroupBox45"
        HelpProvider1.SetShowHelp(GroupBox45, CType(resources.GetObject("GroupBox45.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(GroupBox45, CType(resources.GetObject("GroupBox45.ShowHelp1"), Boolean))
        Me.GroupBox45.TabStop = False
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.DecimalPlaces = 2
        Me.NumericUpDown52.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.NumericUpDown52, "NumericUpDown52")
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {45, 0, 0, 0})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        HelpProvider1.SetShowHelp(Me.NumericUpDown52, CType(resources.GetObject("NumericUpDown52.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Me.NumericUpDown52, CType(resources.GetObject("NumericUpDown52.ShowHelp1"), Boolean))
        Me.NumericUpDown52.Value = New Decimal(New Integer() {100, 0, 0, 65536})
        '
        'Label203
        '
        resources.ApplyResources(Label203, "Label203")
        Label203.Name = "Label203"
        HelpProvider1.SetShowHelp(Label203, CType(resources.GetObject("Label203.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label203, CType(resources.GetObject("Label203.ShowHelp1"), Boolean))
        '
        'Button165
        '
        resources.ApplyResources(Me.Button165, "Button165")
        Me.Button165.Name = "Button165"
        HelpProvider2.SetShowHelp(Button165, CType(resources.GetObject("Button165.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button165, CType(resources.GetObject("Button165.ShowHelp1"), Boolean))
        Me.Button165.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        resources.ApplyResources(Me.CheckBox104, "CheckBox104")
        Me.CheckBox104.Name = "CheckBox104"
        HelpProvider2.SetShowHelp(CheckBox104, CType(resources.GetObject("CheckBox104.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox104, CType(resources.GetObject("CheckBox104.ShowHelp1"), Boolean))
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'Button166
        '
        resources.ApplyResources(Me.Button166, "Button166")
        Me.Button166.Name = "Button166"
        HelpProvider2.SetShowHelp(Button166, CType(resources.GetObject("Button166.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button166, CType(resources.GetObject("Button166.ShowHelp1"), Boolean))
        Me.Button166.UseVisualStyleBackColor = True
        '
        'NumericUpDown53
        '
        Me.NumericUpDown53.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown53, "NumericUpDown53")
        Me.NumericUpDown53.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        HelpProvider1.SetShowHelp(Me.NumericUpDown53, CType(resources.GetObject("NumericUpDown53.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Me.NumericUpDown53, CType(resources.GetObject("NumericUpDown53.ShowHelp1"), Boolean))
        Me.NumericUpDown53.Value = New Decimal(New Integer() {1000, 0, 0, 65536})
        '
        'Label205
        '
        resources.ApplyResources(Label205, "Label205")
        Label205.Name = "Label205"
        HelpProvider1.SetShowHelp(Label205, CType(resources.GetObject("Label205.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label205, CType(resources.GetObject("Label205.ShowHelp1"), Boolean))
        '
        'Label206
        '
        resources.ApplyResources(Label206, "Label206")
        Label206.Name = "Label206"
        HelpProvider1.SetShowHelp(Label206, CType(resources.GetObject("Label206.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label206, CType(resources.GetObject("Label206.ShowHelp1"), Boolean))
        '
        'Button167
        '
        resources.ApplyResources(Me.Button167, "Button167")
        Me.Button167.Name = "Button167"
        HelpProvider2.SetShowHelp(Button167, CType(resources.GetObject("Button167.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button167, CType(resources.GetObject("Button167.ShowHelp1"), Boolean))
        Me.Button167.UseVisualStyleBackColor = True
        '
        'Label209
        '
        resources.ApplyResources(Label209, "Label209")
        Label209.Name = "Label209"
        HelpProvider1.SetShowHelp(Label209, CType(resources.GetObject("Label209.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label209, CType(resources.GetObject("Label209.ShowHelp1"), Boolean))
        '
        'Label216
        '
        resources.ApplyResources(Label216, "Label216")
        Label216.Name = "Label216"
        HelpProvider1.SetShowHelp(Label216, CType(resources.GetObject("Label216.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label216, CType(resources.GetObject("Label216.ShowHelp1"), Boolean))
        '
        'Label217
        '
        resources.ApplyResources(Label217, "Label217")
        Label217.Name = "Label217"
        HelpProvider1.SetShowHelp(Label217, CType(resources.GetObject("Label217.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label217, CType(resources.GetObject("Label217.ShowHelp1"), Boolean))
        '
        'ComboBox46
        '
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {resources.GetString("ComboBox46.Items")})
        resources.ApplyResources(Me.ComboBox46, "ComboBox46")
        Me.ComboBox46.Name = "ComboBox46"
        HelpProvider1.SetShowHelp(ComboBox46, CType(resources.GetObject("ComboBox46.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(ComboBox46, CType(resources.GetObject("ComboBox46.ShowHelp1"), Boolean))
        '
        'GroupBox44
        '
        Me.GroupBox44.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox44.Controls.Add(Me.ComboBox45)
        Me.GroupBox44.Controls.Add(Me.Label165)
        Me.GroupBox44.Controls.Add(Me.Button135)
        Me.GroupBox44.Controls.Add(Me.Label344)
        Me.GroupBox44.Controls.Add(Me.Button133)
        Me.GroupBox44.Controls.Add(Me.Label342)
        Me.GroupBox44.Controls.Add(Me.Label341)
        Me.GroupBox44.Controls.Add(Me.NumericUpDown44)
        Me.GroupBox44.Controls.Add(Me.Button132)
        Me.GroupBox44.Controls.Add(Me.ComboBox43)
        resources.ApplyResources(Me.GroupBox44, "GroupBox44")
        Me.GroupBox44.Name = "GroupBox44"
        HelpProvider1.SetShowHelp(GroupBox44, CType(resources.GetObject("GroupBox44.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(GroupBox44, CType(resources.GetObject("GroupBox44.ShowHelp1"), Boolean))
        Me.GroupBox44.TabStop = False
        '
        'ComboBox45
        '
        Me.ComboBox45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {resources.GetString("ComboBox45.Items"), resources.GetString("ComboBox45.Items1"), resources.GetString("ComboBox45.Items2"), resources.GetString("ComboBox45.Items3"), resources.GetString("ComboBox45.Items4"), resources.GetString("ComboBox45.Items5"), resources.GetString("ComboBox45.Items6")})
        resources.ApplyResources(Me.ComboBox45, "ComboBox45")
        Me.ComboBox45.Name = "ComboBox45"
        '
        'Label165
        '
        resources.ApplyResources(Label165, "Label165")
        Label165.Name = "Label165"
        HelpProvider1.SetShowHelp(Label165, CType(resources.GetObject("Label165.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label165, CType(resources.GetObject("Label165.ShowHelp1"), Boolean))
        '
        'Button135
        '
        resources.ApplyResources(Me.Button135, "Button135")
        Me.Button135.Name = "Button135"
        HelpProvider2.SetShowHelp(Button135, CType(resources.GetObject("Button135.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button135, CType(resources.GetObject("Button135.ShowHelp1"), Boolean))
        Me.Button135.UseVisualStyleBackColor = True
        '
        'Label344
        '
        resources.ApplyResources(Label344, "Label344")
        Label344.Name = "Label344"
        HelpProvider1.SetShowHelp(Label344, CType(resources.GetObject("Label344.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label344, CType(resources.GetObject("Label344.ShowHelp1"), Boolean))
        '
        'Button133
        '
        resources.ApplyResources(Me.Button133, "Button133")
        Me.Button133.Name = "Button133"
        HelpProvider2.SetShowHelp(Button133, CType(resources.GetObject("Button133.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button133, CType(resources.GetObject("Button133.ShowHelp1"), Boolean))
        Me.Button133.UseVisualStyleBackColor = True
        '
        'Label342
        '
        resources.ApplyResources(Label342, "Label342")
        Label342.Name = "Label342"
        HelpProvider1.SetShowHelp(Label342, CType(resources.GetObject("Label342.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label342, CType(resources.GetObject("Label342.ShowHelp1"), Boolean))
        '
        'Label341
        '
        resources.ApplyResources(Label341, "Label341")
        Label341.Name = "Label341"
        HelpProvider1.SetShowHelp(Label341, CType(resources.GetObject("Label341.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label341, CType(resources.GetObject("Label341.ShowHelp1"), Boolean))
        '
        'NumericUpDown44
        '
        resources.ApplyResources(Me.NumericUpDown44, "NumericUpDown44")
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown44.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        HelpProvider1.SetShowHelp(Me.NumericUpDown44, CType(resources.GetObject("NumericUpDown44.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Me.NumericUpDown44, CType(resources.GetObject("NumericUpDown44.ShowHelp1"), Boolean))
        Me.NumericUpDown44.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Button132
        '
        resources.ApplyResources(Me.Button132, "Button132")
        Me.Button132.Name = "Button132"
        HelpProvider2.SetShowHelp(Button132, CType(resources.GetObject("Button132.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button132, CType(resources.GetObject("Button132.ShowHelp1"), Boolean))
        Me.Button132.UseVisualStyleBackColor = True
        '
        'ComboBox43
        '
        Me.ComboBox43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {resources.GetString("ComboBox43.Items"), resources.GetString("ComboBox43.Items1")})
        resources.ApplyResources(Me.ComboBox43, "ComboBox43")
        Me.ComboBox43.Name = "ComboBox43"
        HelpProvider1.SetShowHelp(ComboBox43, CType(resources.GetObject("ComboBox43.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(ComboBox43, CType(resources.GetObject("ComboBox43.ShowHelp1"), Boolean))
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.ComboBox15)
        Me.GroupBox11.Controls.Add(Me.Label43)
        Me.GroupBox11.Controls.Add(Me.PictureBox29)
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Name = "GroupBox11"
        HelpProvider1.SetShowHelp(GroupBox11, CType(resources.GetObject("GroupBox11.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(GroupBox11, CType(resources.GetObject("GroupBox11.ShowHelp1"), Boolean))
        Me.GroupBox11.TabStop = False
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {resources.GetString("ComboBox15.Items"), resources.GetString("ComboBox15.Items1"), resources.GetString("ComboBox15.Items2")})
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.Name = "ComboBox15"
        HelpProvider1.SetShowHelp(ComboBox15, CType(resources.GetObject("ComboBox15.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(ComboBox15, CType(resources.GetObject("ComboBox15.ShowHelp1"), Boolean))
        '
        'Label43
        '
        resources.ApplyResources(Label43, "Label43")
        Label43.BackColor = System.Drawing.Color.Transparent
        Label43.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Label43.Name = "Label43"
        HelpProvider1.SetShowHelp(Label43, CType(resources.GetObject("Label43.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label43, CType(resources.GetObject("Label43.ShowHelp1"), Boolean))
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = My.Resources.Resources.but_off
        resources.ApplyResources(Me.PictureBox29, "PictureBox29")
        Me.PictureBox29.Name = "PictureBox29"
        HelpProvider1.SetShowHelp(PictureBox29, CType(resources.GetObject("PictureBox29.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(PictureBox29, CType(resources.GetObject("PictureBox29.ShowHelp1"), Boolean))
        Me.PictureBox29.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.NumericUpDown49)
        Me.GroupBox1.Controls.Add(Me.Button89)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown39)
        Me.GroupBox1.Controls.Add(Me.Button64)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown30)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Button48)
        Me.GroupBox1.Controls.Add(Me.CheckBox50)
        Me.GroupBox1.Controls.Add(Me.Button38)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown29)
        Me.GroupBox1.Controls.Add(Me.Label310)
        Me.GroupBox1.Controls.Add(Me.Label84)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.Button42)
        Me.GroupBox1.Controls.Add(Me.Label211)
        Me.GroupBox1.Controls.Add(Me.Label210)
        Me.GroupBox1.Controls.Add(Me.CheckBox41)
        Me.GroupBox1.Controls.Add(Me.Label212)
        Me.GroupBox1.Controls.Add(Me.Label207)
        Me.GroupBox1.Controls.Add(Me.Label208)
        Me.GroupBox1.Controls.Add(Me.ComboBox14)
        Me.GroupBox1.Controls.Add(Me.ComboBox39)
        Me.GroupBox1.Controls.Add(Me.ComboBox13)
        Me.GroupBox1.Controls.Add(Me.Button37)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        HelpProvider1.SetShowHelp(GroupBox1, CType(resources.GetObject("GroupBox1.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(GroupBox1, CType(resources.GetObject("GroupBox1.ShowHelp1"), Boolean))
        Me.GroupBox1.TabStop = False
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.DecimalPlaces = 2
        Me.NumericUpDown49.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.NumericUpDown49, "NumericUpDown49")
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        HelpProvider1.SetShowHelp(Me.NumericUpDown49, CType(resources.GetObject("NumericUpDown49.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Me.NumericUpDown49, CType(resources.GetObject("NumericUpDown49.ShowHelp1"), Boolean))
        '
        'Button89
        '
        resources.ApplyResources(Me.Button89, "Button89")
        Me.Button89.Name = "Button89"
        HelpProvider2.SetShowHelp(Button89, CType(resources.GetObject("Button89.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button89, CType(resources.GetObject("Button89.ShowHelp1"), Boolean))
        Me.Button89.UseVisualStyleBackColor = True
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDown39, "NumericUpDown39")
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        HelpProvider1.SetShowHelp(Me.NumericUpDown39, CType(resources.GetObject("NumericUpDown39.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Me.NumericUpDown39, CType(resources.GetObject("NumericUpDown39.ShowHelp1"), Boolean))
        Me.NumericUpDown39.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Button64
        '
        resources.ApplyResources(Me.Button64, "Button64")
        Me.Button64.Name = "Button64"
        HelpProvider2.SetShowHelp(Button64, CType(resources.GetObject("Button64.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button64, CType(resources.GetObject("Button64.ShowHelp1"), Boolean))
        Me.Button64.UseVisualStyleBackColor = True
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.DecimalPlaces = 2
        Me.NumericUpDown30.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.NumericUpDown30, "NumericUpDown30")
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {45, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        HelpProvider1.SetShowHelp(Me.NumericUpDown30, CType(resources.GetObject("NumericUpDown30.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Me.NumericUpDown30, CType(resources.GetObject("NumericUpDown30.ShowHelp1"), Boolean))
        Me.NumericUpDown30.Value = New Decimal(New Integer() {100, 0, 0, 65536})
        '
        'Label50
        '
        resources.ApplyResources(Label50, "Label50")
        Label50.Name = "Label50"
        HelpProvider1.SetShowHelp(Label50, CType(resources.GetObject("Label50.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label50, CType(resources.GetObject("Label50.ShowHelp1"), Boolean))
        '
        'Button48
        '
        resources.ApplyResources(Me.Button48, "Button48")
        Me.Button48.Name = "Button48"
        HelpProvider2.SetShowHelp(Button48, CType(resources.GetObject("Button48.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button48, CType(resources.GetObject("Button48.ShowHelp1"), Boolean))
        Me.Button48.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        resources.ApplyResources(Me.CheckBox50, "CheckBox50")
        Me.CheckBox50.Name = "CheckBox50"
        HelpProvider2.SetShowHelp(CheckBox50, CType(resources.GetObject("CheckBox50.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(CheckBox50, CType(resources.GetObject("CheckBox50.ShowHelp1"), Boolean))
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'Button38
        '
        resources.ApplyResources(Me.Button38, "Button38")
        Me.Button38.Name = "Button38"
        HelpProvider2.SetShowHelp(Button38, CType(resources.GetObject("Button38.ShowHelp"), Boolean))
        HelpProvider1.SetShowHelp(Button38, CType(resources.GetObject("Button38.ShowHelp1"), Boolean))
        Me.Button38.UseVisualStyleBackColor = True
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDown29, "NumericUpDown29")
        Me.NumericUpDown29.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        HelpProvider1.SetShowHelp(Me.NumericUpDown29, CType(resources.GetObject("NumericUpDown29.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Me.NumericUpDown29, CType(resources.GetObject("NumericUpDown29.ShowHelp1"), Boolean))
        Me.NumericUpDown29.Value = New Decimal(New Integer() {1000, 0, 0, 65536})
        '
        'Label310
        '
        resources.ApplyResources(Label310, "Label310")
        Label310.Name = "Label310"
        HelpProvider1.SetShowHelp(Label310, CType(resources.GetObject("Label310.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label310, CType(resources.GetObject("Label310.ShowHelp1"), Boolean))
        '
        'Label84
        '
        resources.ApplyResources(Label84, "Label84")
        Label84.Name = "Label84"
        HelpProvider1.SetShowHelp(Label84, CType(resources.GetObject("Label84.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label84, CType(resources.GetObject("Label84.ShowHelp1"), Boolean))
        '
        'Label46
        '
        resources.ApplyResources(Label46, "Label46")
        Label46.Name = "Label46"
        HelpProvider1.SetShowHelp(Label46, CType(resources.GetObject("Label46.ShowHelp"), Boolean))
        HelpProvider2.SetShowHelp(Label46, CType(resources.GetObject("Label46.ShowHelp1"), Boolean))
        '
        'Button42
        '
        resources.ApplyResources(Me.Button42, "Button42")
        Me.Button42.Name = "Button42"
    End Sub

End Class

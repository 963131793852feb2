Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox23.Controls.Add(Me.Label304)
        resources.ApplyResources(Me.GroupBox23, "GroupBox23")
        Me.GroupBox23.Name = "GroupBox23"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox23, CType(resources.GetObject("GroupBox23.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox23, CType(resources.GetObject("GroupBox23.ShowHelp1"), Boolean))
        Me.GroupBox23.TabStop = False
        '
        'Label309
        '
        resources.ApplyResources(Me.Label309, "Label309")
        Me.Label309.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label309.Name = "Label309"
        Me.HelpProvider1.SetShowHelp(Me.Label309, CType(resources.GetObject("Label309.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label309, CType(resources.GetObject("Label309.ShowHelp1"), Boolean))
        '
        'Label308
        '
        resources.ApplyResources(Me.Label308, "Label308")
        Me.Label308.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label308.Name = "Label308"
        Me.HelpProvider1.SetShowHelp(Me.Label308, CType(resources.GetObject("Label308.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label308, CType(resources.GetObject("Label308.ShowHelp1"), Boolean))
        '
        'Label299
        '
        resources.ApplyResources(Me.Label299, "Label299")
        Me.Label299.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label299.Name = "Label299"
        Me.HelpProvider1.SetShowHelp(Me.Label299, CType(resources.GetObject("Label299.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label299, CType(resources.GetObject("Label299.ShowHelp1"), Boolean))
        '
        'Label304
        '
        resources.ApplyResources(Me.Label304, "Label304")
        Me.Label304.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label304.Name = "Label304"
        Me.HelpProvider1.SetShowHelp(Me.Label304, CType(resources.GetObject("Label304.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label304, CType(resources.GetObject("Label304.ShowHelp1"), Boolean))
        '
        'Label297
        '
        resources.ApplyResources(Me.Label297, "Label297")
        Me.Label297.Name = "Label297"
        Me.HelpProvider1.SetShowHelp(Me.Label297, CType(resources.GetObject("Label297.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label297, CType(resources.GetObject("Label297.ShowHelp1"), Boolean))
        '
        'Button86
        '
        resources.ApplyResources(Me.Button86, "Button86")
        Me.Button86.Name = "Button86"
        Me.HelpProvider2.SetShowHelp(Me.Button86, CType(resources.GetObject("Button86.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button86, CType(resources.GetObject("Button86.ShowHelp1"), Boolean))
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button84
        '
        resources.ApplyResources(Me.Button84, "Button84")
        Me.Button84.Name = "Button84"
        Me.HelpProvider2.SetShowHelp(Me.Button84, CType(resources.GetObject("Button84.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button84, CType(resources.GetObject("Button84.ShowHelp1"), Boolean))
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button85
        '
        resources.ApplyResources(Me.Button85, "Button85")
        Me.Button85.Name = "Button85"
        Me.HelpProvider2.SetShowHelp(Me.Button85, CType(resources.GetObject("Button85.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button85, CType(resources.GetObject("Button85.ShowHelp1"), Boolean))
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button22
        '
        resources.ApplyResources(Me.Button22, "Button22")
        Me.Button22.Name = "Button22"
        Me.HelpProvider2.SetShowHelp(Me.Button22, CType(resources.GetObject("Button22.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button22, CType(resources.GetObject("Button22.ShowHelp1"), Boolean))
        Me.Button22.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox28.Controls.Add(Me.Button168)
        Me.GroupBox28.Controls.Add(Me.Button111)
        Me.GroupBox28.Controls.Add(Me.Button110)
        Me.GroupBox28.Controls.Add(Me.CheckBox53)
        Me.GroupBox28.Controls.Add(Me.Button78)
        Me.GroupBox28.Controls.Add(Me.Button23)
        Me.GroupBox28.Controls.Add(Me.Button49)
        Me.GroupBox28.Controls.Add(Me.Button59)
        Me.GroupBox28.Controls.Add(Me.Button1)
        Me.GroupBox28.Controls.Add(Me.Button26)
        resources.ApplyResources(Me.GroupBox28, "GroupBox28")
        Me.GroupBox28.Name = "GroupBox28"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox28, CType(resources.GetObject("GroupBox28.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox28, CType(resources.GetObject("GroupBox28.ShowHelp1"), Boolean))
        Me.GroupBox28.TabStop = False
        '
        'Button168
        '
        resources.ApplyResources(Me.Button168, "Button168")
        Me.Button168.Name = "Button168"
        Me.HelpProvider2.SetShowHelp(Me.Button168, CType(resources.GetObject("Button168.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button168, CType(resources.GetObject("Button168.ShowHelp1"), Boolean))
        Me.Button168.UseVisualStyleBackColor = True
        '
        'Button111
        '
        resources.ApplyResources(Me.Button111, "Button111")
        Me.Button111.Name = "Button111"
        Me.HelpProvider2.SetShowHelp(Me.Button111, CType(resources.GetObject("Button111.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button111, CType(resources.GetObject("Button111.ShowHelp1"), Boolean))
        Me.Button111.UseVisualStyleBackColor = True
        '
        'Button110
        '
        resources.ApplyResources(Me.Button110, "Button110")
        Me.Button110.Name = "Button110"
        Me.HelpProvider2.SetShowHelp(Me.Button110, CType(resources.GetObject("Button110.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button110, CType(resources.GetObject("Button110.ShowHelp1"), Boolean))
        Me.Button110.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        resources.ApplyResources(Me.CheckBox53, "CheckBox53")
        Me.CheckBox53.Name = "CheckBox53"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox53, CType(resources.GetObject("CheckBox53.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox53, CType(resources.GetObject("CheckBox53.ShowHelp1"), Boolean))
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'Button78
        '
        resources.ApplyResources(Me.Button78, "Button78")
        Me.Button78.Name = "Button78"
        Me.HelpProvider2.SetShowHelp(Me.Button78, CType(resources.GetObject("Button78.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button78, CType(resources.GetObject("Button78.ShowHelp1"), Boolean))
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button23
        '
        resources.ApplyResources(Me.Button23, "Button23")
        Me.Button23.Name = "Button23"
        Me.HelpProvider2.SetShowHelp(Me.Button23, CType(resources.GetObject("Button23.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button23, CType(resources.GetObject("Button23.ShowHelp1"), Boolean))
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button49
        '
        resources.ApplyResources(Me.Button49, "Button49")
        Me.Button49.Name = "Button49"
        Me.HelpProvider2.SetShowHelp(Me.Button49, CType(resources.GetObject("Button49.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button49, CType(resources.GetObject("Button49.ShowHelp1"), Boolean))
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button59
        '
        resources.ApplyResources(Me.Button59, "Button59")
        Me.Button59.Name = "Button59"
        Me.HelpProvider2.SetShowHelp(Me.Button59, CType(resources.GetObject("Button59.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button59, CType(resources.GetObject("Button59.ShowHelp1"), Boolean))
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.HelpProvider2.SetShowHelp(Me.Button1, CType(resources.GetObject("Button1.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button1, CType(resources.GetObject("Button1.ShowHelp1"), Boolean))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Cursor = System.Windows.Forms.Cursors.No
        resources.ApplyResources(Me.Button26, "Button26")
        Me.Button26.Name = "Button26"
        Me.HelpProvider2.SetShowHelp(Me.Button26, CType(resources.GetObject("Button26.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button26, CType(resources.GetObject("Button26.ShowHelp1"), Boolean))
        Me.Button26.UseVisualStyleBackColor = True
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox26.Controls.Add(Me.Label89)
        Me.GroupBox26.Controls.Add(Me.VProgressBar1a)
        resources.ApplyResources(Me.GroupBox26, "GroupBox26")
        Me.GroupBox26.Name = "GroupBox26"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox26, CType(resources.GetObject("GroupBox26.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox26, CType(resources.GetObject("GroupBox26.ShowHelp1"), Boolean))
        Me.GroupBox26.TabStop = False
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.Name = "Label89"
        Me.HelpProvider1.SetShowHelp(Me.Label89, CType(resources.GetObject("Label89.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label89, CType(resources.GetObject("Label89.ShowHelp1"), Boolean))
        '
        'VProgressBar1a
        '
        Me.VProgressBar1a.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.VProgressBar1a, "VProgressBar1a")
        Me.VProgressBar1a.Name = "VProgressBar1a"
        Me.VProgressBar1a.ProgressBarFillStyle = VIBlend.WinForms.Controls.vProgressBar.vProgressBarFillStyle.Gradient
        Me.VProgressBar1a.RoundedCornersMask = CType(15, Byte)
        Me.HelpProvider1.SetShowHelp(Me.VProgressBar1a, CType(resources.GetObject("VProgressBar1a.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VProgressBar1a, CType(resources.GetObject("VProgressBar1a.ShowHelp1"), Boolean))
        Me.VProgressBar1a.Value = 0
        Me.VProgressBar1a.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.BILLIARD
        '
        'RichTextBox16
        '
        resources.ApplyResources(Me.RichTextBox16, "RichTextBox16")
        Me.RichTextBox16.Name = "RichTextBox16"
        Me.HelpProvider1.SetShowHelp(Me.RichTextBox16, CType(resources.GetObject("RichTextBox16.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RichTextBox16, CType(resources.GetObject("RichTextBox16.ShowHelp1"), Boolean))
        '
        'RichTextBox15
        '
        resources.ApplyResources(Me.RichTextBox15, "RichTextBox15")
        Me.RichTextBox15.Name = "RichTextBox15"
        Me.HelpProvider1.SetShowHelp(Me.RichTextBox15, CType(resources.GetObject("RichTextBox15.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RichTextBox15, CType(resources.GetObject("RichTextBox15.ShowHelp1"), Boolean))
        '
        'RichTextBox14
        '
        resources.ApplyResources(Me.RichTextBox14, "RichTextBox14")
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.HelpProvider1.SetShowHelp(Me.RichTextBox14, CType(resources.GetObject("RichTextBox14.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RichTextBox14, CType(resources.GetObject("RichTextBox14.ShowHelp1"), Boolean))
        '
        'RichTextBox13
        '
        resources.ApplyResources(Me.RichTextBox13, "RichTextBox13")
        Me.RichTextBox13.Name = "RichTextBox13"
        Me.HelpProvider1.SetShowHelp(Me.RichTextBox13, CType(resources.GetObject("RichTextBox13.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RichTextBox13, CType(resources.GetObject("RichTextBox13.ShowHelp1"), Boolean))
        '
        'RichTextBox12
        '
        resources.ApplyResources(Me.RichTextBox12, "RichTextBox12")
        Me.RichTextBox12.Name = "RichTextBox12"
        Me.HelpProvider1.SetShowHelp(Me.RichTextBox12, CType(resources.GetObject("RichTextBox12.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RichTextBox12, CType(resources.GetObject("RichTextBox12.ShowHelp1"), Boolean))
        '
        'RichTextBox11
        '
        resources.ApplyResources(Me.RichTextBox11, "RichTextBox11")
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.HelpProvider1.SetShowHelp(Me.RichTextBox11, CType(resources.GetObject("RichTextBox11.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RichTextBox11, CType(resources.GetObject("RichTextBox11.ShowHelp1"), Boolean))
        '
        'RichTextBox10
        '
        resources.ApplyResources(Me.RichTextBox10, "RichTextBox10")
        Me.RichTextBox10.Name = "RichTextBox10"
        '
        'GroupBox55
        '
        Me.GroupBox55.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.GroupBox55, "GroupBox55")
        Me.GroupBox55.Name = "GroupBox55"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox55, CType(resources.GetObject("GroupBox55.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox55, CType(resources.GetObject("GroupBox55.ShowHelp1"), Boolean))
        Me.GroupBox55.TabStop = False
        '
        'Button186
        '
        resources.ApplyResources(Me.Button186, "Button186")
        Me.Button186.Name = "Button186"
        Me.HelpProvider2.SetShowHelp(Me.Button186, CType(resources.GetObject("Button186.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button186, CType(resources.GetObject("Button186.ShowHelp1"), Boolean))
        Me.Button186.UseVisualStyleBackColor = True
        '
        'Button153
        '
        resources.ApplyResources(Me.Button153, "Button153")
        Me.Button153.Name = "Button153"
        Me.HelpProvider2.SetShowHelp(Me.Button153, CType(resources.GetObject("Button153.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button153, CType(resources.GetObject("Button153.ShowHelp1"), Boolean))
        Me.Button153.UseVisualStyleBackColor = True
        '
        'Button155
        '
        resources.ApplyResources(Me.Button155, "Button155")
        Me.Button155.Name = "Button155"
        Me.HelpProvider2.SetShowHelp(Me.Button155, CType(resources.GetObject("Button155.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button155, CType(resources.GetObject("Button155.ShowHelp1"), Boolean))
        Me.Button155.UseVisualStyleBackColor = True
        '
        'Button154
        '
        resources.ApplyResources(Me.Button154, "Button154")
        Me.Button154.Name = "Button154"
        Me.HelpProvider2.SetShowHelp(Me.Button154, CType(resources.GetObject("Button154.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button154, CType(resources.GetObject("Button154.ShowHelp1"), Boolean))
        Me.Button154.UseVisualStyleBackColor = True
        '
        'TextBox30
        '
        resources.ApplyResources(Me.TextBox30, "TextBox30")
        Me.TextBox30.Name = "TextBox30"
        Me.HelpProvider1.SetShowHelp(Me.TextBox30, CType(resources.GetObject("TextBox30.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox30, CType(resources.GetObject("TextBox30.ShowHelp1"), Boolean))
        '
        'Button199
        '
        resources.ApplyResources(Me.Button199, "Button199")
        Me.Button199.Name = "Button199"
        Me.HelpProvider2.SetShowHelp(Me.Button199, CType(resources.GetObject("Button199.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button199, CType(resources.GetObject("Button199.ShowHelp1"), Boolean))
        Me.Button199.UseVisualStyleBackColor = True
        '
        'RichTextBox9
        '
        resources.ApplyResources(Me.RichTextBox9, "RichTextBox9")
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.HelpProvider1.SetShowHelp(Me.RichTextBox9, CType(resources.GetObject("RichTextBox9.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RichTextBox9, CType(resources.GetObject("RichTextBox9.ShowHelp1"), Boolean))
        '
        'RichTextBox8
        '
        resources.ApplyResources(Me.RichTextBox8, "RichTextBox8")
        Me.RichTextBox8.Name = "RichTextBox8"
        '
        'Button171
        '
        resources.ApplyResources(Me.Button171, "Button171")
        Me.Button171.Name = "Button171"
        Me.Button171.UseVisualStyleBackColor = True
        '
        'GroupBox52
        '
        Me.GroupBox52.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox52.Controls.Add(Me.Label396)
        Me.GroupBox52.Controls.Add(Me.Label395)
        Me.GroupBox52.Controls.Add(Me.Label394)
        Me.GroupBox52.Controls.Add(Me.Label393)
        Me.GroupBox52.Controls.Add(Me.CheckBox129)
        Me.GroupBox52.Controls.Add(Me.CheckBox130)
        Me.GroupBox52.Controls.Add(Me.CheckBox131)
        Me.GroupBox52.Controls.Add(Me.CheckBox132)
        Me.GroupBox52.Controls.Add(Me.Label391)
        Me.GroupBox52.Controls.Add(Me.Label392)
        Me.GroupBox52.Controls.Add(Me.Button187)
        Me.GroupBox52.Controls.Add(Me.Button188)
        Me.GroupBox52.Controls.Add(Me.Button189)
        Me.GroupBox52.Controls.Add(Me.Button190)
        Me.GroupBox52.Controls.Add(Me.Button191)
        Me.GroupBox52.Controls.Add(Me.Button192)
        resources.ApplyResources(Me.GroupBox52, "GroupBox52")
        Me.GroupBox52.Name = "GroupBox52"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox52, CType(resources.GetObject("GroupBox52.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox52, CType(resources.GetObject("GroupBox52.ShowHelp1"), Boolean))
        Me.GroupBox52.TabStop = False
        '
        'Label396
        '
        resources.ApplyResources(Me.Label396, "Label396")
        Me.Label396.Name = "Label396"
        Me.HelpProvider1.SetShowHelp(Me.Label396, CType(resources.GetObject("Label396.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label396, CType(resources.GetObject("Label396.ShowHelp1"), Boolean))
        '
        'Label395
        '
        resources.ApplyResources(Me.Label395, "Label395")
        Me.Label395.Name = "Label395"
        Me.HelpProvider1.SetShowHelp(Me.Label395, CType(resources.GetObject("Label395.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label395, CType(resources.GetObject("Label395.ShowHelp1"), Boolean))
        '
        'Label394
        '
        resources.ApplyResources(Me.Label394, "Label394")
        Me.Label394.Name = "Label394"
        Me.HelpProvider1.SetShowHelp(Me.Label394, CType(resources.GetObject("Label394.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label394, CType(resources.GetObject("Label394.ShowHelp1"), Boolean))
        '
        'Label393
        '
        resources.ApplyResources(Me.Label393, "Label393")
        Me.Label393.Name = "Label393"
        '
        'CheckBox129
        '
        resources.ApplyResources(Me.CheckBox129, "CheckBox129")
        Me.CheckBox129.Name = "CheckBox129"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox129, CType(resources.GetObject("CheckBox129.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox129, CType(resources.GetObject("CheckBox129.ShowHelp1"), Boolean))
        Me.CheckBox129.UseVisualStyleBackColor = True
        '
        'CheckBox130
        '
        resources.ApplyResources(Me.CheckBox130, "CheckBox130")
        Me.CheckBox130.Name = "CheckBox130"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox130, CType(resources.GetObject("CheckBox130.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox130, CType(resources.GetObject("CheckBox130.ShowHelp1"), Boolean))
        Me.CheckBox130.UseVisualStyleBackColor = True
        '
        'CheckBox131
        '
        resources.ApplyResources(Me.CheckBox131, "CheckBox131")
        Me.CheckBox131.Name = "CheckBox131"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox131, CType(resources.GetObject("CheckBox131.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox131, CType(resources.GetObject("CheckBox131.ShowHelp1"), Boolean))
        Me.CheckBox131.UseVisualStyleBackColor = True
        '
        'CheckBox132
        '
        resources.ApplyResources(Me.CheckBox132, "CheckBox132")
        Me.CheckBox132.Name = "CheckBox132"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox132, CType(resources.GetObject("CheckBox132.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox132, CType(resources.GetObject("CheckBox132.ShowHelp1"), Boolean))
        Me.CheckBox132.UseVisualStyleBackColor = True
        '
        'Label391
        '
        resources.ApplyResources(Me.Label391, "Label391")
        Me.Label391.Name = "Label391"
        Me.HelpProvider1.SetShowHelp(Me.Label391, CType(resources.GetObject("Label391.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label391, CType(resources.GetObject("Label391.ShowHelp1"), Boolean))
        '
        'Label392
        '
        resources.ApplyResources(Me.Label392, "Label392")
        Me.Label392.Name = "Label392"
        Me.HelpProvider1.SetShowHelp(Me.Label392, CType(resources.GetObject("Label392.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label392, CType(resources.GetObject("Label392.ShowHelp1"), Boolean))
        '
        'Button187
        '
        resources.ApplyResources(Me.Button187, "Button187")
        Me.Button187.Name = "Button187"
        Me.HelpProvider2.SetShowHelp(Me.Button187, CType(resources.GetObject("Button187.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button187, CType(resources.GetObject("Button187.ShowHelp1"), Boolean))
        Me.Button187.UseVisualStyleBackColor = True
        '
        'Button188
        '
        resources.ApplyResources(Me.Button188, "Button188")
        Me.Button188.Name = "Button188"
        Me.HelpProvider2.SetShowHelp(Me.Button188, CType(resources.GetObject("Button188.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button188, CType(resources.GetObject("Button188.ShowHelp1"), Boolean))
        Me.Button188.UseVisualStyleBackColor = True
        '
        'Button189
        '
        resources.ApplyResources(Me.Button189, "Button189")
        Me.Button189.Name = "Button189"
        Me.HelpProvider2.SetShowHelp(Me.Button189, CType(resources.GetObject("Button189.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button189, CType(resources.GetObject("Button189.ShowHelp1"), Boolean))
        Me.Button189.UseVisualStyleBackColor = True
        '
        'Button190
        '
        resources.ApplyResources(Me.Button190, "Button190")
        Me.Button190.Name = "Button190"
        Me.HelpProvider2.SetShowHelp(Me.Button190, CType(resources.GetObject("Button190.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button190, CType(resources.GetObject("Button190.ShowHelp1"), Boolean))
        Me.Button190.UseVisualStyleBackColor = True
        '
        'Button191
        '
        resources.ApplyResources(Me.Button191, "Button191")
        Me.Button191.Name = "Button191"
        Me.HelpProvider2.SetShowHelp(Me.Button191, CType(resources.GetObject("Button191.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button191, CType(resources.GetObject("Button191.ShowHelp1"), Boolean))
        Me.Button191.UseVisualStyleBackColor = True
        '
        'Button192
        '
        resources.ApplyResources(Me.Button192, "Button192")
        Me.Button192.Name = "Button192"
        Me.HelpProvider2.SetShowHelp(Me.Button192, CType(resources.GetObject("Button192.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button192, CType(resources.GetObject("Button192.ShowHelp1"), Boolean))
        Me.Button192.UseVisualStyleBackColor = True
        '
        'Button152
        '
        resources.ApplyResources(Me.Button152, "Button152")
        Me.Button152.Name = "Button152"
        Me.HelpProvider2.SetShowHelp(Me.Button152, CType(resources.GetObject("Button152.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button152, CType(resources.GetObject("Button152.ShowHelp1"), Boolean))
        Me.Button152.UseVisualStyleBackColor = True
        '
        'Label223
        '
        resources.ApplyResources(Me.Label223, "Label223")
        Me.Label223.Name = "Label223"
        Me.HelpProvider1.SetShowHelp(Me.Label223, CType(resources.GetObject("Label223.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label223, CType(resources.GetObject("Label223.ShowHelp1"), Boolean))
        '
        'Button151
        '
        resources.ApplyResources(Me.Button151, "Button151")
        Me.Button151.Name = "Button151"
        Me.HelpProvider2.SetShowHelp(Me.Button151, CType(resources.GetObject("Button151.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button151, CType(resources.GetObject("Button151.ShowHelp1"), Boolean))
        Me.Button151.UseVisualStyleBackColor = True
        '
        'Button157
        '
        resources.ApplyResources(Me.Button157, "Button157")
        Me.Button157.Name = "Button157"
        Me.HelpProvider2.SetShowHelp(Me.Button157, CType(resources.GetObject("Button157.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button157, CType(resources.GetObject("Button157.ShowHelp1"), Boolean))
        Me.Button157.UseVisualStyleBackColor = True
        '
        'Button150
        '
        resources.ApplyResources(Me.Button150, "Button150")
        Me.Button150.Name = "Button150"
        Me.HelpProvider2.SetShowHelp(Me.Button150, CType(resources.GetObject("Button150.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button150, CType(resources.GetObject("Button150.ShowHelp1"), Boolean))
        Me.Button150.UseVisualStyleBackColor = True
        '
        'NumericUpDown46
        '
        resources.ApplyResources(Me.NumericUpDown46, "NumericUpDown46")
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown46.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown46, CType(resources.GetObject("NumericUpDown46.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown46, CType(resources.GetObject("NumericUpDown46.ShowHelp1"), Boolean))
        Me.NumericUpDown46.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label222
        '
        resources.ApplyResources(Me.Label222, "Label222")
        Me.Label222.Name = "Label222"
        Me.HelpProvider1.SetShowHelp(Me.Label222, CType(resources.GetObject("Label222.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label222, CType(resources.GetObject("Label222.ShowHelp1"), Boolean))
        '
        'Button149
        '
        resources.ApplyResources(Me.Button149, "Button149")
        Me.Button149.Name = "Button149"
        Me.HelpProvider2.SetShowHelp(Me.Button149, CType(resources.GetObject("Button149.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button149, CType(resources.GetObject("Button149.ShowHelp1"), Boolean))
        Me.Button149.UseVisualStyleBackColor = True
        '
        'Button148
        '
        resources.ApplyResources(Me.Button148, "Button148")
        Me.Button148.Name = "Button148"
        Me.HelpProvider2.SetShowHelp(Me.Button148, CType(resources.GetObject("Button148.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button148, CType(resources.GetObject("Button148.ShowHelp1"), Boolean))
        Me.Button148.UseVisualStyleBackColor = True
        '
        'NumericUpDown54
        '
        Me.NumericUpDown54.DecimalPlaces = 2
        Me.NumericUpDown54.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.NumericUpDown54, "NumericUpDown54")
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown54, CType(resources.GetObject("NumericUpDown54.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown54, CType(resources.GetObject("NumericUpDown54.ShowHelp1"), Boolean))
        '
        'Button163
        '
        resources.ApplyResources(Me.Button163, "Button163")
        Me.Button163.Name = "Button163"
        Me.HelpProvider2.SetShowHelp(Me.Button163, CType(resources.GetObject("Button163.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button163, CType(resources.GetObject("Button163.ShowHelp1"), Boolean))
        Me.Button163.UseVisualStyleBackColor = True
        '
        'NumericUpDown55
        '
        Me.NumericUpDown55.DecimalPlaces = 2
        Me.NumericUpDown55.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.NumericUpDown55, "NumericUpDown55")
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown55, CType(resources.GetObject("NumericUpDown55.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown55, CType(resources.GetObject("NumericUpDown55.ShowHelp1"), Boolean))
        '
        'Button25
        '
        resources.ApplyResources(Me.Button25, "Button25")
        Me.Button25.Name = "Button25"
        Me.HelpProvider2.SetShowHelp(Me.Button25, CType(resources.GetObject("Button25.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button25, CType(resources.GetObject("Button25.ShowHelp1"), Boolean))
        Me.Button25.UseVisualStyleBackColor = True
        '
        'VButton1
        '
        Me.VButton1.AllowAnimations = True
        Me.VButton1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.VButton1, "VButton1")
        Me.VButton1.Name = "VButton1"
        Me.VButton1.RoundedCornersMask = CType(15, Byte)
        Me.HelpProvider1.SetShowHelp(Me.VButton1, CType(resources.GetObject("VButton1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VButton1, CType(resources.GetObject("VButton1.ShowHelp1"), Boolean))
        Me.VButton1.UseVisualStyleBackColor = False
        Me.VButton1.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.BILLIARD
        '
        'TextBox11
        '
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        Me.HelpProvider1.SetShowHelp(Me.TextBox11, CType(resources.GetObject("TextBox11.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox11, CType(resources.GetObject("TextBox11.ShowHelp1"), Boolean))
        '
        'Button119
        '
        resources.ApplyResources(Me.Button119, "Button119")
        Me.Button119.Name = "Button119"
        Me.HelpProvider2.SetShowHelp(Me.Button119, CType(resources.GetObject("Button119.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button119, CType(resources.GetObject("Button119.ShowHelp1"), Boolean))
        Me.Button119.UseVisualStyleBackColor = True
        '
        'Label301
        '
        resources.ApplyResources(Me.Label301, "Label301")
        Me.Label301.Name = "Label301"
        Me.HelpProvider1.SetShowHelp(Me.Label301, CType(resources.GetObject("Label301.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label301, CType(resources.GetObject("Label301.ShowHelp1"), Boolean))
        '
        'Label316
        '
        resources.ApplyResources(Me.Label316, "Label316")
        Me.Label316.Name = "Label316"
        Me.HelpProvider1.SetShowHelp(Me.Label316, CType(resources.GetObject("Label316.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label316, CType(resources.GetObject("Label316.ShowHelp1"), Boolean))
        '
        'Label302
        '
        resources.ApplyResources(Me.Label302, "Label302")
        Me.Label302.Name = "Label302"
        Me.HelpProvider1.SetShowHelp(Me.Label302, CType(resources.GetObject("Label302.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label302, CType(resources.GetObject("Label302.ShowHelp1"), Boolean))
        '
        'Label303
        '
        resources.ApplyResources(Me.Label303, "Label303")
        Me.Label303.Name = "Label303"
        Me.HelpProvider1.SetShowHelp(Me.Label303, CType(resources.GetObject("Label303.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label303, CType(resources.GetObject("Label303.ShowHelp1"), Boolean))
        '
        'Label298
        '
        resources.ApplyResources(Me.Label298, "Label298")
        Me.Label298.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label298.Name = "Label298"
        Me.HelpProvider1.SetShowHelp(Me.Label298, CType(resources.GetObject("Label298.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label298, CType(resources.GetObject("Label298.ShowHelp1"), Boolean))
        '
        'Label300
        '
        resources.ApplyResources(Me.Label300, "Label300")
        Me.Label300.Name = "Label300"
        Me.HelpProvider1.SetShowHelp(Me.Label300, CType(resources.GetObject("Label300.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label300, CType(resources.GetObject("Label300.ShowHelp1"), Boolean))
        '
        'RichTextBox7
        '
        resources.ApplyResources(Me.RichTextBox7, "RichTextBox7")
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.HelpProvider1.SetShowHelp(Me.RichTextBox7, CType(resources.GetObject("RichTextBox7.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RichTextBox7, CType(resources.GetObject("RichTextBox7.ShowHelp1"), Boolean))
        '
        'Button108
        '
        resources.ApplyResources(Me.Button108, "Button108")
        Me.Button108.Name = "Button108"
        Me.HelpProvider2.SetShowHelp(Me.Button108, CType(resources.GetObject("Button108.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button108, CType(resources.GetObject("Button108.ShowHelp1"), Boolean))
        Me.Button108.UseVisualStyleBackColor = True
        '
        'Button107
        '
        resources.ApplyResources(Me.Button107, "Button107")
        Me.Button107.Name = "Button107"
        Me.HelpProvider2.SetShowHelp(Me.Button107, CType(resources.GetObject("Button107.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button107, CType(resources.GetObject("Button107.ShowHelp1"), Boolean))
        Me.Button107.UseVisualStyleBackColor = True
        '
        'Button106
        '
        resources.ApplyResources(Me.Button106, "Button106")
        Me.Button106.Name = "Button106"
        Me.HelpProvider2.SetShowHelp(Me.Button106, CType(resources.GetObject("Button106.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button106, CType(resources.GetObject("Button106.ShowHelp1"), Boolean))
        Me.Button106.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.TextBox14.Name = "TextBox14"
        Me.HelpProvider1.SetShowHelp(Me.TextBox14, CType(resources.GetObject("TextBox14.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox14, CType(resources.GetObject("TextBox14.ShowHelp1"), Boolean))
        '
        'TextBox13
        '
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.Name = "TextBox13"
        Me.HelpProvider1.SetShowHelp(Me.TextBox13, CType(resources.GetObject("TextBox13.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox13, CType(resources.GetObject("TextBox13.ShowHelp1"), Boolean))
        '
        'Button104
        '
        resources.ApplyResources(Me.Button104, "Button104")
        Me.Button104.Name = "Button104"
        Me.HelpProvider2.SetShowHelp(Me.Button104, CType(resources.GetObject("Button104.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button104, CType(resources.GetObject("Button104.ShowHelp1"), Boolean))
        Me.Button104.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        Me.HelpProvider1.SetShowHelp(Me.TextBox10, CType(resources.GetObject("TextBox10.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox10, CType(resources.GetObject("TextBox10.ShowHelp1"), Boolean))
        '
        'Button68
        '
        resources.ApplyResources(Me.Button68, "Button68")
        Me.Button68.Name = "Button68"
        Me.HelpProvider2.SetShowHelp(Me.Button68, CType(resources.GetObject("Button68.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button68, CType(resources.GetObject("Button68.ShowHelp1"), Boolean))
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button127
        '
        resources.ApplyResources(Me.Button127, "Button127")
        Me.Button127.Name = "Button127"
        Me.HelpProvider2.SetShowHelp(Me.Button127, CType(resources.GetObject("Button127.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button127, CType(resources.GetObject("Button127.ShowHelp1"), Boolean))
        Me.Button127.UseVisualStyleBackColor = True
        '
        'Button125
        '
        resources.ApplyResources(Me.Button125, "Button125")
        Me.Button125.Name = "Button125"
        Me.HelpProvider2.SetShowHelp(Me.Button125, CType(resources.GetObject("Button125.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button125, CType(resources.GetObject("Button125.ShowHelp1"), Boolean))
        Me.Button125.UseVisualStyleBackColor = True
        '
        'Button96
        '
        resources.ApplyResources(Me.Button96, "Button96")
        Me.Button96.Name = "Button96"
        Me.HelpProvider2.SetShowHelp(Me.Button96, CType(resources.GetObject("Button96.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button96, CType(resources.GetObject("Button96.ShowHelp1"), Boolean))
        Me.Button96.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        Me.HelpProvider1.SetShowHelp(Me.TextBox9, CType(resources.GetObject("TextBox9.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox9, CType(resources.GetObject("TextBox9.ShowHelp1"), Boolean))
        '
        'Label242
        '
        resources.ApplyResources(Me.Label242, "Label242")
        Me.Label242.Name = "Label242"
        Me.HelpProvider1.SetShowHelp(Me.Label242, CType(resources.GetObject("Label242.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label242, CType(resources.GetObject("Label242.ShowHelp1"), Boolean))
        '
        'Button95
        '
        resources.ApplyResources(Me.Button95, "Button95")
        Me.Button95.Name = "Button95"
        Me.HelpProvider2.SetShowHelp(Me.Button95, CType(resources.GetObject("Button95.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button95, CType(resources.GetObject("Button95.ShowHelp1"), Boolean))
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Label241
        '
        resources.ApplyResources(Me.Label241, "Label241")
        Me.Label241.Name = "Label241"
        Me.HelpProvider1.SetShowHelp(Me.Label241, CType(resources.GetObject("Label241.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label241, CType(resources.GetObject("Label241.ShowHelp1"), Boolean))
        '
        'Button97
        '
        resources.ApplyResources(Me.Button97, "Button97")
        Me.Button97.Name = "Button97"
        Me.HelpProvider2.SetShowHelp(Me.Button97, CType(resources.GetObject("Button97.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button97, CType(resources.GetObject("Button97.ShowHelp1"), Boolean))
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Label307
        '
        resources.ApplyResources(Me.Label307, "Label307")
        Me.Label307.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label307.Name = "Label307"
        Me.HelpProvider1.SetShowHelp(Me.Label307, CType(resources.GetObject("Label307.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label307, CType(resources.GetObject("Label307.ShowHelp1"), Boolean))
        '
        'DateTimePicker33
        '
        resources.ApplyResources(Me.DateTimePicker33, "DateTimePicker33")
        Me.DateTimePicker33.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker33.Name = "DateTimePicker33"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker33, CType(resources.GetObject("DateTimePicker33.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker33, CType(resources.GetObject("DateTimePicker33.ShowHelp1"), Boolean))
        Me.DateTimePicker33.ShowUpDown = True
        Me.DateTimePicker33.Value = New Date(2014, 7, 11, 0, 0, 0, 0)
        '
        'Button87
        '
        resources.ApplyResources(Me.Button87, "Button87")
        Me.Button87.Name = "Button87"
        Me.HelpProvider2.SetShowHelp(Me.Button87, CType(resources.GetObject("Button87.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button87, CType(resources.GetObject("Button87.ShowHelp1"), Boolean))
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Label306
        '
        resources.ApplyResources(Me.Label306, "Label306")
        Me.Label306.Name = "Label306"
        Me.HelpProvider1.SetShowHelp(Me.Label306, CType(resources.GetObject("Label306.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label306, CType(resources.GetObject("Label306.ShowHelp1"), Boolean))
        '
        'Label305
        '
        resources.ApplyResources(Me.Label305, "Label305")
        Me.Label305.Name = "Label305"
        Me.HelpProvider1.SetShowHelp(Me.Label305, CType(resources.GetObject("Label305.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label305, CType(resources.GetObject("Label305.ShowHelp1"), Boolean))
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label82)
        Me.GroupBox13.Controls.Add(Me.ComboBox29)
        Me.GroupBox13.Controls.Add(Me.ComboBox28)
        Me.GroupBox13.Controls.Add(Me.ComboBox27)
        Me.GroupBox13.Controls.Add(Me.ComboBox26)
        Me.GroupBox13.Controls.Add(Me.ComboBox25)
        Me.GroupBox13.Controls.Add(Me.CheckBox54)
        Me.GroupBox13.Controls.Add(Me.ProgressBar12)
        Me.GroupBox13.Controls.Add(Me.ProgressBar14)
        Me.GroupBox13.Controls.Add(Me.ProgressBar16)
        Me.GroupBox13.Controls.Add(Me.ProgressBar17)
        Me.GroupBox13.Controls.Add(Me.ProgressBar18)
        Me.GroupBox13.Controls.Add(Me.Label51)
        Me.GroupBox13.Controls.Add(Me.Label52)
        Me.GroupBox13.Controls.Add(Me.Label53)
        Me.GroupBox13.Controls.Add(Me.Label81)
        Me.GroupBox13.Controls.Add(Me.CheckBox55)
        Me.GroupBox13.Controls.Add(Me.CheckBox56)
        Me.GroupBox13.Controls.Add(Me.CheckBox57)
        Me.GroupBox13.Controls.Add(Me.CheckBox58)
        Me.GroupBox13.Controls.Add(Me.DateTimePicker10)
        Me.GroupBox13.Controls.Add(Me.DateTimePicker28)
        Me.GroupBox13.Controls.Add(Me.DateTimePicker30)
        Me.GroupBox13.Controls.Add(Me.DateTimePicker31)
        Me.GroupBox13.Controls.Add(Me.DateTimePicker32)
        Me.GroupBox13.Controls.Add(Me.Label130)
        Me.GroupBox13.Controls.Add(Me.Label132)
        Me.GroupBox13.Controls.Add(Me.Label140)
        Me.GroupBox13.Controls.Add(Me.Label141)
        Me.GroupBox13.Controls.Add(Me.Label142)
        Me.GroupBox13.Controls.Add(Me.Button52)
        Me.GroupBox13.Controls.Add(Me.Button58)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Name = "GroupBox13"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox13, CType(resources.GetObject("GroupBox13.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox13, CType(resources.GetObject("GroupBox13.ShowHelp1"), Boolean))
        Me.GroupBox13.TabStop = False
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.Name = "Label82"
        Me.HelpProvider1.SetShowHelp(Me.Label82, CType(resources.GetObject("Label82.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label82, CType(resources.GetObject("Label82.ShowHelp1"), Boolean))
        '
        'ComboBox29
        '
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {resources.GetString("ComboBox29.Items"), resources.GetString("ComboBox29.Items1"), resources.GetString("ComboBox29.Items2")})
        resources.ApplyResources(Me.ComboBox29, "ComboBox29")
        Me.ComboBox29.Name = "ComboBox29"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox29, CType(resources.GetObject("ComboBox29.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox29, CType(resources.GetObject("ComboBox29.ShowHelp1"), Boolean))
        '
        'ComboBox28
        '
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {resources.GetString("ComboBox28.Items"), resources.GetString("ComboBox28.Items1"), resources.GetString("ComboBox28.Items2")})
        resources.ApplyResources(Me.ComboBox28, "ComboBox28")
        Me.ComboBox28.Name = "ComboBox28"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox28, CType(resources.GetObject("ComboBox28.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox28, CType(resources.GetObject("ComboBox28.ShowHelp1"), Boolean))
        '
        'ComboBox27
        '
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {resources.GetString("ComboBox27.Items"), resources.GetString("ComboBox27.Items1"), resources.GetString("ComboBox27.Items2")})
        resources.ApplyResources(Me.ComboBox27, "ComboBox27")
        Me.ComboBox27.Name = "ComboBox27"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox27, CType(resources.GetObject("ComboBox27.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox27, CType(resources.GetObject("ComboBox27.ShowHelp1"), Boolean))
        '
        'ComboBox26
        '
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {resources.GetString("ComboBox26.Items"), resources.GetString("ComboBox26.Items1"), resources.GetString("ComboBox26.Items2")})
        resources.ApplyResources(Me.ComboBox26, "ComboBox26")
        Me.ComboBox26.Name = "ComboBox26"
    End Sub

End Class

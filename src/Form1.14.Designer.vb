Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: El Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ListItem1 As VIBlend.WinForms.Controls.ListItem = New VIBlend.WinForms.Controls.ListItem
        Dim ListItem2 As VIBlend.WinForms.Controls.ListItem = New VIBlend.WinForms.Controls.ListItem
        Dim ListItem3 As VIBlend.WinForms.Controls.ListItem = New VIBlend.WinForms.Controls.ListItem
        Dim ListItem4 As VIBlend.WinForms.Controls.ListItem = New VIBlend.WinForms.Controls.ListItem
        Me.HelpProvider1.SetShowHelp(Me.Button51, CType(resources.GetObject("Button51.ShowHelp1"), Boolean))
        Me.Button51.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button10, "Button10")
        Me.Button10.Name = "Button10"
        Me.HelpProvider2.SetShowHelp(Me.Button10, CType(resources.GetObject("Button10.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button10, CType(resources.GetObject("Button10.ShowHelp1"), Boolean))
        Me.Button10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button21, "Button21")
        Me.Button21.Name = "Button21"
        Me.HelpProvider2.SetShowHelp(Me.Button21, CType(resources.GetObject("Button21.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button21, CType(resources.GetObject("Button21.ShowHelp1"), Boolean))
        Me.Button21.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button19, "Button19")
        Me.Button19.Name = "Button19"
        Me.HelpProvider2.SetShowHelp(Me.Button19, CType(resources.GetObject("Button19.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button19, CType(resources.GetObject("Button19.ShowHelp1"), Boolean))
        Me.Button19.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RichTextBox3, "RichTextBox3")
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.HelpProvider1.SetShowHelp(Me.RichTextBox3, CType(resources.GetObject("RichTextBox3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RichTextBox3, CType(resources.GetObject("RichTextBox3.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown14, "NumericUpDown14")
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown14, CType(resources.GetObject("NumericUpDown14.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown14, CType(resources.GetObject("NumericUpDown14.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown15, "NumericUpDown15")
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown15, CType(resources.GetObject("NumericUpDown15.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown15, CType(resources.GetObject("NumericUpDown15.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown16, "NumericUpDown16")
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown16, CType(resources.GetObject("NumericUpDown16.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown16, CType(resources.GetObject("NumericUpDown16.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown17, "NumericUpDown17")
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown17, CType(resources.GetObject("NumericUpDown17.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown17, CType(resources.GetObject("NumericUpDown17.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown18, "NumericUpDown18")
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown18, CType(resources.GetObject("NumericUpDown18.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown18, CType(resources.GetObject("NumericUpDown18.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown19, "NumericUpDown19")
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown19, CType(resources.GetObject("NumericUpDown19.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown19, CType(resources.GetObject("NumericUpDown19.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown20, "NumericUpDown20")
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown20, CType(resources.GetObject("NumericUpDown20.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown20, CType(resources.GetObject("NumericUpDown20.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown21, "NumericUpDown21")
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown21, CType(resources.GetObject("NumericUpDown21.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown21, CType(resources.GetObject("NumericUpDown21.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.RichTextBox4, "RichTextBox4")
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.HelpProvider1.SetShowHelp(Me.RichTextBox4, CType(resources.GetObject("RichTextBox4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RichTextBox4, CType(resources.GetObject("RichTextBox4.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker15, "DateTimePicker15")
        Me.DateTimePicker15.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker15.Name = "DateTimePicker15"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker15, CType(resources.GetObject("DateTimePicker15.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker15, CType(resources.GetObject("DateTimePicker15.ShowHelp1"), Boolean))
        Me.DateTimePicker15.ShowUpDown = True
        Me.DateTimePicker15.Value = New Date(2012, 11, 20, 0, 0, 0, 0)
        resources.ApplyResources(Me.DateTimePicker14, "DateTimePicker14")
        Me.DateTimePicker14.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker14.Name = "DateTimePicker14"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker14, CType(resources.GetObject("DateTimePicker14.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker14, CType(resources.GetObject("DateTimePicker14.ShowHelp1"), Boolean))
        Me.DateTimePicker14.ShowUpDown = True
        Me.DateTimePicker14.Value = New Date(2012, 11, 20, 0, 0, 0, 0)
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        Me.HelpProvider1.SetShowHelp(Me.Label22, CType(resources.GetObject("Label22.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label22, CType(resources.GetObject("Label22.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button29, "Button29")
        Me.Button29.Name = "Button29"
        Me.HelpProvider2.SetShowHelp(Me.Button29, CType(resources.GetObject("Button29.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button29, CType(resources.GetObject("Button29.ShowHelp1"), Boolean))
        Me.Button29.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button30, "Button30")
        Me.Button30.Name = "Button30"
        Me.HelpProvider2.SetShowHelp(Me.Button30, CType(resources.GetObject("Button30.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button30, CType(resources.GetObject("Button30.ShowHelp1"), Boolean))
        Me.Button30.UseVisualStyleBackColor = True
        ListItem1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ListItem1.RoundedCornersMask = CType(15, Byte)
        ListItem1.Text = "Channel 1"
        ListItem2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ListItem2.RoundedCornersMask = CType(15, Byte)
        ListItem2.Text = "Channel 2"
        ListItem3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ListItem3.RoundedCornersMask = CType(15, Byte)
        ListItem3.Text = "Channel 3"
        ListItem4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ListItem4.RoundedCornersMask = CType(15, Byte)
        ListItem4.Text = "Channel 4"
        Me.VListBox1.Items.Add(ListItem1)
        Me.VListBox1.Items.Add(ListItem2)
        Me.VListBox1.Items.Add(ListItem3)
        Me.VListBox1.Items.Add(ListItem4)
        resources.ApplyResources(Me.VListBox1, "VListBox1")
        Me.VListBox1.Name = "VListBox1"
        Me.VListBox1.RoundedCornersMaskListItem = CType(15, Byte)
        Me.HelpProvider2.SetShowHelp(Me.VListBox1, CType(resources.GetObject("VListBox1.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.VListBox1, CType(resources.GetObject("VListBox1.ShowHelp1"), Boolean))
        Me.VListBox1.VIBlendScrollBarsTheme = CType(4, VIBlend.Utilities.VIBLEND_THEME)
        Me.VListBox1.VIBlendTheme = CType(4, VIBlend.Utilities.VIBLEND_THEME)
        Me.GroupBox19.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox19.Controls.Add(Me.Button21)
        Me.GroupBox19.Controls.Add(Me.VListBox1)
        Me.GroupBox19.Controls.Add(Me.Button19)
        Me.GroupBox19.Controls.Add(Me.Button30)
        Me.GroupBox19.Controls.Add(Me.RichTextBox1)
        Me.GroupBox19.Controls.Add(Me.Button29)
        Me.GroupBox19.Controls.Add(Me.Label11)
        Me.GroupBox19.Controls.Add(Me.ProgressBar1)
        Me.GroupBox19.Controls.Add(Me.Label22)
        Me.GroupBox19.Controls.Add(Me.Chart2)
        Me.GroupBox19.Controls.Add(Me.Label66)
        Me.GroupBox19.Controls.Add(Me.Label12)
        Me.GroupBox19.Controls.Add(Me.Label67)
        Me.GroupBox19.Controls.Add(Me.Button20)
        Me.GroupBox19.Controls.Add(Me.Label65)
        Me.GroupBox19.Controls.Add(Me.Button60)
        Me.GroupBox19.Controls.Add(Me.Label26)
        Me.GroupBox19.Controls.Add(Me.Button7)
        Me.GroupBox19.Controls.Add(Me.Label64)
        Me.GroupBox19.Controls.Add(Me.Chart4)
        Me.GroupBox19.Controls.Add(Me.Button3)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox19.Controls.Add(Me.Label63)
        Me.GroupBox19.Controls.Add(Me.Button63)
        Me.GroupBox19.Controls.Add(Me.Label25)
        Me.GroupBox19.Controls.Add(Me.Label19)
        Me.GroupBox19.Controls.Add(Me.Label62)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox19.Controls.Add(Me.Label24)
        Me.GroupBox19.Controls.Add(Me.Button28)
        Me.GroupBox19.Controls.Add(Me.Label27)
        Me.GroupBox19.Controls.Add(Me.Button6)
        Me.GroupBox19.Controls.Add(Me.Button8)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker7)
        Me.GroupBox19.Controls.Add(Me.ListBox1)
        Me.GroupBox19.Controls.Add(Me.Button99)
        Me.GroupBox19.Controls.Add(Me.PictureBox3)
        Me.GroupBox19.Controls.Add(Me.Label20)
        Me.GroupBox19.Controls.Add(Me.Label61)
        Me.GroupBox19.Controls.Add(Me.CheckBox3)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker6)
        Me.GroupBox19.Controls.Add(Me.Label60)
        Me.GroupBox19.Controls.Add(Me.GroupBox21)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox19.Controls.Add(Me.Label21)
        Me.GroupBox19.Controls.Add(Me.Label59)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox19.Controls.Add(Me.Label29)
        Me.GroupBox19.Controls.Add(Me.Label56)
        Me.GroupBox19.Controls.Add(Me.RichTextBox2)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox19.Controls.Add(Me.Label36)
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Name = "GroupBox19"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox19, CType(resources.GetObject("GroupBox19.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox19, CType(resources.GetObject("GroupBox19.ShowHelp1"), Boolean))
        Me.GroupBox19.TabStop = False
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox3, CType(resources.GetObject("PictureBox3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox3, CType(resources.GetObject("PictureBox3.ShowHelp1"), Boolean))
        Me.PictureBox3.TabStop = False
        resources.ApplyResources(Me.TextBox19, "TextBox19")
        Me.TextBox19.Name = "TextBox19"
        Me.HelpProvider1.SetShowHelp(Me.TextBox19, CType(resources.GetObject("TextBox19.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox19, CType(resources.GetObject("TextBox19.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        Me.TextBox18.Name = "TextBox18"
        Me.HelpProvider1.SetShowHelp(Me.TextBox18, CType(resources.GetObject("TextBox18.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox18, CType(resources.GetObject("TextBox18.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.TextBox17, "TextBox17")
        Me.TextBox17.Name = "TextBox17"
        Me.HelpProvider1.SetShowHelp(Me.TextBox17, CType(resources.GetObject("TextBox17.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox17, CType(resources.GetObject("TextBox17.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        Me.TextBox16.Name = "TextBox16"
        Me.HelpProvider1.SetShowHelp(Me.TextBox16, CType(resources.GetObject("TextBox16.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox16, CType(resources.GetObject("TextBox16.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.TextBox15.Name = "TextBox15"
        Me.HelpProvider1.SetShowHelp(Me.TextBox15, CType(resources.GetObject("TextBox15.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox15, CType(resources.GetObject("TextBox15.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label200, "Label200")
        Me.Label200.Name = "Label200"
        Me.HelpProvider1.SetShowHelp(Me.Label200, CType(resources.GetObject("Label200.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label200, CType(resources.GetObject("Label200.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label199, "Label199")
        Me.Label199.Name = "Label199"
        Me.HelpProvider1.SetShowHelp(Me.Label199, CType(resources.GetObject("Label199.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label199, CType(resources.GetObject("Label199.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label198, "Label198")
        Me.Label198.Name = "Label198"
        Me.HelpProvider1.SetShowHelp(Me.Label198, CType(resources.GetObject("Label198.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label198, CType(resources.GetObject("Label198.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label197, "Label197")
        Me.Label197.Name = "Label197"
        Me.HelpProvider1.SetShowHelp(Me.Label197, CType(resources.GetObject("Label197.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label197, CType(resources.GetObject("Label197.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label318, "Label318")
        Me.Label318.Name = "Label318"
        Me.HelpProvider1.SetShowHelp(Me.Label318, CType(resources.GetObject("Label318.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label318, CType(resources.GetObject("Label318.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label319, "Label319")
        Me.Label319.Name = "Label319"
        Me.HelpProvider1.SetShowHelp(Me.Label319, CType(resources.GetObject("Label319.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label319, CType(resources.GetObject("Label319.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox6, CType(resources.GetObject("PictureBox6.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox6, CType(resources.GetObject("PictureBox6.ShowHelp1"), Boolean))
        Me.PictureBox6.TabStop = False
        resources.ApplyResources(Me.PictureBox18, "PictureBox18")
        Me.PictureBox18.Name = "PictureBox18"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox18, CType(resources.GetObject("PictureBox18.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox18, CType(resources.GetObject("PictureBox18.ShowHelp1"), Boolean))
        Me.PictureBox18.TabStop = False
        resources.ApplyResources(Me.Label422, "Label422")
        Me.Label422.Name = "Label422"
        Me.HelpProvider1.SetShowHelp(Me.Label422, CType(resources.GetObject("Label422.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label422, CType(resources.GetObject("Label422.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label423, "Label423")
        Me.Label423.Name = "Label423"
        Me.HelpProvider1.SetShowHelp(Me.Label423, CType(resources.GetObject("Label423.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label423, CType(resources.GetObject("Label423.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label424, "Label424")
        Me.Label424.Name = "Label424"
        Me.HelpProvider1.SetShowHelp(Me.Label424, CType(resources.GetObject("Label424.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label424, CType(resources.GetObject("Label424.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label430, "Label430")
        Me.Label430.Name = "Label430"
        Me.HelpProvider1.SetShowHelp(Me.Label430, CType(resources.GetObject("Label430.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label430, CType(resources.GetObject("Label430.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label432, "Label432")
        Me.Label432.Name = "Label432"
        Me.HelpProvider1.SetShowHelp(Me.Label432, CType(resources.GetObject("Label432.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label432, CType(resources.GetObject("Label432.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label421, "Label421")
        Me.Label421.Name = "Label421"
        resources.ApplyResources(Me.CheckBox147, "CheckBox147")
        Me.CheckBox147.Name = "CheckBox147"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox147, CType(resources.GetObject("CheckBox147.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox147, CType(resources.GetObject("CheckBox147.ShowHelp1"), Boolean))
        Me.CheckBox147.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button169, "Button169")
        Me.Button169.Name = "Button169"
        Me.HelpProvider2.SetShowHelp(Me.Button169, CType(resources.GetObject("Button169.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button169, CType(resources.GetObject("Button169.ShowHelp1"), Boolean))
        Me.Button169.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button170, "Button170")
        Me.Button170.Name = "Button170"
        Me.HelpProvider2.SetShowHelp(Me.Button170, CType(resources.GetObject("Button170.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button170, CType(resources.GetObject("Button170.ShowHelp1"), Boolean))
        Me.Button170.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button164, "Button164")
        Me.Button164.Name = "Button164"
        Me.HelpProvider2.SetShowHelp(Me.Button164, CType(resources.GetObject("Button164.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button164, CType(resources.GetObject("Button164.ShowHelp1"), Boolean))
        Me.Button164.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label328, "Label328")
        Me.Label328.Name = "Label328"
        Me.HelpProvider1.SetShowHelp(Me.Label328, CType(resources.GetObject("Label328.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label328, CType(resources.GetObject("Label328.ShowHelp1"), Boolean))
        Me.ComboBox47.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox47, "ComboBox47")
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {resources.GetString("ComboBox47.Items"), resources.GetString("ComboBox47.Items1"), resources.GetString("ComboBox47.Items2"), resources.GetString("ComboBox47.Items3"), resources.GetString("ComboBox47.Items4"), resources.GetString("ComboBox47.Items5")})
        Me.ComboBox47.Name = "ComboBox47"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox47, CType(resources.GetObject("ComboBox47.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox47, CType(resources.GetObject("ComboBox47.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker37, "DateTimePicker37")
        Me.DateTimePicker37.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker37.Name = "DateTimePicker37"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker37, CType(resources.GetObject("DateTimePicker37.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker37, CType(resources.GetObject("DateTimePicker37.ShowHelp1"), Boolean))
        Me.DateTimePicker37.ShowUpDown = True
        Me.DateTimePicker37.Value = New Date(2014, 4, 6, 9, 0, 0, 0)
        resources.ApplyResources(Me.Label413, "Label413")
        Me.Label413.Name = "Label413"
        Me.HelpProvider1.SetShowHelp(Me.Label413, CType(resources.GetObject("Label413.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label413, CType(resources.GetObject("Label413.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label413, resources.GetString("Label413.ToolTip"))
        resources.ApplyResources(Me.Label224, "Label224")
        Me.Label224.Name = "Label224"
        Me.HelpProvider1.SetShowHelp(Me.Label224, CType(resources.GetObject("Label224.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label224, CType(resources.GetObject("Label224.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label329, "Label329")
        Me.Label329.BackColor = System.Drawing.Color.Transparent
        Me.Label329.Name = "Label329"
        Me.HelpProvider1.SetShowHelp(Me.Label329, CType(resources.GetObject("Label329.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label329, CType(resources.GetObject("Label329.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox136, "CheckBox136")
        Me.CheckBox136.Name = "CheckBox136"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox136, CType(resources.GetObject("CheckBox136.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox136, CType(resources.GetObject("CheckBox136.ShowHelp1"), Boolean))
        Me.CheckBox136.UseVisualStyleBackColor = True
        Me.NumericUpDown66.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.NumericUpDown66, "NumericUpDown66")
        Me.NumericUpDown66.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown66.Name = "NumericUpDown66"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown66, CType(resources.GetObject("NumericUpDown66.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown66, CType(resources.GetObject("NumericUpDown66.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label330, "Label330")
        Me.Label330.BackColor = System.Drawing.Color.Transparent
        Me.Label330.Name = "Label330"
        Me.HelpProvider1.SetShowHelp(Me.Label330, CType(resources.GetObject("Label330.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label330, CType(resources.GetObject("Label330.ShowHelp1"), Boolean))
        Me.NumericUpDown68.DecimalPlaces = 2
        Me.NumericUpDown68.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.NumericUpDown68, "NumericUpDown68")
        Me.NumericUpDown68.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown68.Name = "NumericUpDown68"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown68, CType(resources.GetObject("NumericUpDown68.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown68, CType(resources.GetObject("NumericUpDown68.ShowHelp1"), Boolean))
        Me.NumericUpDown68.Value = New Decimal(New Integer() {80, 0, 0, 65536})
        resources.ApplyResources(Me.Button207, "Button207")
        Me.Button207.Name = "Button207"
        Me.HelpProvider2.SetShowHelp(Me.Button207, CType(resources.GetObject("Button207.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button207, CType(resources.GetObject("Button207.ShowHelp1"), Boolean))
        Me.Button207.UseVisualStyleBackColor = True
        Me.NumericUpDown61.DecimalPlaces = 1
        Me.NumericUpDown61.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.NumericUpDown61, "NumericUpDown61")
        Me.NumericUpDown61.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown61, CType(resources.GetObject("NumericUpDown61.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown61, CType(resources.GetObject("NumericUpDown61.ShowHelp1"), Boolean))
        Me.NumericUpDown61.Value = New Decimal(New Integer() {75, 0, 0, 65536})
        resources.ApplyResources(Me.Label414, "Label414")
        Me.Label414.Name = "Label414"
        Me.HelpProvider1.SetShowHelp(Me.Label414, CType(resources.GetObject("Label414.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label414, CType(resources.GetObject("Label414.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label414, resources.GetString("Label414.ToolTip"))
        resources.ApplyResources(Me.Label331, "Label331")
        Me.Label331.BackColor = System.Drawing.Color.Transparent
        Me.Label331.Name = "Label331"
        Me.HelpProvider1.SetShowHelp(Me.Label331, CType(resources.GetObject("Label331.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label331, CType(resources.GetObject("Label331.ShowHelp1"), Boolean))
        Me.NumericUpDown62.DecimalPlaces = 1
        Me.NumericUpDown62.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.NumericUpDown62, "NumericUpDown62")
        Me.NumericUpDown62.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.NumericUpDown62.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown62.Name = "NumericUpDown62"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown62, CType(resources.GetObject("NumericUpDown62.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown62, CType(resources.GetObject("NumericUpDown62.ShowHelp1"), Boolean))
        Me.NumericUpDown62.Value = New Decimal(New Integer() {8, 0, 0, 0})
        resources.ApplyResources(Me.Label407, "Label407")
        Me.Label407.Name = "Label407"
        Me.HelpProvider1.SetShowHelp(Me.Label407, CType(resources.GetObject("Label407.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label407, CType(resources.GetObject("Label407.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label408, "Label408")
        Me.Label408.Name = "Label408"
        Me.HelpProvider1.SetShowHelp(Me.Label408, CType(resources.GetObject("Label408.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label408, CType(resources.GetObject("Label408.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox137, "CheckBox137")
        Me.CheckBox137.Name = "CheckBox137"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox137, CType(resources.GetObject("CheckBox137.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox137, CType(resources.GetObject("CheckBox137.ShowHelp1"), Boolean))
        Me.CheckBox137.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label429, "Label429")
        Me.Label429.BackColor = System.Drawing.Color.Transparent
        Me.Label429.Name = "Label429"
        Me.HelpProvider1.SetShowHelp(Me.Label429, CType(resources.GetObject("Label429.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label429, CType(resources.GetObject("Label429.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label428, "Label428")
        Me.Label428.BackColor = System.Drawing.Color.Transparent
        Me.Label428.Name = "Label428"
        Me.HelpProvider1.SetShowHelp(Me.Label428, CType(resources.GetObject("Label428.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label428, CType(resources.GetObject("Label428.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label431, "Label431")
        Me.Label431.BackColor = System.Drawing.Color.Transparent
        Me.Label431.Name = "Label431"
        Me.HelpProvider1.SetShowHelp(Me.Label431, CType(resources.GetObject("Label431.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label431, CType(resources.GetObject("Label431.ShowHelp1"), Boolean))
        Me.NumericUpDown73.DecimalPlaces = 1
        Me.NumericUpDown73.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.NumericUpDown73, "NumericUpDown73")
        Me.NumericUpDown73.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.NumericUpDown73.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown73.Name = "NumericUpDown73"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown73, CType(resources.GetObject("NumericUpDown73.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown73, CType(resources.GetObject("NumericUpDown73.ShowHelp1"), Boolean))
        Me.NumericUpDown73.Value = New Decimal(New Integer() {9, 0, 0, 0})
        resources.ApplyResources(Me.Label433, "Label433")
        Me.Label433.BackColor = System.Drawing.Color.Transparent
        Me.Label433.Name = "Label433"
        Me.HelpProvider1.SetShowHelp(Me.Label433, CType(resources.GetObject("Label433.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label433, CType(resources.GetObject("Label433.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label436, "Label436")
        Me.Label436.Name = "Label436"
        Me.HelpProvider1.SetShowHelp(Me.Label436, CType(resources.GetObject("Label436.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label436, CType(resources.GetObject("Label436.ShowHelp1"), Boolean))
        Me.NumericUpDown75.DecimalPlaces = 1
        Me.NumericUpDown75.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.NumericUpDown75, "NumericUpDown75")
        Me.NumericUpDown75.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown75.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown75.Name = "NumericUpDown75"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown75, CType(resources.GetObject("NumericUpDown75.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown75, CType(resources.GetObject("NumericUpDown75.ShowHelp1"), Boolean))
        Me.NumericUpDown75.Value = New Decimal(New Integer() {3, 0, 0, 65536})
        resources.ApplyResources(Me.Label439, "Label439")
        Me.Label439.Name = "Label439"
        Me.HelpProvider1.SetShowHelp(Me.Label439, CType(resources.GetObject("Label439.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label439, CType(resources.GetObject("Label439.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label440, "Label440")
        Me.Label440.BackColor = System.Drawing.Color.Transparent
        Me.Label440.Name = "Label440"
        Me.HelpProvider1.SetShowHelp(Me.Label440, CType(resources.GetObject("Label440.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label440, CType(resources.GetObject("Label440.ShowHelp1"), Boolean))
        Me.GroupBox46.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox46.Controls.Add(Me.CheckBox148)
        Me.GroupBox46.Controls.Add(Me.Label440)
        Me.GroupBox46.Controls.Add(Me.Label439)
        Me.GroupBox46.Controls.Add(Me.NumericUpDown75)
        Me.GroupBox46.Controls.Add(Me.Label436)
        Me.GroupBox46.Controls.Add(Me.Label433)
        Me.GroupBox46.Controls.Add(Me.NumericUpDown73)
        Me.GroupBox46.Controls.Add(Me.Label431)
        Me.GroupBox46.Controls.Add(Me.Label428)
        Me.GroupBox46.Controls.Add(Me.Label429)
        Me.GroupBox46.Controls.Add(Me.CheckBox137)
        Me.GroupBox46.Controls.Add(Me.Label408)
        Me.GroupBox46.Controls.Add(Me.Label407)
        Me.GroupBox46.Controls.Add(Me.NumericUpDown62)
        Me.GroupBox46.Controls.Add(Me.Label331)
        Me.GroupBox46.Controls.Add(Me.Label414)
        Me.GroupBox46.Controls.Add(Me.NumericUpDown61)
        Me.GroupBox46.Controls.Add(Me.Button207)
        Me.GroupBox46.Controls.Add(Me.NumericUpDown68)
        Me.GroupBox46.Controls.Add(Me.Label330)
        Me.GroupBox46.Controls.Add(Me.NumericUpDown66)
        Me.GroupBox46.Controls.Add(Me.CheckBox136)
        Me.GroupBox46.Controls.Add(Me.Label329)
        Me.GroupBox46.Controls.Add(Me.Label224)
        Me.GroupBox46.Controls.Add(Me.Label413)
        Me.GroupBox46.Controls.Add(Me.DateTimePicker37)
        Me.GroupBox46.Controls.Add(Me.ComboBox47)
        Me.GroupBox46.Controls.Add(Me.Label328)
        Me.GroupBox46.Controls.Add(Me.Button164)
        Me.GroupBox46.Controls.Add(Me.Button170)
        Me.GroupBox46.Controls.Add(Me.Button169)
        resources.ApplyResources(Me.GroupBox46, "GroupBox46")
        Me.GroupBox46.Name = "GroupBox46"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox46, CType(resources.GetObject("GroupBox46.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox46, CType(resources.GetObject("GroupBox46.ShowHelp1"), Boolean))
        Me.GroupBox46.TabStop = False
        resources.ApplyResources(Me.CheckBox148, "CheckBox148")
        Me.CheckBox148.Name = "CheckBox148"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox148, CType(resources.GetObject("CheckBox148.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox148, CType(resources.GetObject("CheckBox148.ShowHelp1"), Boolean))
        Me.CheckBox148.UseVisualStyleBackColor = True
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.RichTextBox16)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.RichTextBox15)
        Me.Controls.Add(Me.GroupBox55)
        Me.Controls.Add(Me.RichTextBox14)
        Me.Controls.Add(Me.Label432)
        Me.Controls.Add(Me.RichTextBox13)
        Me.Controls.Add(Me.Button199)
        Me.Controls.Add(Me.RichTextBox12)
        Me.Controls.Add(Me.Label430)
        Me.Controls.Add(Me.RichTextBox11)
        Me.Controls.Add(Me.Button186)
        Me.Controls.Add(Me.RichTextBox10)
        Me.Controls.Add(Me.Label424)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.Label423)
        Me.Controls.Add(Me.Button153)
        Me.Controls.Add(Me.Label422)
        Me.Controls.Add(Me.GroupBox52)
        Me.Controls.Add(Me.Label421)
        Me.Controls.Add(Me.RichTextBox8)
        Me.Controls.Add(Me.RichTextBox9)
        Me.Controls.Add(Me.Button155)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Button171)
        Me.Controls.Add(Me.Button154)
        Me.Controls.Add(Me.Button96)
        Me.Controls.Add(Me.Button108)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Label242)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Button119)
        Me.Controls.Add(Me.Button107)
        Me.Controls.Add(Me.Button106)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label241)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label301)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Button152)
        Me.Controls.Add(Me.Label316)
        Me.Controls.Add(Me.Button151)
        Me.Controls.Add(Me.Label223)
        Me.Controls.Add(Me.Button157)
        Me.Controls.Add(Me.Button97)
        Me.Controls.Add(Me.Button150)
        Me.Controls.Add(Me.Button104)
        Me.Controls.Add(Me.NumericUpDown46)
        Me.Controls.Add(Me.Button125)
        Me.Controls.Add(Me.Button149)
        Me.Controls.Add(Me.Button148)
        Me.Controls.Add(Me.Label302)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label222)
        Me.Controls.Add(Me.Label303)
        Me.Controls.Add(Me.Label298)
        Me.Controls.Add(Me.Button127)
        Me.Controls.Add(Me.NumericUpDown54)
        Me.Controls.Add(Me.Label300)
        Me.Controls.Add(Me.Button163)
        Me.Controls.Add(Me.NumericUpDown55)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.RichTextBox5)
        Me.Controls.Add(Me.Button95)
        Me.Controls.Add(Me.RichTextBox7)
        Me.Controls.Add(Me.Label307)
        Me.Controls.Add(Me.Button82)
        Me.Controls.Add(Me.Chart6)
        Me.Controls.Add(Me.Label266)
        Me.Controls.Add(Me.TrackBar4)
        Me.Controls.Add(Me.DateTimePicker33)
        Me.Controls.Add(Me.NumericUpDown36)
        Me.Controls.Add(Me.Button87)
        Me.Controls.Add(Me.Label267)
        Me.Controls.Add(Me.Label306)
        Me.Controls.Add(Me.VButton1)
        Me.Controls.Add(Me.Button81)
        Me.Controls.Add(Me.Label305)
        Me.Controls.Add(Me.NumericUpDown37)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.TrackBar3)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Label199)
        Me.Controls.Add(Me.GroupBox35)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.CheckBox32)
        Me.Controls.Add(Me.VLabel16)
        Me.Controls.Add(Me.CheckBox18)
        Me.Controls.Add(Me.VTrackBar5)
        Me.Controls.Add(Me.Label198)
        Me.Controls.Add(Me.GroupBox36)
        Me.Controls.Add(Me.VTrackBar6)
        Me.Controls.Add(Me.Chart3)
        Me.Controls.Add(Me.VLabel13)
        Me.Controls.Add(Me.GroupBox38)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label197)
        Me.Controls.Add(Me.VLabel12)
        Me.Controls.Add(Me.GroupBox22)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.VTrackBar10)
        Me.Controls.Add(Me.GroupBox25)
        Me.Controls.Add(Me.GroupBox32)
        Me.Controls.Add(Me.Label318)
        Me.Controls.Add(Me.VLabel9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label319)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GroupBox33)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.RichTextBox4)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.NumericUpDown21)
        Me.Controls.Add(Me.NumericUpDown5)
    End Sub

End Class

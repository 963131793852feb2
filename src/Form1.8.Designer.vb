Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.HelpProvider2.SetShowHelp(Me.Button42, CType(resources.GetObject("Button42.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button42, CType(resources.GetObject("Button42.ShowHelp1"), Boolean))
        Me.Button42.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label211, "Label211")
        Me.Label211.Name = "Label211"
        Me.HelpProvider1.SetShowHelp(Me.Label211, CType(resources.GetObject("Label211.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label211, CType(resources.GetObject("Label211.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label210, "Label210")
        Me.Label210.Name = "Label210"
        Me.HelpProvider1.SetShowHelp(Me.Label210, CType(resources.GetObject("Label210.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label210, CType(resources.GetObject("Label210.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox41, "CheckBox41")
        Me.CheckBox41.Name = "CheckBox41"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox41, CType(resources.GetObject("CheckBox41.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox41, CType(resources.GetObject("CheckBox41.ShowHelp1"), Boolean))
        Me.CheckBox41.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label212, "Label212")
        Me.Label212.Name = "Label212"
        Me.HelpProvider1.SetShowHelp(Me.Label212, CType(resources.GetObject("Label212.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label212, CType(resources.GetObject("Label212.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label207, "Label207")
        Me.Label207.Name = "Label207"
        Me.HelpProvider1.SetShowHelp(Me.Label207, CType(resources.GetObject("Label207.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label207, CType(resources.GetObject("Label207.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label208, "Label208")
        Me.Label208.Name = "Label208"
        Me.HelpProvider1.SetShowHelp(Me.Label208, CType(resources.GetObject("Label208.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label208, CType(resources.GetObject("Label208.ShowHelp1"), Boolean))
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {resources.GetString("ComboBox14.Items")})
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.Name = "ComboBox14"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox14, CType(resources.GetObject("ComboBox14.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox14, CType(resources.GetObject("ComboBox14.ShowHelp1"), Boolean))
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {resources.GetString("ComboBox39.Items"), resources.GetString("ComboBox39.Items1"), resources.GetString("ComboBox39.Items2"), resources.GetString("ComboBox39.Items3"), resources.GetString("ComboBox39.Items4"), resources.GetString("ComboBox39.Items5"), resources.GetString("ComboBox39.Items6")})
        resources.ApplyResources(Me.ComboBox39, "ComboBox39")
        Me.ComboBox39.Name = "ComboBox39"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox39, CType(resources.GetObject("ComboBox39.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox39, CType(resources.GetObject("ComboBox39.ShowHelp1"), Boolean))
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {resources.GetString("ComboBox13.Items"), resources.GetString("ComboBox13.Items1"), resources.GetString("ComboBox13.Items2"), resources.GetString("ComboBox13.Items3"), resources.GetString("ComboBox13.Items4"), resources.GetString("ComboBox13.Items5"), resources.GetString("ComboBox13.Items6")})
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.Name = "ComboBox13"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox13, CType(resources.GetObject("ComboBox13.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox13, CType(resources.GetObject("ComboBox13.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button37, "Button37")
        Me.Button37.Name = "Button37"
        Me.HelpProvider2.SetShowHelp(Me.Button37, CType(resources.GetObject("Button37.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button37, CType(resources.GetObject("Button37.ShowHelp1"), Boolean))
        Me.Button37.UseVisualStyleBackColor = True
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.ComboBox16)
        Me.GroupBox9.Controls.Add(Me.Label40)
        Me.GroupBox9.Controls.Add(Me.PictureBox30)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox9, CType(resources.GetObject("GroupBox9.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox9, CType(resources.GetObject("GroupBox9.ShowHelp1"), Boolean))
        Me.GroupBox9.TabStop = False
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {resources.GetString("ComboBox16.Items"), resources.GetString("ComboBox16.Items1"), resources.GetString("ComboBox16.Items2")})
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.Name = "ComboBox16"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox16, CType(resources.GetObject("ComboBox16.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox16, CType(resources.GetObject("ComboBox16.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label40.Name = "Label40"
        Me.HelpProvider1.SetShowHelp(Me.Label40, CType(resources.GetObject("Label40.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label40, CType(resources.GetObject("Label40.ShowHelp1"), Boolean))
        Me.PictureBox30.Image = Global.DrasaRex.My.Resources.Resources.but_off
        resources.ApplyResources(Me.PictureBox30, "PictureBox30")
        Me.PictureBox30.Name = "PictureBox30"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox30, CType(resources.GetObject("PictureBox30.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox30, CType(resources.GetObject("PictureBox30.ShowHelp1"), Boolean))
        Me.PictureBox30.TabStop = False
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.ComboBox17)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.PictureBox31)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox5, CType(resources.GetObject("GroupBox5.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox5, CType(resources.GetObject("GroupBox5.ShowHelp1"), Boolean))
        Me.GroupBox5.TabStop = False
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {resources.GetString("ComboBox17.Items"), resources.GetString("ComboBox17.Items1"), resources.GetString("ComboBox17.Items2")})
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        Me.ComboBox17.Name = "ComboBox17"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox17, CType(resources.GetObject("ComboBox17.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox17, CType(resources.GetObject("ComboBox17.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label14.Name = "Label14"
        Me.HelpProvider1.SetShowHelp(Me.Label14, CType(resources.GetObject("Label14.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label14, CType(resources.GetObject("Label14.ShowHelp1"), Boolean))
        Me.PictureBox31.Image = Global.DrasaRex.My.Resources.Resources.but_off
        resources.ApplyResources(Me.PictureBox31, "PictureBox31")
        Me.PictureBox31.Name = "PictureBox31"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox31, CType(resources.GetObject("PictureBox31.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox31, CType(resources.GetObject("PictureBox31.ShowHelp1"), Boolean))
        Me.PictureBox31.TabStop = False
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.ComboBox18)
        Me.GroupBox3.Controls.Add(Me.PictureBox32)
        Me.GroupBox3.Controls.Add(Me.Label16)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox3, CType(resources.GetObject("GroupBox3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox3, CType(resources.GetObject("GroupBox3.ShowHelp1"), Boolean))
        Me.GroupBox3.TabStop = False
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {resources.GetString("ComboBox18.Items"), resources.GetString("ComboBox18.Items1"), resources.GetString("ComboBox18.Items2")})
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        Me.ComboBox18.Name = "ComboBox18"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox18, CType(resources.GetObject("ComboBox18.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox18, CType(resources.GetObject("ComboBox18.ShowHelp1"), Boolean))
        Me.PictureBox32.Image = Global.DrasaRex.My.Resources.Resources.but_off
        resources.ApplyResources(Me.PictureBox32, "PictureBox32")
        Me.PictureBox32.Name = "PictureBox32"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox32, CType(resources.GetObject("PictureBox32.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox32, CType(resources.GetObject("PictureBox32.ShowHelp1"), Boolean))
        Me.PictureBox32.TabStop = False
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label16.Name = "Label16"
        Me.HelpProvider1.SetShowHelp(Me.Label16, CType(resources.GetObject("Label16.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label16, CType(resources.GetObject("Label16.ShowHelp1"), Boolean))
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ComboBox19)
        Me.GroupBox2.Controls.Add(Me.PictureBox33)
        Me.GroupBox2.Controls.Add(Me.Label201)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox2, CType(resources.GetObject("GroupBox2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox2, CType(resources.GetObject("GroupBox2.ShowHelp1"), Boolean))
        Me.GroupBox2.TabStop = False
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {resources.GetString("ComboBox19.Items"), resources.GetString("ComboBox19.Items1"), resources.GetString("ComboBox19.Items2")})
        resources.ApplyResources(Me.ComboBox19, "ComboBox19")
        Me.ComboBox19.Name = "ComboBox19"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox19, CType(resources.GetObject("ComboBox19.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox19, CType(resources.GetObject("ComboBox19.ShowHelp1"), Boolean))
        Me.PictureBox33.Image = Global.DrasaRex.My.Resources.Resources.but_off
        resources.ApplyResources(Me.PictureBox33, "PictureBox33")
        Me.PictureBox33.Name = "PictureBox33"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox33, CType(resources.GetObject("PictureBox33.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox33, CType(resources.GetObject("PictureBox33.ShowHelp1"), Boolean))
        Me.PictureBox33.TabStop = False
        resources.ApplyResources(Me.Label201, "Label201")
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label201.Name = "Label201"
        Me.HelpProvider1.SetShowHelp(Me.Label201, CType(resources.GetObject("Label201.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label201, CType(resources.GetObject("Label201.ShowHelp1"), Boolean))
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.BackgroundImage = Global.DrasaRex.My.Resources.Resources.tlo_dosers66
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Controls.Add(Me.Label355)
        Me.TabPage8.Controls.Add(Me.Label356)
        Me.TabPage8.Controls.Add(Me.ComboBox48)
        Me.TabPage8.Controls.Add(Me.Label357)
        Me.TabPage8.Controls.Add(Me.ComboBox49)
        Me.TabPage8.Controls.Add(Me.Label358)
        Me.TabPage8.Controls.Add(Me.Label359)
        Me.TabPage8.Controls.Add(Me.Button173)
        Me.TabPage8.Controls.Add(Me.Label360)
        Me.TabPage8.Controls.Add(Me.Label361)
        Me.TabPage8.Controls.Add(Me.Label362)
        Me.TabPage8.Controls.Add(Me.Label363)
        Me.TabPage8.Controls.Add(Me.Label364)
        Me.TabPage8.Controls.Add(Me.CheckBox105)
        Me.TabPage8.Controls.Add(Me.CheckBox106)
        Me.TabPage8.Controls.Add(Me.Label365)
        Me.TabPage8.Controls.Add(Me.Label366)
        Me.TabPage8.Controls.Add(Me.Label367)
        Me.TabPage8.Controls.Add(Me.Label368)
        Me.TabPage8.Controls.Add(Me.Label369)
        Me.TabPage8.Controls.Add(Me.Label370)
        Me.TabPage8.Controls.Add(Me.Label371)
        Me.TabPage8.Controls.Add(Me.Label372)
        Me.TabPage8.Controls.Add(Me.TextBox28)
        Me.TabPage8.Controls.Add(Me.TextBox29)
        Me.TabPage8.Controls.Add(Me.PictureBox4)
        Me.TabPage8.Controls.Add(Me.PictureBox8)
        Me.TabPage8.Controls.Add(Me.Button174)
        Me.TabPage8.Controls.Add(Me.Button175)
        Me.TabPage8.Controls.Add(Me.CheckBox46)
        Me.TabPage8.Controls.Add(Me.Label195)
        Me.TabPage8.Controls.Add(Me.Label123)
        Me.TabPage8.Controls.Add(Me.ComboBox24)
        Me.TabPage8.Controls.Add(Me.Label194)
        Me.TabPage8.Controls.Add(Me.ComboBox23)
        Me.TabPage8.Controls.Add(Me.Label92)
        Me.TabPage8.Controls.Add(Me.Label193)
        Me.TabPage8.Controls.Add(Me.ComboBox22)
        Me.TabPage8.Controls.Add(Me.Label91)
        Me.TabPage8.Controls.Add(Me.Label192)
        Me.TabPage8.Controls.Add(Me.ComboBox21)
        Me.TabPage8.Controls.Add(Me.Label55)
        Me.TabPage8.Controls.Add(Me.ComboBox20)
        Me.TabPage8.Controls.Add(Me.Label153)
        Me.TabPage8.Controls.Add(Me.Button46)
        Me.TabPage8.Controls.Add(Me.Label191)
        Me.TabPage8.Controls.Add(Me.Label128)
        Me.TabPage8.Controls.Add(Me.Label152)
        Me.TabPage8.Controls.Add(Me.Label190)
        Me.TabPage8.Controls.Add(Me.Label127)
        Me.TabPage8.Controls.Add(Me.Label151)
        Me.TabPage8.Controls.Add(Me.CheckBox37)
        Me.TabPage8.Controls.Add(Me.Label189)
        Me.TabPage8.Controls.Add(Me.CheckBox31)
        Me.TabPage8.Controls.Add(Me.Label126)
        Me.TabPage8.Controls.Add(Me.CheckBox9)
        Me.TabPage8.Controls.Add(Me.Label150)
        Me.TabPage8.Controls.Add(Me.CheckBox7)
        Me.TabPage8.Controls.Add(Me.Label188)
        Me.TabPage8.Controls.Add(Me.CheckBox2)
        Me.TabPage8.Controls.Add(Me.Label125)
        Me.TabPage8.Controls.Add(Me.Label149)
        Me.TabPage8.Controls.Add(Me.Label158)
        Me.TabPage8.Controls.Add(Me.Label187)
        Me.TabPage8.Controls.Add(Me.Label124)
        Me.TabPage8.Controls.Add(Me.Label148)
        Me.TabPage8.Controls.Add(Me.Label157)
        Me.TabPage8.Controls.Add(Me.Label147)
        Me.TabPage8.Controls.Add(Me.Label146)
        Me.TabPage8.Controls.Add(Me.Label145)
        Me.TabPage8.Controls.Add(Me.Label144)
        Me.TabPage8.Controls.Add(Me.Label156)
        Me.TabPage8.Controls.Add(Me.Label186)
        Me.TabPage8.Controls.Add(Me.Label54)
        Me.TabPage8.Controls.Add(Me.Label163)
        Me.TabPage8.Controls.Add(Me.Label162)
        Me.TabPage8.Controls.Add(Me.Label155)
        Me.TabPage8.Controls.Add(Me.Label161)
        Me.TabPage8.Controls.Add(Me.Label160)
        Me.TabPage8.Controls.Add(Me.Label196)
        Me.TabPage8.Controls.Add(Me.Label159)
        Me.TabPage8.Controls.Add(Me.Label138)
        Me.TabPage8.Controls.Add(Me.Label137)
        Me.TabPage8.Controls.Add(Me.Label136)
        Me.TabPage8.Controls.Add(Me.Label154)
        Me.TabPage8.Controls.Add(Me.Label135)
        Me.TabPage8.Controls.Add(Me.Label134)
        Me.TabPage8.Controls.Add(Me.TextBox8)
        Me.TabPage8.Controls.Add(Me.Label139)
        Me.TabPage8.Controls.Add(Me.Label129)
        Me.TabPage8.Controls.Add(Me.TextBox4)
        Me.TabPage8.Controls.Add(Me.Label80)
        Me.TabPage8.Controls.Add(Me.Label5)
        Me.TabPage8.Controls.Add(Me.TextBox3)
        Me.TabPage8.Controls.Add(Me.GroupBox18)
        Me.TabPage8.Controls.Add(Me.PictureBox20)
        Me.TabPage8.Controls.Add(Me.TextBox2)
        Me.TabPage8.Controls.Add(Me.PictureBox19)
        Me.TabPage8.Controls.Add(Me.PictureBox7)
        Me.TabPage8.Controls.Add(Me.TextBox1)
        Me.TabPage8.Controls.Add(Me.PictureBox2)
        Me.TabPage8.Controls.Add(Me.PictureBox1)
        Me.TabPage8.Controls.Add(Me.Button33)
        Me.TabPage8.Controls.Add(Me.Button4)
        Me.TabPage8.Controls.Add(Me.Button17)
        Me.TabPage8.Controls.Add(Me.Button31)
        Me.TabPage8.Controls.Add(Me.Button27)
        Me.TabPage8.Name = "TabPage8"
        Me.HelpProvider2.SetShowHelp(Me.TabPage8, CType(resources.GetObject("TabPage8.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TabPage8, CType(resources.GetObject("TabPage8.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label355, "Label355")
        Me.Label355.BackColor = System.Drawing.Color.Transparent
        Me.Label355.Name = "Label355"
        Me.HelpProvider1.SetShowHelp(Me.Label355, CType(resources.GetObject("Label355.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label355, CType(resources.GetObject("Label355.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label356, "Label356")
        Me.Label356.BackColor = System.Drawing.Color.Transparent
        Me.Label356.Name = "Label356"
        Me.HelpProvider1.SetShowHelp(Me.Label356, CType(resources.GetObject("Label356.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label356, CType(resources.GetObject("Label356.ShowHelp1"), Boolean))
        Me.ComboBox48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox48, "ComboBox48")
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {resources.GetString("ComboBox48.Items"), resources.GetString("ComboBox48.Items1"), resources.GetString("ComboBox48.Items2"), resources.GetString("ComboBox48.Items3"), resources.GetString("ComboBox48.Items4"), resources.GetString("ComboBox48.Items5"), resources.GetString("ComboBox48.Items6"), resources.GetString("ComboBox48.Items7"), resources.GetString("ComboBox48.Items8"), resources.GetString("ComboBox48.Items9"), resources.GetString("ComboBox48.Items10"), resources.GetString("ComboBox48.Items11"), resources.GetString("ComboBox48.Items12"), resources.GetString("ComboBox48.Items13"), resources.GetString("ComboBox48.Items14"), resources.GetString("ComboBox48.Items15"), resources.GetString("ComboBox48.Items16"), resources.GetString("ComboBox48.Items17"), resources.GetString("ComboBox48.Items18"), resources.GetString("ComboBox48.Items19"), resources.GetString("ComboBox48.Items20"), resources.GetString("ComboBox48.Items21"), resources.GetString("ComboBox48.Items22"), resources.GetString("ComboBox48.Items23"), resources.GetString("ComboBox48.Items24"), resources.GetString("ComboBox48.Items25"), resources.GetString("ComboBox48.Items26"), resources.GetString("ComboBox48.Items27"), resources.GetString("ComboBox48.Items28"), resources.GetString("ComboBox48.Items29"), resources.GetString("ComboBox48.Items30"), resources.GetString("ComboBox48.Items31"), resources.GetString("ComboBox48.Items32"), resources.GetString("ComboBox48.Items33"), resources.GetString("ComboBox48.Items34"), resources.GetString("ComboBox48.Items35")})
        Me.ComboBox48.Name = "ComboBox48"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox48, CType(resources.GetObject("ComboBox48.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox48, CType(resources.GetObject("ComboBox48.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label357, "Label357")
        Me.Label357.BackColor = System.Drawing.Color.Transparent
        Me.Label357.Name = "Label357"
        Me.HelpProvider1.SetShowHelp(Me.Label357, CType(resources.GetObject("Label357.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label357, CType(resources.GetObject("Label357.ShowHelp1"), Boolean))
        Me.ComboBox49.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox49, "ComboBox49")
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Items.AddRange(New Object() {resources.GetString("ComboBox49.Items"), resources.GetString("ComboBox49.Items1"), resources.GetString("ComboBox49.Items2"), resources.GetString("ComboBox49.Items3"), resources.GetString("ComboBox49.Items4"), resources.GetString("ComboBox49.Items5"), resources.GetString("ComboBox49.Items6"), resources.GetString("ComboBox49.Items7"), resources.GetString("ComboBox49.Items8"), resources.GetString("ComboBox49.Items9"), resources.GetString("ComboBox49.Items10"), resources.GetString("ComboBox49.Items11"), resources.GetString("ComboBox49.Items12"), resources.GetString("ComboBox49.Items13"), resources.GetString("ComboBox49.Items14"), resources.GetString("ComboBox49.Items15"), resources.GetString("ComboBox49.Items16"), resources.GetString("ComboBox49.Items17"), resources.GetString("ComboBox49.Items18"), resources.GetString("ComboBox49.Items19"), resources.GetString("ComboBox49.Items20"), resources.GetString("ComboBox49.Items21"), resources.GetString("ComboBox49.Items22"), resources.GetString("ComboBox49.Items23"), resources.GetString("ComboBox49.Items24"), resources.GetString("ComboBox49.Items25"), resources.GetString("ComboBox49.Items26"), resources.GetString("ComboBox49.Items27"), resources.GetString("ComboBox49.Items28"), resources.GetString("ComboBox49.Items29"), resources.GetString("ComboBox49.Items30"), resources.GetString("ComboBox49.Items31"), resources.GetString("ComboBox49.Items32"), resources.GetString("ComboBox49.Items33"), resources.GetString("ComboBox49.Items34"), resources.GetString("ComboBox49.Items35")})
        Me.ComboBox49.Name = "ComboBox49"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox49, CType(resources.GetObject("ComboBox49.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox49, CType(resources.GetObject("ComboBox49.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label358, "Label358")
        Me.Label358.BackColor = System.Drawing.Color.Transparent
        Me.Label358.Name = "Label358"
        Me.HelpProvider1.SetShowHelp(Me.Label358, CType(resources.GetObject("Label358.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label358, CType(resources.GetObject("Label358.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label359, "Label359")
        Me.Label359.BackColor = System.Drawing.Color.Transparent
        Me.Label359.Name = "Label359"
        Me.HelpProvider1.SetShowHelp(Me.Label359, CType(resources.GetObject("Label359.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label359, CType(resources.GetObject("Label359.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button173, "Button173")
        Me.Button173.Name = "Button173"
        Me.HelpProvider2.SetShowHelp(Me.Button173, CType(resources.GetObject("Button173.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button173, CType(resources.GetObject("Button173.ShowHelp1"), Boolean))
        Me.Button173.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label360, "Label360")
        Me.Label360.BackColor = System.Drawing.Color.Transparent
        Me.Label360.Name = "Label360"
        Me.HelpProvider1.SetShowHelp(Me.Label360, CType(resources.GetObject("Label360.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label360, CType(resources.GetObject("Label360.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label361, "Label361")
        Me.Label361.BackColor = System.Drawing.Color.Transparent
        Me.Label361.Name = "Label361"
        Me.HelpProvider1.SetShowHelp(Me.Label361, CType(resources.GetObject("Label361.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label361, CType(resources.GetObject("Label361.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label362, "Label362")
        Me.Label362.BackColor = System.Drawing.Color.Transparent
        Me.Label362.Name = "Label362"
        Me.HelpProvider1.SetShowHelp(Me.Label362, CType(resources.GetObject("Label362.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label362, CType(resources.GetObject("Label362.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label363, "Label363")
        Me.Label363.BackColor = System.Drawing.Color.Transparent
        Me.Label363.Name = "Label363"
        Me.HelpProvider1.SetShowHelp(Me.Label363, CType(resources.GetObject("Label363.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label363, CType(resources.GetObject("Label363.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label364, "Label364")
        Me.Label364.BackColor = System.Drawing.Color.Transparent
        Me.Label364.Name = "Label364"
        Me.HelpProvider1.SetShowHelp(Me.Label364, CType(resources.GetObject("Label364.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label364, CType(resources.GetObject("Label364.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox105, "CheckBox105")
        Me.CheckBox105.Name = "CheckBox105"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox105, CType(resources.GetObject("CheckBox105.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox105, CType(resources.GetObject("CheckBox105.ShowHelp1"), Boolean))
        Me.CheckBox105.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox106, "CheckBox106")
        Me.CheckBox106.Name = "CheckBox106"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox106, CType(resources.GetObject("CheckBox106.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox106, CType(resources.GetObject("CheckBox106.ShowHelp1"), Boolean))
        Me.CheckBox106.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label365, "Label365")
        Me.Label365.BackColor = System.Drawing.Color.Transparent
        Me.Label365.Name = "Label365"
        Me.HelpProvider1.SetShowHelp(Me.Label365, CType(resources.GetObject("Label365.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label365, CType(resources.GetObject("Label365.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label366, "Label366")
        Me.Label366.BackColor = System.Drawing.Color.Transparent
        Me.Label366.Name = "Label366"
        Me.HelpProvider1.SetShowHelp(Me.Label366, CType(resources.GetObject("Label366.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label366, CType(resources.GetObject("Label366.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label367, "Label367")
        Me.Label367.BackColor = System.Drawing.Color.Transparent
        Me.Label367.Name = "Label367"
        Me.HelpProvider1.SetShowHelp(Me.Label367, CType(resources.GetObject("Label367.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label367, CType(resources.GetObject("Label367.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label368, "Label368")
        Me.Label368.BackColor = System.Drawing.Color.Transparent
        Me.Label368.Name = "Label368"
        Me.HelpProvider1.SetShowHelp(Me.Label368, CType(resources.GetObject("Label368.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label368, CType(resources.GetObject("Label368.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label369, "Label369")
        Me.Label369.BackColor = System.Drawing.Color.Transparent
        Me.Label369.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label369.Name = "Label369"
        Me.HelpProvider1.SetShowHelp(Me.Label369, CType(resources.GetObject("Label369.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label369, CType(resources.GetObject("Label369.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label370, "Label370")
        Me.Label370.BackColor = System.Drawing.Color.Transparent
        Me.Label370.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label370.Name = "Label370"
        Me.HelpProvider1.SetShowHelp(Me.Label370, CType(resources.GetObject("Label370.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label370, CType(resources.GetObject("Label370.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label371, "Label371")
        Me.Label371.BackColor = System.Drawing.Color.Transparent
        Me.Label371.Name = "Label371"
        Me.HelpProvider1.SetShowHelp(Me.Label371, CType(resources.GetObject("Label371.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label371, CType(resources.GetObject("Label371.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label372, "Label372")
        Me.Label372.BackColor = System.Drawing.Color.Transparent
        Me.Label372.Name = "Label372"
        Me.HelpProvider1.SetShowHelp(Me.Label372, CType(resources.GetObject("Label372.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label372, CType(resources.GetObject("Label372.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.TextBox28, "TextBox28")
        Me.TextBox28.Name = "TextBox28"
        Me.HelpProvider1.SetShowHelp(Me.TextBox28, CType(resources.GetObject("TextBox28.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox28, CType(resources.GetObject("TextBox28.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.TextBox29, "TextBox29")
        Me.TextBox29.Name = "TextBox29"
        Me.HelpProvider1.SetShowHelp(Me.TextBox29, CType(resources.GetObject("TextBox29.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox29, CType(resources.GetObject("TextBox29.ShowHelp1"), Boolean))
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = Global.DrasaRex.My.Resources.Resources.but0s
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox4, CType(resources.GetObject("PictureBox4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox4, CType(resources.GetObject("PictureBox4.ShowHelp1"), Boolean))
        Me.PictureBox4.TabStop = False
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImage = Global.DrasaRex.My.Resources.Resources.but0s
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox8, CType(resources.GetObject("PictureBox8.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox8, CType(resources.GetObject("PictureBox8.ShowHelp1"), Boolean))
        Me.PictureBox8.TabStop = False
        resources.ApplyResources(Me.Button174, "Button174")
        Me.Button174.Name = "Button174"
        Me.HelpProvider2.SetShowHelp(Me.Button174, CType(resources.GetObject("Button174.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button174, CType(resources.GetObject("Button174.ShowHelp1"), Boolean))
        Me.Button174.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button175, "Button175")
        Me.Button175.Name = "Button175"
        Me.HelpProvider2.SetShowHelp(Me.Button175, CType(resources.GetObject("Button175.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button175, CType(resources.GetObject("Button175.ShowHelp1"), Boolean))
        Me.Button175.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox46, "CheckBox46")
        Me.CheckBox46.Name = "CheckBox46"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox46, CType(resources.GetObject("CheckBox46.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox46, CType(resources.GetObject("CheckBox46.ShowHelp1"), Boolean))
        Me.CheckBox46.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label195, "Label195")
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Name = "Label195"
        Me.HelpProvider1.SetShowHelp(Me.Label195, CType(resources.GetObject("Label195.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label195, CType(resources.GetObject("Label195.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Name = "Label123"
        Me.HelpProvider1.SetShowHelp(Me.Label123, CType(resources.GetObject("Label123.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label123, CType(resources.GetObject("Label123.ShowHelp1"), Boolean))
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox24, "ComboBox24")
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {resources.GetString("ComboBox24.Items"), resources.GetString("ComboBox24.Items1"), resources.GetString("ComboBox24.Items2"), resources.GetString("ComboBox24.Items3"), resources.GetString("ComboBox24.Items4"), resources.GetString("ComboBox24.Items5"), resources.GetString("ComboBox24.Items6"), resources.GetString("ComboBox24.Items7"), resources.GetString("ComboBox24.Items8"), resources.GetString("ComboBox24.Items9"), resources.GetString("ComboBox24.Items10"), resources.GetString("ComboBox24.Items11"), resources.GetString("ComboBox24.Items12"), resources.GetString("ComboBox24.Items13"), resources.GetString("ComboBox24.Items14"), resources.GetString("ComboBox24.Items15"), resources.GetString("ComboBox24.Items16"), resources.GetString("ComboBox24.Items17"), resources.GetString("ComboBox24.Items18"), resources.GetString("ComboBox24.Items19"), resources.GetString("ComboBox24.Items20"), resources.GetString("ComboBox24.Items21"), resources.GetString("ComboBox24.Items22"), resources.GetString("ComboBox24.Items23"), resources.GetString("ComboBox24.Items24"), resources.GetString("ComboBox24.Items25"), resources.GetString("ComboBox24.Items26"), resources.GetString("ComboBox24.Items27"), resources.GetString("ComboBox24.Items28"), resources.GetString("ComboBox24.Items29"), resources.GetString("ComboBox24.Items30"), resources.GetString("ComboBox24.Items31"), resources.GetString("ComboBox24.Items32"), resources.GetString("ComboBox24.Items33"), resources.GetString("ComboBox24.Items34"), resources.GetString("ComboBox24.Items35")})
        Me.ComboBox24.Name = "ComboBox24"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox24, CType(resources.GetObject("ComboBox24.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox24, CType(resources.GetObject("ComboBox24.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label194, "Label194")
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Name = "Label194"
        Me.HelpProvider1.SetShowHelp(Me.Label194, CType(resources.GetObject("Label194.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label194, CType(resources.GetObject("Label194.ShowHelp1"), Boolean))
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox23, "ComboBox23")
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {resources.GetString("ComboBox23.Items"), resources.GetString("ComboBox23.Items1"), resources.GetString("ComboBox23.Items2"), resources.GetString("ComboBox23.Items3"), resources.GetString("ComboBox23.Items4"), resources.GetString("ComboBox23.Items5"), resources.GetString("ComboBox23.Items6"), resources.GetString("ComboBox23.Items7"), resources.GetString("ComboBox23.Items8"), resources.GetString("ComboBox23.Items9"), resources.GetString("ComboBox23.Items10"), resources.GetString("ComboBox23.Items11"), resources.GetString("ComboBox23.Items12"), resources.GetString("ComboBox23.Items13"), resources.GetString("ComboBox23.Items14"), resources.GetString("ComboBox23.Items15"), resources.GetString("ComboBox23.Items16"), resources.GetString("ComboBox23.Items17"), resources.GetString("ComboBox23.Items18"), resources.GetString("ComboBox23.Items19"), resources.GetString("ComboBox23.Items20"), resources.GetString("ComboBox23.Items21"), resources.GetString("ComboBox23.Items22"), resources.GetString("ComboBox23.Items23"), resources.GetString("ComboBox23.Items24"), resources.GetString("ComboBox23.Items25"), resources.GetString("ComboBox23.Items26"), resources.GetString("ComboBox23.Items27"), resources.GetString("ComboBox23.Items28"), resources.GetString("ComboBox23.Items29"), resources.GetString("ComboBox23.Items30"), resources.GetString("ComboBox23.Items31"), resources.GetString("ComboBox23.Items32"), resources.GetString("ComboBox23.Items33"), resources.GetString("ComboBox23.Items34"), resources.GetString("ComboBox23.Items35")})
        Me.ComboBox23.Name = "ComboBox23"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox23, CType(resources.GetObject("ComboBox23.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox23, CType(resources.GetObject("ComboBox23.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Name = "Label92"
        Me.HelpProvider1.SetShowHelp(Me.Label92, CType(resources.GetObject("Label92.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label92, CType(resources.GetObject("Label92.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label193, "Label193")
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Name = "Label193"
        Me.HelpProvider1.SetShowHelp(Me.Label193, CType(resources.GetObject("Label193.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label193, CType(resources.GetObject("Label193.ShowHelp1"), Boolean))
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox22, "ComboBox22")
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {resources.GetString("ComboBox22.Items"), resources.GetString("ComboBox22.Items1"), resources.GetString("ComboBox22.Items2"), resources.GetString("ComboBox22.Items3"), resources.GetString("ComboBox22.Items4"), resources.GetString("ComboBox22.Items5"), resources.GetString("ComboBox22.Items6"), resources.GetString("ComboBox22.Items7"), resources.GetString("ComboBox22.Items8"), resources.GetString("ComboBox22.Items9"), resources.GetString("ComboBox22.Items10"), resources.GetString("ComboBox22.Items11"), resources.GetString("ComboBox22.Items12"), resources.GetString("ComboBox22.Items13"), resources.GetString("ComboBox22.Items14"), resources.GetString("ComboBox22.Items15"), resources.GetString("ComboBox22.Items16"), resources.GetString("ComboBox22.Items17"), resources.GetString("ComboBox22.Items18"), resources.GetString("ComboBox22.Items19"), resources.GetString("ComboBox22.Items20"), resources.GetString("ComboBox22.Items21"), resources.GetString("ComboBox22.Items22"), resources.GetString("ComboBox22.Items23"), resources.GetString("ComboBox22.Items24"), resources.GetString("ComboBox22.Items25"), resources.GetString("ComboBox22.Items26"), resources.GetString("ComboBox22.Items27"), resources.GetString("ComboBox22.Items28"), resources.GetString("ComboBox22.Items29"), resources.GetString("ComboBox22.Items30"), resources.GetString("ComboBox22.Items31"), resources.GetString("ComboBox22.Items32"), resources.GetString("ComboBox22.Items33"), resources.GetString("ComboBox22.Items34"), resources.GetString("ComboBox22.Items35")})
        Me.ComboBox22.Name = "ComboBox22"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox22, CType(resources.GetObject("ComboBox22.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox22, CType(resources.GetObject("ComboBox22.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Name = "Label91"
        Me.HelpProvider1.SetShowHelp(Me.Label91, CType(resources.GetObject("Label91.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label91, CType(resources.GetObject("Label91.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label192, "Label192")
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Name = "Label192"
        Me.HelpProvider1.SetShowHelp(Me.Label192, CType(resources.GetObject("Label192.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label192, CType(resources.GetObject("Label192.ShowHelp1"), Boolean))
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox21, "ComboBox21")
        Me.ComboBox21.FormattingEnabled = True
    End Sub
End Class

Imports VIBlend.Utilities
Imports VIBlend.WinForms.Controls
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: the following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ComboBox21.Items.AddRange(New Object() {resources.GetString("ComboBox21.Items"), resources.GetString("ComboBox21.Items1"), resources.GetString("ComboBox21.Items2"), resources.GetString("ComboBox21.Items3"), resources.GetString("ComboBox21.Items4"), resources.GetString("ComboBox21.Items5"), resources.GetString("ComboBox21.Items6"), resources.GetString("ComboBox21.Items7"), resources.GetString("ComboBox21.Items8"), resources.GetString("ComboBox21.Items9"), resources.GetString("ComboBox21.Items10"), resources.GetString("ComboBox21.Items11"), resources.GetString("ComboBox21.Items12"), resources.GetString("ComboBox21.Items13"), resources.GetString("ComboBox21.Items14"), resources.GetString("ComboBox21.Items15"), resources.GetString("ComboBox21.Items16"), resources.GetString("ComboBox21.Items17"), resources.GetString("ComboBox21.Items18"), resources.GetString("ComboBox21.Items19"), resources.GetString("ComboBox21.Items20"), resources.GetString("ComboBox21.Items21"), resources.GetString("ComboBox21.Items22"), resources.GetString("ComboBox21.Items23"), resources.GetString("ComboBox21.Items24"), resources.GetString("ComboBox21.Items25"), resources.GetString("ComboBox21.Items26"), resources.GetString("ComboBox21.Items27"), resources.GetString("ComboBox21.Items28"), resources.GetString("ComboBox21.Items29"), resources.GetString("ComboBox21.Items30"), resources.GetString("ComboBox21.Items31"), resources.GetString("ComboBox21.Items32"), resources.GetString("ComboBox21.Items33"), resources.GetString("ComboBox21.Items34"), resources.GetString("ComboBox21.Items35")})
        Me.ComboBox21.Name = "ComboBox21"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox21, CType(resources.GetObject("ComboBox21.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox21, CType(resources.GetObject("ComboBox21.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Name = "Label55"
        Me.HelpProvider1.SetShowHelp(Me.Label55, CType(resources.GetObject("Label55.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label55, CType(resources.GetObject("Label55.ShowHelp1"), Boolean))
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox20, "ComboBox20")
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {resources.GetString("ComboBox20.Items"), resources.GetString("ComboBox20.Items1"), resources.GetString("ComboBox20.Items2"), resources.GetString("ComboBox20.Items3"), resources.GetString("ComboBox20.Items4"), resources.GetString("ComboBox20.Items5"), resources.GetString("ComboBox20.Items6"), resources.GetString("ComboBox20.Items7"), resources.GetString("ComboBox20.Items8"), resources.GetString("ComboBox20.Items9"), resources.GetString("ComboBox20.Items10"), resources.GetString("ComboBox20.Items11"), resources.GetString("ComboBox20.Items12"), resources.GetString("ComboBox20.Items13"), resources.GetString("ComboBox20.Items14"), resources.GetString("ComboBox20.Items15"), resources.GetString("ComboBox20.Items16"), resources.GetString("ComboBox20.Items17"), resources.GetString("ComboBox20.Items18"), resources.GetString("ComboBox20.Items19"), resources.GetString("ComboBox20.Items20"), resources.GetString("ComboBox20.Items21"), resources.GetString("ComboBox20.Items22"), resources.GetString("ComboBox20.Items23"), resources.GetString("ComboBox20.Items24"), resources.GetString("ComboBox20.Items25"), resources.GetString("ComboBox20.Items26"), resources.GetString("ComboBox20.Items27"), resources.GetString("ComboBox20.Items28"), resources.GetString("ComboBox20.Items29"), resources.GetString("ComboBox20.Items30"), resources.GetString("ComboBox20.Items31"), resources.GetString("ComboBox20.Items32"), resources.GetString("ComboBox20.Items33"), resources.GetString("ComboBox20.Items34"), resources.GetString("ComboBox20.Items35")})
        Me.ComboBox20.Name = "ComboBox20"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox20, CType(resources.GetObject("ComboBox20.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox20, CType(resources.GetObject("ComboBox20.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Name = "Label153"
        Me.HelpProvider1.SetShowHelp(Me.Label153, CType(resources.GetObject("Label153.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label153, CType(resources.GetObject("Label153.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button46, "Button46")
        Me.Button46.Name = "Button46"
        Me.HelpProvider2.SetShowHelp(Me.Button46, CType(resources.GetObject("Button46.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button46, CType(resources.GetObject("Button46.ShowHelp1"), Boolean))
        Me.Button46.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label191, "Label191")
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Name = "Label191"
        Me.HelpProvider1.SetShowHelp(Me.Label191, CType(resources.GetObject("Label191.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label191, CType(resources.GetObject("Label191.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Name = "Label128"
        Me.HelpProvider1.SetShowHelp(Me.Label128, CType(resources.GetObject("Label128.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label128, CType(resources.GetObject("Label128.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Name = "Label152"
        Me.HelpProvider1.SetShowHelp(Me.Label152, CType(resources.GetObject("Label152.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label152, CType(resources.GetObject("Label152.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label190, "Label190")
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Name = "Label190"
        Me.HelpProvider1.SetShowHelp(Me.Label190, CType(resources.GetObject("Label190.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label190, CType(resources.GetObject("Label190.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Name = "Label127"
        Me.HelpProvider1.SetShowHelp(Me.Label127, CType(resources.GetObject("Label127.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label127, CType(resources.GetObject("Label127.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Name = "Label151"
        Me.HelpProvider1.SetShowHelp(Me.Label151, CType(resources.GetObject("Label151.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label151, CType(resources.GetObject("Label151.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox37, "CheckBox37")
        Me.CheckBox37.Name = "CheckBox37"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox37, CType(resources.GetObject("CheckBox37.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox37, CType(resources.GetObject("CheckBox37.ShowHelp1"), Boolean))
        Me.CheckBox37.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label189, "Label189")
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Name = "Label189"
        Me.HelpProvider1.SetShowHelp(Me.Label189, CType(resources.GetObject("Label189.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label189, CType(resources.GetObject("Label189.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox31, "CheckBox31")
        Me.CheckBox31.Name = "CheckBox31"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox31, CType(resources.GetObject("CheckBox31.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox31, CType(resources.GetObject("CheckBox31.ShowHelp1"), Boolean))
        Me.CheckBox31.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Name = "Label126"
        Me.HelpProvider1.SetShowHelp(Me.Label126, CType(resources.GetObject("Label126.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label126, CType(resources.GetObject("Label126.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.Name = "CheckBox9"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox9, CType(resources.GetObject("CheckBox9.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox9, CType(resources.GetObject("CheckBox9.ShowHelp1"), Boolean))
        Me.CheckBox9.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Name = "Label150"
        Me.HelpProvider1.SetShowHelp(Me.Label150, CType(resources.GetObject("Label150.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label150, CType(resources.GetObject("Label150.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.Name = "CheckBox7"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox7, CType(resources.GetObject("CheckBox7.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox7, CType(resources.GetObject("CheckBox7.ShowHelp1"), Boolean))
        Me.CheckBox7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label188, "Label188")
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Name = "Label188"
        Me.HelpProvider1.SetShowHelp(Me.Label188, CType(resources.GetObject("Label188.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label188, CType(resources.GetObject("Label188.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Name = "CheckBox2"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox2, CType(resources.GetObject("CheckBox2.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox2, CType(resources.GetObject("CheckBox2.ShowHelp1"), Boolean))
        Me.CheckBox2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Name = "Label125"
        Me.HelpProvider1.SetShowHelp(Me.Label125, CType(resources.GetObject("Label125.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label125, CType(resources.GetObject("Label125.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Name = "Label149"
        Me.HelpProvider1.SetShowHelp(Me.Label149, CType(resources.GetObject("Label149.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label149, CType(resources.GetObject("Label149.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label158, "Label158")
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Name = "Label158"
        Me.HelpProvider1.SetShowHelp(Me.Label158, CType(resources.GetObject("Label158.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label158, CType(resources.GetObject("Label158.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label187, "Label187")
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Name = "Label187"
        Me.HelpProvider1.SetShowHelp(Me.Label187, CType(resources.GetObject("Label187.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label187, CType(resources.GetObject("Label187.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Name = "Label124"
        Me.HelpProvider1.SetShowHelp(Me.Label124, CType(resources.GetObject("Label124.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label124, CType(resources.GetObject("Label124.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Name = "Label148"
        Me.HelpProvider1.SetShowHelp(Me.Label148, CType(resources.GetObject("Label148.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label148, CType(resources.GetObject("Label148.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Name = "Label157"
        Me.HelpProvider1.SetShowHelp(Me.Label157, CType(resources.GetObject("Label157.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label157, CType(resources.GetObject("Label157.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Name = "Label147"
        Me.HelpProvider1.SetShowHelp(Me.Label147, CType(resources.GetObject("Label147.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label147, CType(resources.GetObject("Label147.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Name = "Label146"
        Me.HelpProvider1.SetShowHelp(Me.Label146, CType(resources.GetObject("Label146.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label146, CType(resources.GetObject("Label146.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Name = "Label145"
        Me.HelpProvider1.SetShowHelp(Me.Label145, CType(resources.GetObject("Label145.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label145, CType(resources.GetObject("Label145.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Name = "Label144"
        Me.HelpProvider1.SetShowHelp(Me.Label144, CType(resources.GetObject("Label144.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label144, CType(resources.GetObject("Label144.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Name = "Label156"
        Me.HelpProvider1.SetShowHelp(Me.Label156, CType(resources.GetObject("Label156.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label156, CType(resources.GetObject("Label156.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label186, "Label186")
        Me.Label186.BackColor = System.Drawing.Color.Transparent
        Me.Label186.Name = "Label186"
        Me.HelpProvider1.SetShowHelp(Me.Label186, CType(resources.GetObject("Label186.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label186, CType(resources.GetObject("Label186.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Name = "Label54"
        Me.HelpProvider1.SetShowHelp(Me.Label54, CType(resources.GetObject("Label54.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label54, CType(resources.GetObject("Label54.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label163, "Label163")
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label163.Name = "Label163"
        Me.HelpProvider1.SetShowHelp(Me.Label163, CType(resources.GetObject("Label163.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label163, CType(resources.GetObject("Label163.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label162.Name = "Label162"
        Me.HelpProvider1.SetShowHelp(Me.Label162, CType(resources.GetObject("Label162.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label162, CType(resources.GetObject("Label162.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Name = "Label155"
        Me.HelpProvider1.SetShowHelp(Me.Label155, CType(resources.GetObject("Label155.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label155, CType(resources.GetObject("Label155.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label161, "Label161")
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label161.Name = "Label161"
        Me.HelpProvider1.SetShowHelp(Me.Label161, CType(resources.GetObject("Label161.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label161, CType(resources.GetObject("Label161.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label160.Name = "Label160"
        Me.HelpProvider1.SetShowHelp(Me.Label160, CType(resources.GetObject("Label160.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label160, CType(resources.GetObject("Label160.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label196, "Label196")
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Name = "Label196"
        Me.HelpProvider1.SetShowHelp(Me.Label196, CType(resources.GetObject("Label196.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label196, CType(resources.GetObject("Label196.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label159, "Label159")
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label159.Name = "Label159"
        Me.HelpProvider1.SetShowHelp(Me.Label159, CType(resources.GetObject("Label159.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label159, CType(resources.GetObject("Label159.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Name = "Label138"
        Me.HelpProvider1.SetShowHelp(Me.Label138, CType(resources.GetObject("Label138.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label138, CType(resources.GetObject("Label138.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Name = "Label137"
        Me.HelpProvider1.SetShowHelp(Me.Label137, CType(resources.GetObject("Label137.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label137, CType(resources.GetObject("Label137.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Name = "Label136"
        Me.HelpProvider1.SetShowHelp(Me.Label136, CType(resources.GetObject("Label136.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label136, CType(resources.GetObject("Label136.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Name = "Label154"
        Me.HelpProvider1.SetShowHelp(Me.Label154, CType(resources.GetObject("Label154.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label154, CType(resources.GetObject("Label154.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Name = "Label135"
        Me.HelpProvider1.SetShowHelp(Me.Label135, CType(resources.GetObject("Label135.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label135, CType(resources.GetObject("Label135.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Name = "Label134"
        Me.HelpProvider1.SetShowHelp(Me.Label134, CType(resources.GetObject("Label134.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label134, CType(resources.GetObject("Label134.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        Me.HelpProvider1.SetShowHelp(Me.TextBox8, CType(resources.GetObject("TextBox8.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox8, CType(resources.GetObject("TextBox8.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Name = "Label139"
        Me.HelpProvider1.SetShowHelp(Me.Label139, CType(resources.GetObject("Label139.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label139, CType(resources.GetObject("Label139.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Name = "Label129"
        Me.HelpProvider1.SetShowHelp(Me.Label129, CType(resources.GetObject("Label129.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label129, CType(resources.GetObject("Label129.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        Me.HelpProvider1.SetShowHelp(Me.TextBox4, CType(resources.GetObject("TextBox4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox4, CType(resources.GetObject("TextBox4.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Name = "Label80"
        Me.HelpProvider1.SetShowHelp(Me.Label80, CType(resources.GetObject("Label80.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label80, CType(resources.GetObject("Label80.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Name = "Label5"
        Me.HelpProvider1.SetShowHelp(Me.Label5, CType(resources.GetObject("Label5.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label5, CType(resources.GetObject("Label5.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        Me.HelpProvider1.SetShowHelp(Me.TextBox3, CType(resources.GetObject("TextBox3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox3, CType(resources.GetObject("TextBox3.ShowHelp1"), Boolean))
        Me.GroupBox18.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox18.Controls.Add(Me.Button50)
        Me.GroupBox18.Controls.Add(Me.ComboBox3)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox18, CType(resources.GetObject("GroupBox18.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox18, CType(resources.GetObject("GroupBox18.ShowHelp1"), Boolean))
        Me.GroupBox18.TabStop = False
        resources.ApplyResources(Me.Button50, "Button50")
        Me.Button50.Name = "Button50"
        Me.HelpProvider2.SetShowHelp(Me.Button50, CType(resources.GetObject("Button50.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button50, CType(resources.GetObject("Button50.ShowHelp1"), Boolean))
        Me.Button50.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1"), resources.GetString("ComboBox3.Items2"), resources.GetString("ComboBox3.Items3")})
        Me.ComboBox3.Name = "ComboBox3"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox3, CType(resources.GetObject("ComboBox3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox3, CType(resources.GetObject("ComboBox3.ShowHelp1"), Boolean))
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.but0s
        resources.ApplyResources(Me.PictureBox20, "PictureBox20")
        Me.PictureBox20.Name = "PictureBox20"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox20, CType(resources.GetObject("PictureBox20.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox20, CType(resources.GetObject("PictureBox20.ShowHelp1"), Boolean))
        Me.PictureBox20.TabStop = False
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.HelpProvider1.SetShowHelp(Me.TextBox2, CType(resources.GetObject("TextBox2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox2, CType(resources.GetObject("TextBox2.ShowHelp1"), Boolean))
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.but0s
        resources.ApplyResources(Me.PictureBox19, "PictureBox19")
        Me.PictureBox19.Name = "PictureBox19"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox19, CType(resources.GetObject("PictureBox19.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox19, CType(resources.GetObject("PictureBox19.ShowHelp1"), Boolean))
        Me.PictureBox19.TabStop = False
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.but0s
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox7, CType(resources.GetObject("PictureBox7.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox7, CType(resources.GetObject("PictureBox7.ShowHelp1"), Boolean))
        Me.PictureBox7.TabStop = False
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.TextBox1, CType(resources.GetObject("TextBox1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox1, CType(resources.GetObject("TextBox1.ShowHelp1"), Boolean))
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.but0s
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox2, CType(resources.GetObject("PictureBox2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox2, CType(resources.GetObject("PictureBox2.ShowHelp1"), Boolean))
        Me.PictureBox2.TabStop = False
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.but0s
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.ErrorImage = My.Resources.Resources.but0s
        Me.PictureBox1.Name = "PictureBox1"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox1, CType(resources.GetObject("PictureBox1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox1, CType(resources.GetObject("PictureBox1.ShowHelp1"), Boolean))
        Me.PictureBox1.TabStop = False
        resources.ApplyResources(Me.Button33, "Button33")
        Me.Button33.Name = "Button33"
        Me.HelpProvider2.SetShowHelp(Me.Button33, CType(resources.GetObject("Button33.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button33, CType(resources.GetObject("Button33.ShowHelp1"), Boolean))
        Me.Button33.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.HelpProvider2.SetShowHelp(Me.Button4, CType(resources.GetObject("Button4.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button4, CType(resources.GetObject("Button4.ShowHelp1"), Boolean))
        Me.Button4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button17, "Button17")
        Me.Button17.Name = "Button17"
        Me.HelpProvider2.SetShowHelp(Me.Button17, CType(resources.GetObject("Button17.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button17, CType(resources.GetObject("Button17.ShowHelp1"), Boolean))
        Me.Button17.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button31, "Button31")
        Me.Button31.Name = "Button31"
        Me.HelpProvider2.SetShowHelp(Me.Button31, CType(resources.GetObject("Button31.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button31, CType(resources.GetObject("Button31.ShowHelp1"), Boolean))
        Me.Button31.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button27, "Button27")
        Me.Button27.Name = "Button27"
        Me.HelpProvider2.SetShowHelp(Me.Button27, CType(resources.GetObject("Button27.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button27, CType(resources.GetObject("Button27.ShowHelp1"), Boolean))
        Me.Button27.UseVisualStyleBackColor = True
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.BackgroundImage = My.Resources.Resources.tlo_dosers66
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Controls.Add(Me.VGroupBox6)
        Me.TabPage2.Controls.Add(Me.CheckBox43)
        Me.TabPage2.Name = "TabPage2"
        Me.HelpProvider2.SetShowHelp(Me.TabPage2, CType(resources.GetObject("TabPage2.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TabPage2, CType(resources.GetObject("TabPage2.ShowHelp1"), Boolean))
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.BackgroundImage = My.Resources.Resources.tlo_dosers66
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Controls.Add(Me.Label221)
        Me.TabPage6.Controls.Add(Me.Label220)
        Me.TabPage6.Controls.Add(Me.Label218)
        Me.TabPage6.Controls.Add(Me.Label219)
        Me.TabPage6.Controls.Add(Me.Label215)
        Me.TabPage6.Controls.Add(Me.Label214)
        Me.TabPage6.Controls.Add(Me.NumericUpDown51)
        Me.TabPage6.Controls.Add(Me.Label204)
        Me.TabPage6.Controls.Add(Me.NumericUpDown50)
        Me.TabPage6.Controls.Add(Me.CheckBox102)
        Me.TabPage6.Controls.Add(Me.TrackBar5)
        Me.TabPage6.Controls.Add(Me.Label334)
        Me.TabPage6.Controls.Add(Me.Label336)
        Me.TabPage6.Controls.Add(Me.Label335)
        Me.TabPage6.Controls.Add(Me.Button130)
        Me.TabPage6.Controls.Add(Me.TextBox24)
        Me.TabPage6.Controls.Add(Me.Label333)
        Me.TabPage6.Controls.Add(Me.TextBox23)
        Me.TabPage6.Controls.Add(Me.Label327)
        Me.TabPage6.Controls.Add(Me.Label248)
        Me.TabPage6.Controls.Add(Me.Label240)
        Me.TabPage6.Controls.Add(Me.CheckBox51)
        Me.TabPage6.Controls.Add(Me.Label133)
        Me.TabPage6.Controls.Add(Me.Label332)
        Me.TabPage6.Controls.Add(Me.Label184)
        Me.TabPage6.Controls.Add(Me.Button128)
        Me.TabPage6.Controls.Add(Me.Label231)
        Me.TabPage6.Controls.Add(Me.CheckBox67)
        Me.TabPage6.Controls.Add(Me.Label143)
        Me.TabPage6.Controls.Add(Me.Label185)
        Me.TabPage6.Controls.Add(Me.Button126)
        Me.TabPage6.Controls.Add(Me.Label227)
        Me.TabPage6.Controls.Add(Me.Label233)
        Me.TabPage6.Controls.Add(Me.Label230)
        Me.TabPage6.Controls.Add(Me.Label239)
        Me.TabPage6.Controls.Add(Me.NumericUpDown31)
        Me.TabPage6.Controls.Add(Me.Button124)
        Me.TabPage6.Controls.Add(Me.NumericUpDown32)
        Me.TabPage6.Controls.Add(Me.Label232)
        Me.TabPage6.Controls.Add(Me.Button66)
        Me.TabPage6.Controls.Add(Me.Label238)
        Me.TabPage6.Controls.Add(Me.Button67)
        Me.TabPage6.Controls.Add(Me.Label229)
        Me.TabPage6.Controls.Add(Me.Label225)
        Me.TabPage6.Controls.Add(Me.Label237)
        Me.TabPage6.Controls.Add(Me.Label234)
        Me.TabPage6.Controls.Add(Me.Label228)
        Me.TabPage6.Controls.Add(Me.Label226)
        Me.TabPage6.Controls.Add(Me.Label236)
        Me.TabPage6.Controls.Add(Me.Label235)
        Me.TabPage6.Name = "TabPage6"
        Me.HelpProvider2.SetShowHelp(Me.TabPage6, CType(resources.GetObject("TabPage6.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TabPage6, CType(resources.GetObject("TabPage6.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label221, "Label221")
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.Name = "Label221"
        Me.HelpProvider1.SetShowHelp(Me.Label221, CType(resources.GetObject("Label221.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label221, CType(resources.GetObject("Label221.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label220, "Label220")
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.Name = "Label220"
        Me.HelpProvider1.SetShowHelp(Me.Label220, CType(resources.GetObject("Label220.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label220, CType(resources.GetObject("Label220.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label218, "Label218")
        Me.Label218.BackColor = System.Drawing.Color.Transparent
        Me.Label218.Name = "Label218"
        Me.HelpProvider1.SetShowHelp(Me.Label218, CType(resources.GetObject("Label218.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label218, CType(resources.GetObject("Label218.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label219, "Label219")
        Me.Label219.BackColor = System.Drawing.Color.Transparent
        Me.Label219.Name = "Label219"
        Me.HelpProvider1.SetShowHelp(Me.Label219, CType(resources.GetObject("Label219.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label219, CType(resources.GetObject("Label219.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label215, "Label215")
        Me.Label215.BackColor = System.Drawing.Color.Transparent
        Me.Label215.Name = "Label215"
        Me.HelpProvider1.SetShowHelp(Me.Label215, CType(resources.GetObject("Label215.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label215, CType(resources.GetObject("Label215.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label214, "Label214")
        Me.Label214.BackColor = System.Drawing.Color.Transparent
        Me.Label214.Name = "Label214"
        Me.HelpProvider1.SetShowHelp(Me.Label214, CType(resources.GetObject("Label214.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label214, CType(resources.GetObject("Label214.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown51, "NumericUpDown51")
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown51, CType(resources.GetObject("NumericUpDown51.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown51, CType(resources.GetObject("NumericUpDown51.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label204, "Label204")
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Name = "Label204"
        Me.HelpProvider1.SetShowHelp(Me.Label204, CType(resources.GetObject("Label204.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label204, CType(resources.GetObject("Label204.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown50, "NumericUpDown50")
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown50, CType(resources.GetObject("NumericUpDown50.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown50, CType(resources.GetObject("NumericUpDown50.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox102, "CheckBox102")
        Me.CheckBox102.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox102.Name = "CheckBox102"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox102, CType(resources.GetObject("CheckBox102.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox102, CType(resources.GetObject("CheckBox102.ShowHelp1"), Boolean))
        Me.CheckBox102.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.TrackBar5, "TrackBar5")
        Me.TrackBar5.Maximum = 255
        Me.TrackBar5.Name = "TrackBar5"
        Me.HelpProvider2.SetShowHelp(Me.TrackBar5, CType(resources.GetObject("TrackBar5.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TrackBar5, CType(resources.GetObject("TrackBar5.ShowHelp1"), Boolean))
        Me.TrackBar5.SmallChange = 10
        Me.TrackBar5.TickFrequency = 10
        resources.ApplyResources(Me.Label334, "Label334")
        Me.Label334.Name = "Label334"
        Me.HelpProvider1.SetShowHelp(Me.Label334, CType(resources.GetObject("Label334.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label334, CType(resources.GetObject("Label334.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label336, "Label336")
        Me.Label336.Name = "Label336"
        Me.HelpProvider1.SetShowHelp(Me.Label336, CType(resources.GetObject("Label336.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label336, CType(resources.GetObject("Label336.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label335, "Label335")
        Me.Label335.Name = "Label335"
        Me.HelpProvider1.SetShowHelp(Me.Label335, CType(resources.GetObject("Label335.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label335, CType(resources.GetObject("Label335.ShowHelp1"), Boolean))
        Me.Button130.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Button130, "Button130")
        Me.Button130.Name = "Button130"
        Me.HelpProvider2.SetShowHelp(Me.Button130, CType(resources.GetObject("Button130.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button130, CType(resources.GetObject("Button130.ShowHelp1"), Boolean))
        Me.Button130.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.TextBox24.Name = "TextBox24"
        Me.HelpProvider1.SetShowHelp(Me.TextBox24, CType(resources.GetObject("TextBox24.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox24, CType(resources.GetObject("TextBox24.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label333, "Label333")
        Me.Label333.BackColor = System.Drawing.Color.Transparent
        Me.Label333.Name = "Label333"
        Me.HelpProvider1.SetShowHelp(Me.Label333, CType(resources.GetObject("Label333.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label333, CType(resources.GetObject("Label333.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.TextBox23.Name = "TextBox23"
        Me.HelpProvider1.SetShowHelp(Me.TextBox23, CType(resources.GetObject("TextBox23.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox23, CType(resources.GetObject("TextBox23.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label327, "Label327")
        Me.Label327.BackColor = System.Drawing.Color.Transparent
        Me.Label327.Name = "Label327"
        Me.HelpProvider1.SetShowHelp(Me.Label327, CType(resources.GetObject("Label327.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label327, CType(resources.GetObject("Label327.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label248, "Label248")
        Me.Label248.BackColor = System.Drawing.Color.Transparent
        Me.Label248.Name = "Label248"
        Me.HelpProvider1.SetShowHelp(Me.Label248, CType(resources.GetObject("Label248.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label248, CType(resources.GetObject("Label248.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label240, "Label240")
        Me.Label240.Name = "Label240"
        Me.HelpProvider1.SetShowHelp(Me.Label240, CType(resources.GetObject("Label240.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label240, CType(resources.GetObject("Label240.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox51, "CheckBox51")
        Me.CheckBox51.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox51.Name = "CheckBox51"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox51, CType(resources.GetObject("CheckBox51.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox51, CType(resources.GetObject("CheckBox51.ShowHelp1"), Boolean))
        Me.CheckBox51.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Name = "Label133"
        Me.HelpProvider1.SetShowHelp(Me.Label133, CType(resources.GetObject("Label133.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label133, CType(resources.GetObject("Label133.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label332, "Label332")
        Me.Label332.BackColor = System.Drawing.Color.Transparent
        Me.Label332.Name = "Label332"
        Me.HelpProvider1.SetShowHelp(Me.Label332, CType(resources.GetObject("Label332.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label332, CType(resources.GetObject("Label332.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label184, "Label184")
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label184.Name = "Label184"
        Me.HelpProvider1.SetShowHelp(Me.Label184, CType(resources.GetObject("Label184.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label184, CType(resources.GetObject("Label184.ShowHelp1"), Boolean))
        Me.Button128.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Button128, "Button128")
        Me.Button128.Name = "Button128"
        Me.HelpProvider2.SetShowHelp(Me.Button128, CType(resources.GetObject("Button128.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button128, CType(resources.GetObject("Button128.ShowHelp1"), Boolean))
        Me.Button128.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label231, "Label231")
        Me.Label231.BackColor = System.Drawing.Color.Transparent
        Me.Label231.Name = "Label231"
        Me.HelpProvider1.SetShowHelp(Me.Label231, CType(resources.GetObject("Label231.ShowHelp"), Boolean))
    End Sub
End Class

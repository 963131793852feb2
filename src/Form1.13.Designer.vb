Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.HelpProvider1.SetShowHelp(Me.ComboBox26, CType(resources.GetObject("ComboBox26.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox26, CType(resources.GetObject("ComboBox26.ShowHelp1"), Boolean))
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {resources.GetString("ComboBox25.Items"), resources.GetString("ComboBox25.Items1"), resources.GetString("ComboBox25.Items2")})
        resources.ApplyResources(Me.ComboBox25, "ComboBox25")
        Me.ComboBox25.Name = "ComboBox25"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox25, CType(resources.GetObject("ComboBox25.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox25, CType(resources.GetObject("ComboBox25.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox54, "CheckBox54")
        Me.CheckBox54.Name = "CheckBox54"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox54, CType(resources.GetObject("CheckBox54.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox54, CType(resources.GetObject("CheckBox54.ShowHelp1"), Boolean))
        Me.CheckBox54.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ProgressBar12, "ProgressBar12")
        Me.ProgressBar12.Name = "ProgressBar12"
        Me.HelpProvider2.SetShowHelp(Me.ProgressBar12, CType(resources.GetObject("ProgressBar12.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ProgressBar12, CType(resources.GetObject("ProgressBar12.ShowHelp1"), Boolean))
        Me.ProgressBar12.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        resources.ApplyResources(Me.ProgressBar14, "ProgressBar14")
        Me.ProgressBar14.Name = "ProgressBar14"
        Me.HelpProvider2.SetShowHelp(Me.ProgressBar14, CType(resources.GetObject("ProgressBar14.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ProgressBar14, CType(resources.GetObject("ProgressBar14.ShowHelp1"), Boolean))
        Me.ProgressBar14.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        resources.ApplyResources(Me.ProgressBar16, "ProgressBar16")
        Me.ProgressBar16.Name = "ProgressBar16"
        Me.HelpProvider2.SetShowHelp(Me.ProgressBar16, CType(resources.GetObject("ProgressBar16.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ProgressBar16, CType(resources.GetObject("ProgressBar16.ShowHelp1"), Boolean))
        Me.ProgressBar16.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar17.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.ProgressBar17, "ProgressBar17")
        Me.ProgressBar17.Name = "ProgressBar17"
        Me.HelpProvider2.SetShowHelp(Me.ProgressBar17, CType(resources.GetObject("ProgressBar17.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ProgressBar17, CType(resources.GetObject("ProgressBar17.ShowHelp1"), Boolean))
        Me.ProgressBar17.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar18.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.ProgressBar18, "ProgressBar18")
        Me.ProgressBar18.Name = "ProgressBar18"
        Me.HelpProvider2.SetShowHelp(Me.ProgressBar18, CType(resources.GetObject("ProgressBar18.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ProgressBar18, CType(resources.GetObject("ProgressBar18.ShowHelp1"), Boolean))
        Me.ProgressBar18.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Name = "Label51"
        Me.HelpProvider1.SetShowHelp(Me.Label51, CType(resources.GetObject("Label51.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label51, CType(resources.GetObject("Label51.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Name = "Label52"
        Me.HelpProvider1.SetShowHelp(Me.Label52, CType(resources.GetObject("Label52.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label52, CType(resources.GetObject("Label52.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.Name = "Label53"
        Me.HelpProvider1.SetShowHelp(Me.Label53, CType(resources.GetObject("Label53.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label53, CType(resources.GetObject("Label53.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.Name = "Label81"
        Me.HelpProvider1.SetShowHelp(Me.Label81, CType(resources.GetObject("Label81.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label81, CType(resources.GetObject("Label81.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox55, "CheckBox55")
        Me.CheckBox55.Name = "CheckBox55"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox55, CType(resources.GetObject("CheckBox55.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox55, CType(resources.GetObject("CheckBox55.ShowHelp1"), Boolean))
        Me.CheckBox55.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox56, "CheckBox56")
        Me.CheckBox56.Name = "CheckBox56"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox56, CType(resources.GetObject("CheckBox56.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox56, CType(resources.GetObject("CheckBox56.ShowHelp1"), Boolean))
        Me.CheckBox56.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox57, "CheckBox57")
        Me.CheckBox57.Name = "CheckBox57"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox57, CType(resources.GetObject("CheckBox57.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox57, CType(resources.GetObject("CheckBox57.ShowHelp1"), Boolean))
        Me.CheckBox57.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox58, "CheckBox58")
        Me.CheckBox58.Name = "CheckBox58"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox58, CType(resources.GetObject("CheckBox58.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox58, CType(resources.GetObject("CheckBox58.ShowHelp1"), Boolean))
        Me.CheckBox58.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.DateTimePicker10, "DateTimePicker10")
        Me.DateTimePicker10.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker10.Name = "DateTimePicker10"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker10, CType(resources.GetObject("DateTimePicker10.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker10, CType(resources.GetObject("DateTimePicker10.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker28, "DateTimePicker28")
        Me.DateTimePicker28.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker28.Name = "DateTimePicker28"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker28, CType(resources.GetObject("DateTimePicker28.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker28, CType(resources.GetObject("DateTimePicker28.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker30, "DateTimePicker30")
        Me.DateTimePicker30.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker30.Name = "DateTimePicker30"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker30, CType(resources.GetObject("DateTimePicker30.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker30, CType(resources.GetObject("DateTimePicker30.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker31, "DateTimePicker31")
        Me.DateTimePicker31.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker31.Name = "DateTimePicker31"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker31, CType(resources.GetObject("DateTimePicker31.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker31, CType(resources.GetObject("DateTimePicker31.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker32, "DateTimePicker32")
        Me.DateTimePicker32.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker32.Name = "DateTimePicker32"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker32, CType(resources.GetObject("DateTimePicker32.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker32, CType(resources.GetObject("DateTimePicker32.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.Name = "Label130"
        Me.HelpProvider1.SetShowHelp(Me.Label130, CType(resources.GetObject("Label130.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label130, CType(resources.GetObject("Label130.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.Name = "Label132"
        Me.HelpProvider1.SetShowHelp(Me.Label132, CType(resources.GetObject("Label132.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label132, CType(resources.GetObject("Label132.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.Name = "Label140"
        Me.HelpProvider1.SetShowHelp(Me.Label140, CType(resources.GetObject("Label140.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label140, CType(resources.GetObject("Label140.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.Name = "Label141"
        Me.HelpProvider1.SetShowHelp(Me.Label141, CType(resources.GetObject("Label141.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label141, CType(resources.GetObject("Label141.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.Name = "Label142"
        Me.HelpProvider1.SetShowHelp(Me.Label142, CType(resources.GetObject("Label142.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label142, CType(resources.GetObject("Label142.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button52, "Button52")
        Me.Button52.Name = "Button52"
        Me.HelpProvider2.SetShowHelp(Me.Button52, CType(resources.GetObject("Button52.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button52, CType(resources.GetObject("Button52.ShowHelp1"), Boolean))
        Me.Button52.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button58, "Button58")
        Me.Button58.Name = "Button58"
        Me.HelpProvider2.SetShowHelp(Me.Button58, CType(resources.GetObject("Button58.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button58, CType(resources.GetObject("Button58.ShowHelp1"), Boolean))
        Me.Button58.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button82, "Button82")
        Me.Button82.Name = "Button82"
        Me.HelpProvider2.SetShowHelp(Me.Button82, CType(resources.GetObject("Button82.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button82, CType(resources.GetObject("Button82.ShowHelp1"), Boolean))
        Me.Button82.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label266, "Label266")
        Me.Label266.Name = "Label266"
        Me.HelpProvider1.SetShowHelp(Me.Label266, CType(resources.GetObject("Label266.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label266, CType(resources.GetObject("Label266.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown36, "NumericUpDown36")
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown36.Minimum = New Decimal(New Integer() {59, 0, 0, -2147483648})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown36, CType(resources.GetObject("NumericUpDown36.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown36, CType(resources.GetObject("NumericUpDown36.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label267, "Label267")
        Me.Label267.Name = "Label267"
        Me.HelpProvider1.SetShowHelp(Me.Label267, CType(resources.GetObject("Label267.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label267, CType(resources.GetObject("Label267.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button81, "Button81")
        Me.Button81.Name = "Button81"
        Me.HelpProvider2.SetShowHelp(Me.Button81, CType(resources.GetObject("Button81.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button81, CType(resources.GetObject("Button81.ShowHelp1"), Boolean))
        Me.Button81.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.NumericUpDown37, "NumericUpDown37")
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown37.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown37, CType(resources.GetObject("NumericUpDown37.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown37, CType(resources.GetObject("NumericUpDown37.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button77, "Button77")
        Me.Button77.Name = "Button77"
        Me.HelpProvider2.SetShowHelp(Me.Button77, CType(resources.GetObject("Button77.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button77, CType(resources.GetObject("Button77.ShowHelp1"), Boolean))
        Me.Button77.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TrackBar4, "TrackBar4")
        Me.TrackBar4.Maximum = 255
        Me.TrackBar4.Name = "TrackBar4"
        Me.HelpProvider2.SetShowHelp(Me.TrackBar4, CType(resources.GetObject("TrackBar4.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TrackBar4, CType(resources.GetObject("TrackBar4.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.TrackBar3, "TrackBar3")
        Me.TrackBar3.Maximum = 255
        Me.TrackBar3.Name = "TrackBar3"
        Me.HelpProvider2.SetShowHelp(Me.TrackBar3, CType(resources.GetObject("TrackBar3.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TrackBar3, CType(resources.GetObject("TrackBar3.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Name = "Button9"
        Me.HelpProvider2.SetShowHelp(Me.Button9, CType(resources.GetObject("Button9.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button9, CType(resources.GetObject("Button9.ShowHelp1"), Boolean))
        Me.Button9.UseVisualStyleBackColor = True
        Me.GroupBox20.Controls.Add(Me.Label268)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown38)
        Me.GroupBox20.Controls.Add(Me.Label265)
        Me.GroupBox20.Controls.Add(Me.Button83)
        Me.GroupBox20.Controls.Add(Me.ComboBox38)
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.Name = "GroupBox20"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox20, CType(resources.GetObject("GroupBox20.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox20, CType(resources.GetObject("GroupBox20.ShowHelp1"), Boolean))
        Me.GroupBox20.TabStop = False
        resources.ApplyResources(Me.Label268, "Label268")
        Me.Label268.Name = "Label268"
        Me.HelpProvider1.SetShowHelp(Me.Label268, CType(resources.GetObject("Label268.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label268, CType(resources.GetObject("Label268.ShowHelp1"), Boolean))
        Me.NumericUpDown38.DecimalPlaces = 1
        Me.NumericUpDown38.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.NumericUpDown38, "NumericUpDown38")
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {45, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown38, CType(resources.GetObject("NumericUpDown38.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown38, CType(resources.GetObject("NumericUpDown38.ShowHelp1"), Boolean))
        Me.NumericUpDown38.Value = New Decimal(New Integer() {100, 0, 0, 65536})
        resources.ApplyResources(Me.Label265, "Label265")
        Me.Label265.Name = "Label265"
        Me.HelpProvider1.SetShowHelp(Me.Label265, CType(resources.GetObject("Label265.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label265, CType(resources.GetObject("Label265.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button83, "Button83")
        Me.Button83.Name = "Button83"
        Me.HelpProvider2.SetShowHelp(Me.Button83, CType(resources.GetObject("Button83.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button83, CType(resources.GetObject("Button83.ShowHelp1"), Boolean))
        Me.Button83.UseVisualStyleBackColor = True
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {resources.GetString("ComboBox38.Items"), resources.GetString("ComboBox38.Items1"), resources.GetString("ComboBox38.Items2"), resources.GetString("ComboBox38.Items3"), resources.GetString("ComboBox38.Items4")})
        resources.ApplyResources(Me.ComboBox38, "ComboBox38")
        Me.ComboBox38.Name = "ComboBox38"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox38, CType(resources.GetObject("ComboBox38.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox38, CType(resources.GetObject("ComboBox38.ShowHelp1"), Boolean))
        Me.GroupBox16.Controls.Add(Me.Label260)
        Me.GroupBox16.Controls.Add(Me.Label258)
        Me.GroupBox16.Controls.Add(Me.ComboBox30)
        Me.GroupBox16.Controls.Add(Me.Label256)
        Me.GroupBox16.Controls.Add(Me.Label255)
        Me.GroupBox16.Controls.Add(Me.Label254)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown35)
        Me.GroupBox16.Controls.Add(Me.Label259)
        Me.GroupBox16.Controls.Add(Me.Label257)
        Me.GroupBox16.Controls.Add(Me.Label253)
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Name = "GroupBox16"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox16, CType(resources.GetObject("GroupBox16.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox16, CType(resources.GetObject("GroupBox16.ShowHelp1"), Boolean))
        Me.GroupBox16.TabStop = False
        resources.ApplyResources(Me.Label260, "Label260")
        Me.Label260.Name = "Label260"
        Me.HelpProvider1.SetShowHelp(Me.Label260, CType(resources.GetObject("Label260.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label260, CType(resources.GetObject("Label260.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label258, "Label258")
        Me.Label258.Name = "Label258"
        Me.HelpProvider1.SetShowHelp(Me.Label258, CType(resources.GetObject("Label258.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label258, CType(resources.GetObject("Label258.ShowHelp1"), Boolean))
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {resources.GetString("ComboBox30.Items"), resources.GetString("ComboBox30.Items1"), resources.GetString("ComboBox30.Items2"), resources.GetString("ComboBox30.Items3")})
        resources.ApplyResources(Me.ComboBox30, "ComboBox30")
        Me.ComboBox30.Name = "ComboBox30"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox30, CType(resources.GetObject("ComboBox30.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox30, CType(resources.GetObject("ComboBox30.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label256, "Label256")
        Me.Label256.Name = "Label256"
        Me.HelpProvider1.SetShowHelp(Me.Label256, CType(resources.GetObject("Label256.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label256, CType(resources.GetObject("Label256.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label255, "Label255")
        Me.Label255.Name = "Label255"
        Me.HelpProvider1.SetShowHelp(Me.Label255, CType(resources.GetObject("Label255.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label255, CType(resources.GetObject("Label255.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label254, "Label254")
        Me.Label254.Name = "Label254"
        Me.HelpProvider1.SetShowHelp(Me.Label254, CType(resources.GetObject("Label254.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label254, CType(resources.GetObject("Label254.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown35, "NumericUpDown35")
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown35, CType(resources.GetObject("NumericUpDown35.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown35, CType(resources.GetObject("NumericUpDown35.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label259, "Label259")
        Me.Label259.Name = "Label259"
        Me.HelpProvider1.SetShowHelp(Me.Label259, CType(resources.GetObject("Label259.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label259, CType(resources.GetObject("Label259.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label257, "Label257")
        Me.Label257.Name = "Label257"
        Me.HelpProvider1.SetShowHelp(Me.Label257, CType(resources.GetObject("Label257.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label257, CType(resources.GetObject("Label257.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label253, "Label253")
        Me.Label253.Name = "Label253"
        Me.HelpProvider1.SetShowHelp(Me.Label253, CType(resources.GetObject("Label253.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label253, CType(resources.GetObject("Label253.ShowHelp1"), Boolean))
        Me.GroupBox15.Controls.Add(Me.Button76)
        Me.GroupBox15.Controls.Add(Me.Button77)
        Me.GroupBox15.Controls.Add(Me.Button69)
        Me.GroupBox15.Controls.Add(Me.Label252)
        Me.GroupBox15.Controls.Add(Me.Label251)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown34)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown33)
        Me.GroupBox15.Controls.Add(Me.Label250)
        Me.GroupBox15.Controls.Add(Me.Label249)
        Me.GroupBox15.Controls.Add(Me.GroupBox12)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Name = "GroupBox15"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox15, CType(resources.GetObject("GroupBox15.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox15, CType(resources.GetObject("GroupBox15.ShowHelp1"), Boolean))
        Me.GroupBox15.TabStop = False
        resources.ApplyResources(Me.Button76, "Button76")
        Me.Button76.Name = "Button76"
        Me.HelpProvider2.SetShowHelp(Me.Button76, CType(resources.GetObject("Button76.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button76, CType(resources.GetObject("Button76.ShowHelp1"), Boolean))
        Me.Button76.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button69, "Button69")
        Me.Button69.Name = "Button69"
        Me.HelpProvider2.SetShowHelp(Me.Button69, CType(resources.GetObject("Button69.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button69, CType(resources.GetObject("Button69.ShowHelp1"), Boolean))
        Me.Button69.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label252, "Label252")
        Me.Label252.Name = "Label252"
        Me.HelpProvider1.SetShowHelp(Me.Label252, CType(resources.GetObject("Label252.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label252, CType(resources.GetObject("Label252.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label251, "Label251")
        Me.Label251.Name = "Label251"
        Me.HelpProvider1.SetShowHelp(Me.Label251, CType(resources.GetObject("Label251.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label251, CType(resources.GetObject("Label251.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown34, "NumericUpDown34")
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown34, CType(resources.GetObject("NumericUpDown34.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown34, CType(resources.GetObject("NumericUpDown34.ShowHelp1"), Boolean))
        Me.NumericUpDown34.Value = New Decimal(New Integer() {60, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown33, "NumericUpDown33")
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown33, CType(resources.GetObject("NumericUpDown33.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown33, CType(resources.GetObject("NumericUpDown33.ShowHelp1"), Boolean))
        Me.NumericUpDown33.Value = New Decimal(New Integer() {600, 0, 0, 0})
        resources.ApplyResources(Me.Label250, "Label250")
        Me.Label250.Name = "Label250"
        Me.HelpProvider1.SetShowHelp(Me.Label250, CType(resources.GetObject("Label250.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label250, CType(resources.GetObject("Label250.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label249, "Label249")
        Me.Label249.Name = "Label249"
        Me.HelpProvider1.SetShowHelp(Me.Label249, CType(resources.GetObject("Label249.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label249, CType(resources.GetObject("Label249.ShowHelp1"), Boolean))
        Me.GroupBox4.Controls.Add(Me.CheckBox36)
        Me.GroupBox4.Controls.Add(Me.CheckBox35)
        Me.GroupBox4.Controls.Add(Me.CheckBox34)
        Me.GroupBox4.Controls.Add(Me.CheckBox33)
        Me.GroupBox4.Controls.Add(Me.Label122)
        Me.GroupBox4.Controls.Add(Me.ProgressBar9)
        Me.GroupBox4.Controls.Add(Me.ProgressBar4)
        Me.GroupBox4.Controls.Add(Me.ProgressBar8)
        Me.GroupBox4.Controls.Add(Me.ProgressBar3)
        Me.GroupBox4.Controls.Add(Me.ProgressBar7)
        Me.GroupBox4.Controls.Add(Me.ProgressBar2)
        Me.GroupBox4.Controls.Add(Me.ProgressBar6)
        Me.GroupBox4.Controls.Add(Me.ProgressBar5)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label102)
        Me.GroupBox4.Controls.Add(Me.Label114)
        Me.GroupBox4.Controls.Add(Me.CheckBox27)
        Me.GroupBox4.Controls.Add(Me.CheckBox28)
        Me.GroupBox4.Controls.Add(Me.CheckBox29)
        Me.GroupBox4.Controls.Add(Me.CheckBox30)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker23)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker16)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker22)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker17)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker21)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker18)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker20)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker19)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.Label115)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label116)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label117)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label118)
        Me.GroupBox4.Controls.Add(Me.Button51)
        Me.GroupBox4.Controls.Add(Me.Button10)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox4, CType(resources.GetObject("GroupBox4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox4, CType(resources.GetObject("GroupBox4.ShowHelp1"), Boolean))
        Me.GroupBox4.TabStop = False
        resources.ApplyResources(Me.CheckBox36, "CheckBox36")
        Me.CheckBox36.Name = "CheckBox36"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox36, CType(resources.GetObject("CheckBox36.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox36, CType(resources.GetObject("CheckBox36.ShowHelp1"), Boolean))
        Me.CheckBox36.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox35, "CheckBox35")
        Me.CheckBox35.Name = "CheckBox35"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox35, CType(resources.GetObject("CheckBox35.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox35, CType(resources.GetObject("CheckBox35.ShowHelp1"), Boolean))
        Me.CheckBox35.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox34, "CheckBox34")
        Me.CheckBox34.Name = "CheckBox34"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox34, CType(resources.GetObject("CheckBox34.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox34, CType(resources.GetObject("CheckBox34.ShowHelp1"), Boolean))
        Me.CheckBox34.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox33, "CheckBox33")
        Me.CheckBox33.Name = "CheckBox33"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox33, CType(resources.GetObject("CheckBox33.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox33, CType(resources.GetObject("CheckBox33.ShowHelp1"), Boolean))
        Me.CheckBox33.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.Name = "Label122"
        Me.HelpProvider1.SetShowHelp(Me.Label122, CType(resources.GetObject("Label122.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label122, CType(resources.GetObject("Label122.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.ProgressBar9, "ProgressBar9")
        Me.ProgressBar9.Name = "ProgressBar9"
        Me.HelpProvider2.SetShowHelp(Me.ProgressBar9, CType(resources.GetObject("ProgressBar9.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ProgressBar9, CType(resources.GetObject("ProgressBar9.ShowHelp1"), Boolean))
        Me.ProgressBar9.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        resources.ApplyResources(Me.ProgressBar4, "ProgressBar4")
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.HelpProvider2.SetShowHelp(Me.ProgressBar4, CType(resources.GetObject("ProgressBar4.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ProgressBar4, CType(resources.GetObject("ProgressBar4.ShowHelp1"), Boolean))
        Me.ProgressBar4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        resources.ApplyResources(Me.ProgressBar8, "ProgressBar8")
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.HelpProvider2.SetShowHelp(Me.ProgressBar8, CType(resources.GetObject("ProgressBar8.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ProgressBar8, CType(resources.GetObject("ProgressBar8.ShowHelp1"), Boolean))
        Me.ProgressBar8.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        resources.ApplyResources(Me.ProgressBar3, "ProgressBar3")
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.HelpProvider2.SetShowHelp(Me.ProgressBar3, CType(resources.GetObject("ProgressBar3.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ProgressBar3, CType(resources.GetObject("ProgressBar3.ShowHelp1"), Boolean))
        Me.ProgressBar3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        resources.ApplyResources(Me.ProgressBar7, "ProgressBar7")
        Me.ProgressBar7.Name = "ProgressBar7"
        Me.HelpProvider2.SetShowHelp(Me.ProgressBar7, CType(resources.GetObject("ProgressBar7.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ProgressBar7, CType(resources.GetObject("ProgressBar7.ShowHelp1"), Boolean))
        Me.ProgressBar7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        resources.ApplyResources(Me.ProgressBar2, "ProgressBar2")
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.HelpProvider2.SetShowHelp(Me.ProgressBar2, CType(resources.GetObject("ProgressBar2.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ProgressBar2, CType(resources.GetObject("ProgressBar2.ShowHelp1"), Boolean))
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar6.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.ProgressBar6, "ProgressBar6")
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.HelpProvider2.SetShowHelp(Me.ProgressBar6, CType(resources.GetObject("ProgressBar6.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ProgressBar6, CType(resources.GetObject("ProgressBar6.ShowHelp1"), Boolean))
        Me.ProgressBar6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar5.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.ProgressBar5, "ProgressBar5")
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.HelpProvider2.SetShowHelp(Me.ProgressBar5, CType(resources.GetObject("ProgressBar5.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ProgressBar5, CType(resources.GetObject("ProgressBar5.ShowHelp1"), Boolean))
        Me.ProgressBar5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        Me.HelpProvider1.SetShowHelp(Me.Label17, CType(resources.GetObject("Label17.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label17, CType(resources.GetObject("Label17.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        Me.HelpProvider1.SetShowHelp(Me.Label45, CType(resources.GetObject("Label45.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label45, CType(resources.GetObject("Label45.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.Name = "Label102"
        Me.HelpProvider1.SetShowHelp(Me.Label102, CType(resources.GetObject("Label102.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label102, CType(resources.GetObject("Label102.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.Name = "Label114"
        Me.HelpProvider1.SetShowHelp(Me.Label114, CType(resources.GetObject("Label114.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label114, CType(resources.GetObject("Label114.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.CheckBox27, "CheckBox27")
        Me.CheckBox27.Name = "CheckBox27"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox27, CType(resources.GetObject("CheckBox27.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox27, CType(resources.GetObject("CheckBox27.ShowHelp1"), Boolean))
        Me.CheckBox27.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox28, "CheckBox28")
        Me.CheckBox28.Name = "CheckBox28"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox28, CType(resources.GetObject("CheckBox28.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox28, CType(resources.GetObject("CheckBox28.ShowHelp1"), Boolean))
        Me.CheckBox28.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox29, "CheckBox29")
        Me.CheckBox29.Name = "CheckBox29"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox29, CType(resources.GetObject("CheckBox29.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox29, CType(resources.GetObject("CheckBox29.ShowHelp1"), Boolean))
        Me.CheckBox29.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox30, "CheckBox30")
        Me.CheckBox30.Name = "CheckBox30"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox30, CType(resources.GetObject("CheckBox30.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox30, CType(resources.GetObject("CheckBox30.ShowHelp1"), Boolean))
        Me.CheckBox30.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.DateTimePicker23, "DateTimePicker23")
        Me.DateTimePicker23.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker23.Name = "DateTimePicker23"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker23, CType(resources.GetObject("DateTimePicker23.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker23, CType(resources.GetObject("DateTimePicker23.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker16, "DateTimePicker16")
        Me.DateTimePicker16.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker16.Name = "DateTimePicker16"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker16, CType(resources.GetObject("DateTimePicker16.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker16, CType(resources.GetObject("DateTimePicker16.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker22, "DateTimePicker22")
        Me.DateTimePicker22.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker22.Name = "DateTimePicker22"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker22, CType(resources.GetObject("DateTimePicker22.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker22, CType(resources.GetObject("DateTimePicker22.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker17, "DateTimePicker17")
        Me.DateTimePicker17.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker17.Name = "DateTimePicker17"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker17, CType(resources.GetObject("DateTimePicker17.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker17, CType(resources.GetObject("DateTimePicker17.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker21, "DateTimePicker21")
        Me.DateTimePicker21.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker21.Name = "DateTimePicker21"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker21, CType(resources.GetObject("DateTimePicker21.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker21, CType(resources.GetObject("DateTimePicker21.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker18, "DateTimePicker18")
        Me.DateTimePicker18.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker18.Name = "DateTimePicker18"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker18, CType(resources.GetObject("DateTimePicker18.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker18, CType(resources.GetObject("DateTimePicker18.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker20, "DateTimePicker20")
        Me.DateTimePicker20.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker20.Name = "DateTimePicker20"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker20, CType(resources.GetObject("DateTimePicker20.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker20, CType(resources.GetObject("DateTimePicker20.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.DateTimePicker19, "DateTimePicker19")
        Me.DateTimePicker19.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker19.Name = "DateTimePicker19"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker19, CType(resources.GetObject("DateTimePicker19.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker19, CType(resources.GetObject("DateTimePicker19.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Name = "Label58"
        Me.HelpProvider1.SetShowHelp(Me.Label58, CType(resources.GetObject("Label58.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label58, CType(resources.GetObject("Label58.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.Name = "Label115"
        Me.HelpProvider1.SetShowHelp(Me.Label115, CType(resources.GetObject("Label115.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label115, CType(resources.GetObject("Label115.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        Me.HelpProvider1.SetShowHelp(Me.Label31, CType(resources.GetObject("Label31.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label31, CType(resources.GetObject("Label31.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.Name = "Label116"
        Me.HelpProvider1.SetShowHelp(Me.Label116, CType(resources.GetObject("Label116.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label116, CType(resources.GetObject("Label116.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        Me.HelpProvider1.SetShowHelp(Me.Label30, CType(resources.GetObject("Label30.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label30, CType(resources.GetObject("Label30.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.Name = "Label117"
        Me.HelpProvider1.SetShowHelp(Me.Label117, CType(resources.GetObject("Label117.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label117, CType(resources.GetObject("Label117.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        Me.HelpProvider1.SetShowHelp(Me.Label18, CType(resources.GetObject("Label18.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label18, CType(resources.GetObject("Label18.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.Name = "Label118"
        Me.HelpProvider1.SetShowHelp(Me.Label118, CType(resources.GetObject("Label118.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label118, CType(resources.GetObject("Label118.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button51, "Button51")
        Me.Button51.Name = "Button51"
        Me.HelpProvider2.SetShowHelp(Me.Button51, CType(resources.GetObject("Button51.ShowHelp"), Boolean))
    End Sub

End Class

Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim Series26 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series27 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series28 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series29 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series30 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series31 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series32 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series33 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        resources.ApplyResources(Me.Chart2, "Chart2")
        Me.Chart2.Name = "Chart2"
        Series26.BorderWidth = 2
        Series26.ChartArea = "ChartArea1"
        Series26.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series26.Color = System.Drawing.Color.White
        Series26.Name = "white"
        Series26.ShadowOffset = 3
        Series27.BorderWidth = 2
        Series27.ChartArea = "ChartArea1"
        Series27.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series27.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series27.Name = "blue1"
        Series27.ShadowOffset = 3
        Series28.BorderWidth = 2
        Series28.ChartArea = "ChartArea1"
        Series28.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series28.Color = System.Drawing.Color.Blue
        Series28.Name = "blue2"
        Series28.ShadowOffset = 3
        Series29.BorderWidth = 2
        Series29.ChartArea = "ChartArea1"
        Series29.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series29.Color = System.Drawing.Color.Cyan
        Series29.Name = "blue3"
        Series29.ShadowOffset = 3
        Series30.BorderWidth = 2
        Series30.ChartArea = "ChartArea1"
        Series30.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series30.Color = System.Drawing.Color.Purple
        Series30.Name = "uv"
        Series30.ShadowOffset = 3
        Series31.BorderWidth = 2
        Series31.ChartArea = "ChartArea1"
        Series31.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series31.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Series31.Name = "orange"
        Series31.ShadowOffset = 3
        Series32.BorderWidth = 2
        Series32.ChartArea = "ChartArea1"
        Series32.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series32.Color = System.Drawing.Color.Lime
        Series32.Name = "green"
        Series32.ShadowOffset = 3
        Series33.BorderWidth = 2
        Series33.ChartArea = "ChartArea1"
        Series33.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series33.Color = System.Drawing.Color.Red
        Series33.Name = "red"
        Series33.ShadowOffset = 3
        Me.Chart2.Series.Add(Series26)
        Me.Chart2.Series.Add(Series27)
        Me.Chart2.Series.Add(Series28)
        Me.Chart2.Series.Add(Series29)
        Me.Chart2.Series.Add(Series30)
        Me.Chart2.Series.Add(Series31)
        Me.Chart2.Series.Add(Series32)
        Me.Chart2.Series.Add(Series33)
        Me.HelpProvider1.SetShowHelp(Me.Chart2, CType(resources.GetObject("Chart2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Chart2, CType(resources.GetObject("Chart2.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button99, "Button99")
        Me.Button99.Name = "Button99"
        Me.HelpProvider2.SetShowHelp(Me.Button99, CType(resources.GetObject("Button99.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button99, CType(resources.GetObject("Button99.ShowHelp1"), Boolean))
        Me.Button99.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Name = "CheckBox3"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox3, CType(resources.GetObject("CheckBox3.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox3, CType(resources.GetObject("CheckBox3.ShowHelp1"), Boolean))
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.GroupBox21.Controls.Add(Me.CheckBox17)
        Me.GroupBox21.Controls.Add(Me.CheckBox16)
        Me.GroupBox21.Controls.Add(Me.CheckBox15)
        Me.GroupBox21.Controls.Add(Me.CheckBox14)
        Me.GroupBox21.Controls.Add(Me.CheckBox13)
        Me.GroupBox21.Controls.Add(Me.CheckBox12)
        Me.GroupBox21.Controls.Add(Me.CheckBox11)
        Me.GroupBox21.Controls.Add(Me.CheckBox10)
        Me.GroupBox21.Controls.Add(Me.VTrackBar19)
        Me.GroupBox21.Controls.Add(Me.VTrackBar18)
        Me.GroupBox21.Controls.Add(Me.VTrackBar17)
        Me.GroupBox21.Controls.Add(Me.VTrackBar16)
        Me.GroupBox21.Controls.Add(Me.VTrackBar14)
        Me.GroupBox21.Controls.Add(Me.VTrackBar13)
        Me.GroupBox21.Controls.Add(Me.VTrackBar12)
        Me.GroupBox21.Controls.Add(Me.VTrackBar11)
        Me.GroupBox21.Controls.Add(Me.Label75)
        Me.GroupBox21.Controls.Add(Me.Label74)
        Me.GroupBox21.Controls.Add(Me.Label73)
        Me.GroupBox21.Controls.Add(Me.Label72)
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Name = "GroupBox21"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox21, CType(resources.GetObject("GroupBox21.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox21, CType(resources.GetObject("GroupBox21.ShowHelp1"), Boolean))
        Me.GroupBox21.TabStop = False
        resources.ApplyResources(Me.CheckBox17, "CheckBox17")
        Me.CheckBox17.Checked = True
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.Name = "CheckBox17"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox17, CType(resources.GetObject("CheckBox17.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox17, CType(resources.GetObject("CheckBox17.ShowHelp1"), Boolean))
        Me.CheckBox17.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.Name = "CheckBox16"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox16, CType(resources.GetObject("CheckBox16.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox16, CType(resources.GetObject("CheckBox16.ShowHelp1"), Boolean))
        Me.CheckBox16.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox15, "CheckBox15")
        Me.CheckBox15.Checked = True
        Me.CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox15.Name = "CheckBox15"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox15, CType(resources.GetObject("CheckBox15.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox15, CType(resources.GetObject("CheckBox15.ShowHelp1"), Boolean))
        Me.CheckBox15.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Name = "CheckBox14"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox14, CType(resources.GetObject("CheckBox14.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox14, CType(resources.GetObject("CheckBox14.ShowHelp1"), Boolean))
        Me.CheckBox14.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.Name = "CheckBox13"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox13, CType(resources.GetObject("CheckBox13.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox13, CType(resources.GetObject("CheckBox13.ShowHelp1"), Boolean))
        Me.CheckBox13.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.Name = "CheckBox12"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox12, CType(resources.GetObject("CheckBox12.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox12, CType(resources.GetObject("CheckBox12.ShowHelp1"), Boolean))
        Me.CheckBox12.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Name = "CheckBox11"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox11, CType(resources.GetObject("CheckBox11.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox11, CType(resources.GetObject("CheckBox11.ShowHelp1"), Boolean))
        Me.CheckBox11.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Name = "CheckBox10"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox10, CType(resources.GetObject("CheckBox10.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox10, CType(resources.GetObject("CheckBox10.ShowHelp1"), Boolean))
        Me.CheckBox10.UseVisualStyleBackColor = True
        Me.VTrackBar19.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.VTrackBar19, "VTrackBar19")
        Me.VTrackBar19.Maximum = 250
        Me.VTrackBar19.Name = "VTrackBar19"
        Me.VTrackBar19.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VTrackBar19.RoundedCornersMask = CType(15, Byte)
        Me.VTrackBar19.RoundedCornersMaskThumb = CType(15, Byte)
        Me.HelpProvider1.SetShowHelp(Me.VTrackBar19, CType(resources.GetObject("VTrackBar19.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VTrackBar19, CType(resources.GetObject("VTrackBar19.ShowHelp1"), Boolean))
        Me.VTrackBar19.ThumbSize = New System.Drawing.Size(5, 10)
        Me.VTrackBar19.Value = 0
        Me.VTrackBar19.VIBlendTheme = CType(4, VIBlend.Utilities.VIBLEND_THEME)
        Me.VTrackBar18.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.VTrackBar18, "VTrackBar18")
        Me.VTrackBar18.Maximum = 250
        Me.VTrackBar18.Name = "VTrackBar18"
        Me.VTrackBar18.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VTrackBar18.RoundedCornersMask = CType(15, Byte)
        Me.VTrackBar18.RoundedCornersMaskThumb = CType(15, Byte)
        Me.HelpProvider1.SetShowHelp(Me.VTrackBar18, CType(resources.GetObject("VTrackBar18.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VTrackBar18, CType(resources.GetObject("VTrackBar18.ShowHelp1"), Boolean))
        Me.VTrackBar18.ThumbSize = New System.Drawing.Size(5, 10)
        Me.VTrackBar18.Value = 0
        Me.VTrackBar18.VIBlendTheme = CType(4, VIBlend.Utilities.VIBLEND_THEME)
        Me.VTrackBar17.BackColor = System.Drawing.Color.BlueViolet
        resources.ApplyResources(Me.VTrackBar17, "VTrackBar17")
        Me.VTrackBar17.Maximum = 250
        Me.VTrackBar17.Name = "VTrackBar17"
        Me.VTrackBar17.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VTrackBar17.RoundedCornersMask = CType(15, Byte)
        Me.VTrackBar17.RoundedCornersMaskThumb = CType(15, Byte)
        Me.HelpProvider1.SetShowHelp(Me.VTrackBar17, CType(resources.GetObject("VTrackBar17.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VTrackBar17, CType(resources.GetObject("VTrackBar17.ShowHelp1"), Boolean))
        Me.VTrackBar17.ThumbSize = New System.Drawing.Size(5, 10)
        Me.VTrackBar17.Value = 0
        Me.VTrackBar17.VIBlendTheme = CType(4, VIBlend.Utilities.VIBLEND_THEME)
        Me.VTrackBar16.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.VTrackBar16, "VTrackBar16")
        Me.VTrackBar16.Maximum = 250
        Me.VTrackBar16.Name = "VTrackBar16"
        Me.VTrackBar16.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VTrackBar16.RoundedCornersMask = CType(15, Byte)
        Me.VTrackBar16.RoundedCornersMaskThumb = CType(15, Byte)
        Me.HelpProvider1.SetShowHelp(Me.VTrackBar16, CType(resources.GetObject("VTrackBar16.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VTrackBar16, CType(resources.GetObject("VTrackBar16.ShowHelp1"), Boolean))
        Me.VTrackBar16.ThumbSize = New System.Drawing.Size(5, 10)
        Me.VTrackBar16.Value = 0
        Me.VTrackBar16.VIBlendTheme = CType(4, VIBlend.Utilities.VIBLEND_THEME)
        Me.VTrackBar14.BackColor = System.Drawing.Color.Blue
        Me.VTrackBar14.Controls.Add(Me.VTrackBar15)
        resources.ApplyResources(Me.VTrackBar14, "VTrackBar14")
        Me.VTrackBar14.Maximum = 250
        Me.VTrackBar14.Name = "VTrackBar14"
        Me.VTrackBar14.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VTrackBar14.RoundedCornersMask = CType(15, Byte)
        Me.VTrackBar14.RoundedCornersMaskThumb = CType(15, Byte)
        Me.HelpProvider1.SetShowHelp(Me.VTrackBar14, CType(resources.GetObject("VTrackBar14.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VTrackBar14, CType(resources.GetObject("VTrackBar14.ShowHelp1"), Boolean))
        Me.VTrackBar14.ThumbSize = New System.Drawing.Size(5, 10)
        Me.VTrackBar14.Value = 0
        Me.VTrackBar14.VIBlendTheme = CType(4, VIBlend.Utilities.VIBLEND_THEME)
        Me.VTrackBar15.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.VTrackBar15, "VTrackBar15")
        Me.VTrackBar15.Name = "VTrackBar15"
        Me.VTrackBar15.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VTrackBar15.RoundedCornersMask = CType(15, Byte)
        Me.VTrackBar15.RoundedCornersMaskThumb = CType(15, Byte)
        Me.HelpProvider1.SetShowHelp(Me.VTrackBar15, CType(resources.GetObject("VTrackBar15.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VTrackBar15, CType(resources.GetObject("VTrackBar15.ShowHelp1"), Boolean))
        Me.VTrackBar15.Value = 0
        Me.VTrackBar15.VIBlendTheme = CType(4, VIBlend.Utilities.VIBLEND_THEME)
        Me.VTrackBar13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        resources.ApplyResources(Me.VTrackBar13, "VTrackBar13")
        Me.VTrackBar13.Maximum = 250
        Me.VTrackBar13.Name = "VTrackBar13"
        Me.VTrackBar13.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VTrackBar13.RoundedCornersMask = CType(15, Byte)
        Me.VTrackBar13.RoundedCornersMaskThumb = CType(15, Byte)
        Me.HelpProvider1.SetShowHelp(Me.VTrackBar13, CType(resources.GetObject("VTrackBar13.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VTrackBar13, CType(resources.GetObject("VTrackBar13.ShowHelp1"), Boolean))
        Me.VTrackBar13.ThumbSize = New System.Drawing.Size(5, 10)
        Me.VTrackBar13.Value = 0
        Me.VTrackBar13.VIBlendTheme = CType(4, VIBlend.Utilities.VIBLEND_THEME)
        Me.VTrackBar12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.VTrackBar12, "VTrackBar12")
        Me.VTrackBar12.Maximum = 250
        Me.VTrackBar12.Name = "VTrackBar12"
        Me.VTrackBar12.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VTrackBar12.RoundedCornersMask = CType(15, Byte)
        Me.VTrackBar12.RoundedCornersMaskThumb = CType(15, Byte)
        Me.HelpProvider1.SetShowHelp(Me.VTrackBar12, CType(resources.GetObject("VTrackBar12.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VTrackBar12, CType(resources.GetObject("VTrackBar12.ShowHelp1"), Boolean))
        Me.VTrackBar12.ThumbSize = New System.Drawing.Size(5, 10)
        Me.VTrackBar12.Value = 0
        Me.VTrackBar12.VIBlendTheme = CType(4, VIBlend.Utilities.VIBLEND_THEME)
        Me.VTrackBar11.BackColor = System.Drawing.Color.Cyan
        resources.ApplyResources(Me.VTrackBar11, "VTrackBar11")
        Me.VTrackBar11.Maximum = 250
        Me.VTrackBar11.Name = "VTrackBar11"
        Me.VTrackBar11.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VTrackBar11.RoundedCornersMask = CType(15, Byte)
        Me.VTrackBar11.RoundedCornersMaskThumb = CType(15, Byte)
        Me.HelpProvider1.SetShowHelp(Me.VTrackBar11, CType(resources.GetObject("VTrackBar11.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VTrackBar11, CType(resources.GetObject("VTrackBar11.ShowHelp1"), Boolean))
        Me.VTrackBar11.ThumbSize = New System.Drawing.Size(5, 10)
        Me.VTrackBar11.Value = 0
        Me.VTrackBar11.VIBlendTheme = CType(4, VIBlend.Utilities.VIBLEND_THEME)
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Name = "Label75"
        Me.HelpProvider1.SetShowHelp(Me.Label75, CType(resources.GetObject("Label75.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label75, CType(resources.GetObject("Label75.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Name = "Label74"
        Me.HelpProvider1.SetShowHelp(Me.Label74, CType(resources.GetObject("Label74.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label74, CType(resources.GetObject("Label74.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Name = "Label73"
        Me.HelpProvider1.SetShowHelp(Me.Label73, CType(resources.GetObject("Label73.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label73, CType(resources.GetObject("Label73.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Name = "Label72"
        Me.HelpProvider1.SetShowHelp(Me.Label72, CType(resources.GetObject("Label72.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label72, CType(resources.GetObject("Label72.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown9, "NumericUpDown9")
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown9, CType(resources.GetObject("NumericUpDown9.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown9, CType(resources.GetObject("NumericUpDown9.ShowHelp1"), Boolean))
        Me.NumericUpDown9.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown13, "NumericUpDown13")
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown13, CType(resources.GetObject("NumericUpDown13.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown13, CType(resources.GetObject("NumericUpDown13.ShowHelp1"), Boolean))
        Me.NumericUpDown13.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown12, "NumericUpDown12")
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown12, CType(resources.GetObject("NumericUpDown12.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown12, CType(resources.GetObject("NumericUpDown12.ShowHelp1"), Boolean))
        Me.NumericUpDown12.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown11, "NumericUpDown11")
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown11, CType(resources.GetObject("NumericUpDown11.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown11, CType(resources.GetObject("NumericUpDown11.ShowHelp1"), Boolean))
        Me.NumericUpDown11.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown10, "NumericUpDown10")
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown10, CType(resources.GetObject("NumericUpDown10.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown10, CType(resources.GetObject("NumericUpDown10.ShowHelp1"), Boolean))
        Me.NumericUpDown10.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown8, "NumericUpDown8")
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown8, CType(resources.GetObject("NumericUpDown8.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown8, CType(resources.GetObject("NumericUpDown8.ShowHelp1"), Boolean))
        Me.NumericUpDown8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.Name = "Label67"
        Me.HelpProvider1.SetShowHelp(Me.Label67, CType(resources.GetObject("Label67.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label67, CType(resources.GetObject("Label67.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Name = "Label66"
        Me.HelpProvider1.SetShowHelp(Me.Label66, CType(resources.GetObject("Label66.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label66, CType(resources.GetObject("Label66.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.Name = "Label65"
        Me.HelpProvider1.SetShowHelp(Me.Label65, CType(resources.GetObject("Label65.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label65, CType(resources.GetObject("Label65.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Name = "Label64"
        Me.HelpProvider1.SetShowHelp(Me.Label64, CType(resources.GetObject("Label64.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label64, CType(resources.GetObject("Label64.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Name = "Label63"
        Me.HelpProvider1.SetShowHelp(Me.Label63, CType(resources.GetObject("Label63.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label63, CType(resources.GetObject("Label63.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.Name = "Label62"
        Me.HelpProvider1.SetShowHelp(Me.Label62, CType(resources.GetObject("Label62.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label62, CType(resources.GetObject("Label62.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.Name = "Label61"
        Me.HelpProvider1.SetShowHelp(Me.Label61, CType(resources.GetObject("Label61.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label61, CType(resources.GetObject("Label61.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.Name = "Label60"
        Me.HelpProvider1.SetShowHelp(Me.Label60, CType(resources.GetObject("Label60.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label60, CType(resources.GetObject("Label60.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.Name = "Label59"
        Me.HelpProvider1.SetShowHelp(Me.Label59, CType(resources.GetObject("Label59.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label59, CType(resources.GetObject("Label59.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        Me.HelpProvider1.SetShowHelp(Me.Label56, CType(resources.GetObject("Label56.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label56, CType(resources.GetObject("Label56.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        Me.HelpProvider1.SetShowHelp(Me.Label36, CType(resources.GetObject("Label36.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label36, CType(resources.GetObject("Label36.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        Me.HelpProvider1.SetShowHelp(Me.Label29, CType(resources.GetObject("Label29.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label29, CType(resources.GetObject("Label29.ShowHelp1"), Boolean))
        Me.GroupBox25.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox25.Controls.Add(Me.CheckBox5)
        Me.GroupBox25.Controls.Add(Me.Button34)
        Me.GroupBox25.Controls.Add(Me.Button24)
        resources.ApplyResources(Me.GroupBox25, "GroupBox25")
        Me.GroupBox25.Name = "GroupBox25"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox25, CType(resources.GetObject("GroupBox25.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox25, CType(resources.GetObject("GroupBox25.ShowHelp1"), Boolean))
        Me.GroupBox25.TabStop = False
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.Name = "CheckBox5"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox5, CType(resources.GetObject("CheckBox5.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox5, CType(resources.GetObject("CheckBox5.ShowHelp1"), Boolean))
        Me.CheckBox5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button34, "Button34")
        Me.Button34.Name = "Button34"
        Me.HelpProvider2.SetShowHelp(Me.Button34, CType(resources.GetObject("Button34.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button34, CType(resources.GetObject("Button34.ShowHelp1"), Boolean))
        Me.Button34.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button24, "Button24")
        Me.Button24.Name = "Button24"
        Me.HelpProvider2.SetShowHelp(Me.Button24, CType(resources.GetObject("Button24.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button24, CType(resources.GetObject("Button24.ShowHelp1"), Boolean))
        Me.Button24.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RichTextBox2, "RichTextBox2")
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.HelpProvider1.SetShowHelp(Me.RichTextBox2, CType(resources.GetObject("RichTextBox2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RichTextBox2, CType(resources.GetObject("RichTextBox2.ShowHelp1"), Boolean))
        Me.GroupBox22.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox22.Controls.Add(Me.Button75)
        Me.GroupBox22.Controls.Add(Me.VCheckBox7)
        Me.GroupBox22.Controls.Add(Me.Button53)
        Me.GroupBox22.Controls.Add(Me.Button54)
        Me.GroupBox22.Controls.Add(Me.Button55)
        Me.GroupBox22.Controls.Add(Me.Button56)
        Me.GroupBox22.Controls.Add(Me.Button57)
        resources.ApplyResources(Me.GroupBox22, "GroupBox22")
        Me.GroupBox22.Name = "GroupBox22"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox22, CType(resources.GetObject("GroupBox22.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox22, CType(resources.GetObject("GroupBox22.ShowHelp1"), Boolean))
        Me.GroupBox22.TabStop = False
        resources.ApplyResources(Me.Button75, "Button75")
        Me.Button75.Name = "Button75"
        Me.HelpProvider2.SetShowHelp(Me.Button75, CType(resources.GetObject("Button75.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button75, CType(resources.GetObject("Button75.ShowHelp1"), Boolean))
        Me.Button75.UseVisualStyleBackColor = True
        Me.VCheckBox7.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.VCheckBox7, "VCheckBox7")
        Me.VCheckBox7.Name = "VCheckBox7"
        Me.HelpProvider1.SetShowHelp(Me.VCheckBox7, CType(resources.GetObject("VCheckBox7.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VCheckBox7, CType(resources.GetObject("VCheckBox7.ShowHelp1"), Boolean))
        Me.VCheckBox7.UseVisualStyleBackColor = False
        Me.VCheckBox7.VIBlendTheme = CType(4, VIBlend.Utilities.VIBLEND_THEME)
        resources.ApplyResources(Me.Button53, "Button53")
        Me.Button53.Name = "Button53"
        Me.HelpProvider2.SetShowHelp(Me.Button53, CType(resources.GetObject("Button53.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button53, CType(resources.GetObject("Button53.ShowHelp1"), Boolean))
        Me.Button53.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button54, "Button54")
        Me.Button54.Name = "Button54"
        Me.HelpProvider2.SetShowHelp(Me.Button54, CType(resources.GetObject("Button54.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button54, CType(resources.GetObject("Button54.ShowHelp1"), Boolean))
        Me.Button54.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button55, "Button55")
        Me.Button55.Name = "Button55"
        Me.HelpProvider2.SetShowHelp(Me.Button55, CType(resources.GetObject("Button55.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button55, CType(resources.GetObject("Button55.ShowHelp1"), Boolean))
        Me.Button55.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button56, "Button56")
        Me.Button56.Name = "Button56"
        Me.HelpProvider2.SetShowHelp(Me.Button56, CType(resources.GetObject("Button56.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button56, CType(resources.GetObject("Button56.ShowHelp1"), Boolean))
        Me.Button56.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button57, "Button57")
        Me.Button57.Name = "Button57"
        Me.HelpProvider2.SetShowHelp(Me.Button57, CType(resources.GetObject("Button57.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button57, CType(resources.GetObject("Button57.ShowHelp1"), Boolean))
        Me.Button57.UseVisualStyleBackColor = True
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.Button14)
        Me.GroupBox12.Controls.Add(Me.Label47)
        Me.GroupBox12.Controls.Add(Me.ComboBox2)
        Me.GroupBox12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Name = "GroupBox12"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox12, CType(resources.GetObject("GroupBox12.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox12, CType(resources.GetObject("GroupBox12.ShowHelp1"), Boolean))
        Me.GroupBox12.TabStop = False
        resources.ApplyResources(Me.Button14, "Button14")
        Me.Button14.Name = "Button14"
        Me.HelpProvider2.SetShowHelp(Me.Button14, CType(resources.GetObject("Button14.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button14, CType(resources.GetObject("Button14.ShowHelp1"), Boolean))
        Me.Button14.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        Me.HelpProvider1.SetShowHelp(Me.Label47, CType(resources.GetObject("Label47.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label47, CType(resources.GetObject("Label47.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3")})
        Me.ComboBox2.Name = "ComboBox2"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox2, CType(resources.GetObject("ComboBox2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox2, CType(resources.GetObject("ComboBox2.ShowHelp1"), Boolean))
        Me.GroupBox33.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox33.Controls.Add(Me.Button74)
        Me.GroupBox33.Controls.Add(Me.Button73)
        Me.GroupBox33.Controls.Add(Me.PictureBox5)
        Me.GroupBox33.Controls.Add(Me.VCheckBox1)
        resources.ApplyResources(Me.GroupBox33, "GroupBox33")
        Me.GroupBox33.Name = "GroupBox33"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox33, CType(resources.GetObject("GroupBox33.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox33, CType(resources.GetObject("GroupBox33.ShowHelp1"), Boolean))
        Me.GroupBox33.TabStop = False
        resources.ApplyResources(Me.Button74, "Button74")
        Me.Button74.Name = "Button74"
        Me.HelpProvider2.SetShowHelp(Me.Button74, CType(resources.GetObject("Button74.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button74, CType(resources.GetObject("Button74.ShowHelp1"), Boolean))
        Me.Button74.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button73, "Button73")
        Me.Button73.Name = "Button73"
        Me.HelpProvider2.SetShowHelp(Me.Button73, CType(resources.GetObject("Button73.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button73, CType(resources.GetObject("Button73.ShowHelp1"), Boolean))
        Me.Button73.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox5, CType(resources.GetObject("PictureBox5.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox5, CType(resources.GetObject("PictureBox5.ShowHelp1"), Boolean))
        Me.PictureBox5.TabStop = False
        Me.GroupBox32.Controls.Add(Me.ComboBox5)
        Me.GroupBox32.Controls.Add(Me.NumericUpDown22)
        Me.GroupBox32.Controls.Add(Me.Button72)
        Me.GroupBox32.Controls.Add(Me.PictureBox14)
        Me.GroupBox32.Controls.Add(Me.Button71)
        Me.GroupBox32.Controls.Add(Me.Button70)
        Me.GroupBox32.Controls.Add(Me.Label99)
        Me.GroupBox32.Controls.Add(Me.Label98)
        Me.GroupBox32.Controls.Add(Me.Label97)
        Me.GroupBox32.Controls.Add(Me.PictureBox17)
        Me.GroupBox32.Controls.Add(Me.PictureBox15)
        Me.GroupBox32.Controls.Add(Me.TrackBar2)
        Me.GroupBox32.Controls.Add(Me.VCheckBox2)
        Me.GroupBox32.Controls.Add(Me.Label96)
        Me.GroupBox32.Controls.Add(Me.Label39)
        Me.GroupBox32.Controls.Add(Me.PictureBox16)
        Me.GroupBox32.Controls.Add(Me.PictureBox13)
        Me.GroupBox32.Controls.Add(Me.TrackBar1)
        resources.ApplyResources(Me.GroupBox32, "GroupBox32")
        Me.GroupBox32.Name = "GroupBox32"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox32, CType(resources.GetObject("GroupBox32.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox32, CType(resources.GetObject("GroupBox32.ShowHelp1"), Boolean))
        Me.GroupBox32.TabStop = False
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {resources.GetString("ComboBox5.Items"), resources.GetString("ComboBox5.Items1"), resources.GetString("ComboBox5.Items2")})
        Me.ComboBox5.Name = "ComboBox5"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox5, CType(resources.GetObject("ComboBox5.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox5, CType(resources.GetObject("ComboBox5.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button72, "Button72")
        Me.Button72.Name = "Button72"
        Me.HelpProvider2.SetShowHelp(Me.Button72, CType(resources.GetObject("Button72.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button72, CType(resources.GetObject("Button72.ShowHelp1"), Boolean))
        Me.Button72.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.PictureBox14, "PictureBox14")
        Me.PictureBox14.Name = "PictureBox14"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox14, CType(resources.GetObject("PictureBox14.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox14, CType(resources.GetObject("PictureBox14.ShowHelp1"), Boolean))
        Me.PictureBox14.TabStop = False
        resources.ApplyResources(Me.Button71, "Button71")
        Me.Button71.Name = "Button71"
        Me.HelpProvider2.SetShowHelp(Me.Button71, CType(resources.GetObject("Button71.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button71, CType(resources.GetObject("Button71.ShowHelp1"), Boolean))
        Me.Button71.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button70, "Button70")
        Me.Button70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button70.Name = "Button70"
        Me.HelpProvider2.SetShowHelp(Me.Button70, CType(resources.GetObject("Button70.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button70, CType(resources.GetObject("Button70.ShowHelp1"), Boolean))
        Me.Button70.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.Name = "Label99"
        Me.HelpProvider1.SetShowHelp(Me.Label99, CType(resources.GetObject("Label99.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label99, CType(resources.GetObject("Label99.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.Name = "Label98"
        Me.HelpProvider1.SetShowHelp(Me.Label98, CType(resources.GetObject("Label98.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label98, CType(resources.GetObject("Label98.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.Name = "Label97"
        Me.HelpProvider1.SetShowHelp(Me.Label97, CType(resources.GetObject("Label97.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label97, CType(resources.GetObject("Label97.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.PictureBox17, "PictureBox17")
        Me.PictureBox17.Name = "PictureBox17"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox17, CType(resources.GetObject("PictureBox17.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox17, CType(resources.GetObject("PictureBox17.ShowHelp1"), Boolean))
        Me.PictureBox17.TabStop = False
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.Name = "PictureBox15"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox15, CType(resources.GetObject("PictureBox15.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox15, CType(resources.GetObject("PictureBox15.ShowHelp1"), Boolean))
        Me.PictureBox15.TabStop = False
        resources.ApplyResources(Me.TrackBar2, "TrackBar2")
        Me.TrackBar2.Maximum = 100
        Me.TrackBar2.Name = "TrackBar2"
        Me.HelpProvider2.SetShowHelp(Me.TrackBar2, CType(resources.GetObject("TrackBar2.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TrackBar2, CType(resources.GetObject("TrackBar2.ShowHelp1"), Boolean))
        Me.TrackBar2.TickFrequency = 10
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.Both
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.Name = "Label96"
        Me.HelpProvider1.SetShowHelp(Me.Label96, CType(resources.GetObject("Label96.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label96, CType(resources.GetObject("Label96.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        Me.HelpProvider1.SetShowHelp(Me.Label39, CType(resources.GetObject("Label39.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label39, CType(resources.GetObject("Label39.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.Name = "PictureBox16"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox16, CType(resources.GetObject("PictureBox16.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox16, CType(resources.GetObject("PictureBox16.ShowHelp1"), Boolean))
        Me.PictureBox16.TabStop = False
        resources.ApplyResources(Me.PictureBox13, "PictureBox13")
        Me.PictureBox13.Name = "PictureBox13"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox13, CType(resources.GetObject("PictureBox13.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox13, CType(resources.GetObject("PictureBox13.ShowHelp1"), Boolean))
        Me.PictureBox13.TabStop = False
        resources.ApplyResources(Me.TrackBar1, "TrackBar1")
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.HelpProvider2.SetShowHelp(Me.TrackBar1, CType(resources.GetObject("TrackBar1.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TrackBar1, CType(resources.GetObject("TrackBar1.ShowHelp1"), Boolean))
        Me.TrackBar1.TickFrequency = 10
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.Chart3.BackColor = System.Drawing.Color.Transparent
        Me.Chart3.BackSecondaryColor = System.Drawing.Color.White
        ChartArea4.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea4.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea4.AxisX.IsLabelAutoFit = False
        ChartArea4.AxisX.LabelAutoFitMinFontSize = 10
        ChartArea4.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ChartArea4.AxisX.Title = "Wavelength [nm]"
        ChartArea4.AxisY.LabelStyle.Enabled = False
        ChartArea4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea4.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.TileFlipX
        ChartArea4.BackSecondaryColor = System.Drawing.Color.Transparent
        ChartArea4.Name = "ChartArea1"
        Me.Chart3.ChartAreas.Add(ChartArea4)
        resources.ApplyResources(Me.Chart3, "Chart3")
        Me.Chart3.Name = "Chart3"
        Series22.BackImage = "http://www.vendor.example/download/spek11.jpg"
        Series22.BackImageTransparentColor = System.Drawing.Color.Transparent
        Series22.BorderColor = System.Drawing.Color.Transparent
        Series22.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series22.ChartArea = "ChartArea1"
        Series22.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.SplineArea
        Series22.Color = System.Drawing.Color.Transparent
        Series22.LabelBorderColor = System.Drawing.Color.Red
        Series22.LabelBorderWidth = 3
        Series22.Name = "spektrum"
        Series22.ShadowOffset = 2
        Me.Chart3.Series.Add(Series22)
        Me.HelpProvider1.SetShowHelp(Me.Chart3, CType(resources.GetObject("Chart3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Chart3, CType(resources.GetObject("Chart3.ShowHelp1"), Boolean))
        Me.VLabel16.BackColor = System.Drawing.Color.Transparent
        Me.VLabel16.DisplayStyle = CType(0, VIBlend.WinForms.Controls.LabelItemStyle)
        Me.VLabel16.Ellipsis = False
        Me.VLabel16.ImageAlignment = System.Drawing.ContentAlignment.TopLeft
        resources.ApplyResources(Me.VLabel16, "VLabel16")
        Me.VLabel16.Multiline = True
        Me.VLabel16.Name = "VLabel16"
        Me.HelpProvider1.SetShowHelp(Me.VLabel16, CType(resources.GetObject("VLabel16.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VLabel16, CType(resources.GetObject("VLabel16.ShowHelp1"), Boolean))
        Me.VLabel16.TextAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.VLabel16.UseMnemonics = True
        Me.VLabel16.VIBlendTheme = CType(4, VIBlend.Utilities.VIBLEND_THEME)
        Me.VLabel13.BackColor = System.Drawing.Color.Transparent
        Me.VLabel13.DisplayStyle = CType(0, VIBlend.WinForms.Controls.LabelItemStyle)
        Me.VLabel13.Ellipsis = False
    End Sub

End Class

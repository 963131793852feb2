Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea6 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        '
        'VLabel13
        '
        Me.VLabel13.ImageAlignment = System.Drawing.ContentAlignment.TopLeft
        resources.ApplyResources(Me.VLabel13, "VLabel13")
        Me.VLabel13.Multiline = True
        Me.VLabel13.Name = "VLabel13"
        Me.HelpProvider1.SetShowHelp(Me.VLabel13, CType(resources.GetObject("VLabel13.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VLabel13, CType(resources.GetObject("VLabel13.ShowHelp1"), Boolean))
        Me.VLabel13.TextAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.VLabel13.UseMnemonics = True
        Me.VLabel13.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.AUTUMNACC
        '
        'VLabel12
        '
        Me.VLabel12.BackColor = System.Drawing.Color.Transparent
        Me.VLabel12.DisplayStyle = VIBlend.WinForms.Controls.LabelItemStyle.TextOnly
        Me.VLabel12.Ellipsis = False
        Me.VLabel12.ImageAlignment = System.Drawing.ContentAlignment.TopLeft
        resources.ApplyResources(Me.VLabel12, "VLabel12")
        Me.VLabel12.Multiline = True
        Me.VLabel12.Name = "VLabel12"
        Me.HelpProvider1.SetShowHelp(Me.VLabel12, CType(resources.GetObject("VLabel12.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VLabel12, CType(resources.GetObject("VLabel12.ShowHelp1"), Boolean))
        Me.VLabel12.TextAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.VLabel12.UseMnemonics = True
        Me.VLabel12.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.AUTUMNACC
        '
        'VLabel9
        '
        Me.VLabel9.BackColor = System.Drawing.Color.Transparent
        Me.VLabel9.DisplayStyle = VIBlend.WinForms.Controls.LabelItemStyle.TextOnly
        Me.VLabel9.Ellipsis = False
        Me.VLabel9.ImageAlignment = System.Drawing.ContentAlignment.TopLeft
        resources.ApplyResources(Me.VLabel9, "VLabel9")
        Me.VLabel9.Multiline = True
        Me.VLabel9.Name = "VLabel9"
        Me.HelpProvider1.SetShowHelp(Me.VLabel9, CType(resources.GetObject("VLabel9.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VLabel9, CType(resources.GetObject("VLabel9.ShowHelp1"), Boolean))
        Me.VLabel9.TextAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.VLabel9.UseMnemonics = True
        Me.VLabel9.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.AUTUMNACC
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Name = "Label38"
        Me.HelpProvider1.SetShowHelp(Me.Label38, CType(resources.GetObject("Label38.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label38, CType(resources.GetObject("Label38.ShowHelp1"), Boolean))
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Name = "Label37"
        Me.HelpProvider1.SetShowHelp(Me.Label37, CType(resources.GetObject("Label37.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label37, CType(resources.GetObject("Label37.ShowHelp1"), Boolean))
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Name = "Label23"
        Me.HelpProvider1.SetShowHelp(Me.Label23, CType(resources.GetObject("Label23.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label23, CType(resources.GetObject("Label23.ShowHelp1"), Boolean))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp1"), Boolean))
        '
        'Button40
        '
        resources.ApplyResources(Me.Button40, "Button40")
        Me.Button40.Name = "Button40"
        Me.HelpProvider2.SetShowHelp(Me.Button40, CType(resources.GetObject("Button40.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button40, CType(resources.GetObject("Button40.ShowHelp1"), Boolean))
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button39
        '
        resources.ApplyResources(Me.Button39, "Button39")
        Me.Button39.Name = "Button39"
        Me.HelpProvider2.SetShowHelp(Me.Button39, CType(resources.GetObject("Button39.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button39, CType(resources.GetObject("Button39.ShowHelp1"), Boolean))
        Me.Button39.UseVisualStyleBackColor = True
        '
        'VTrackBar10
        '
        Me.VTrackBar10.BackColor = System.Drawing.Color.Cyan
        resources.ApplyResources(Me.VTrackBar10, "VTrackBar10")
        Me.VTrackBar10.Name = "VTrackBar10"
        Me.VTrackBar10.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VTrackBar10.RoundedCornersMask = CType(15, Byte)
        Me.VTrackBar10.RoundedCornersMaskThumb = CType(15, Byte)
        Me.VTrackBar10.RoundedCornersRadius = 5
        Me.HelpProvider1.SetShowHelp(Me.VTrackBar10, CType(resources.GetObject("VTrackBar10.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VTrackBar10, CType(resources.GetObject("VTrackBar10.ShowHelp1"), Boolean))
        Me.VTrackBar10.Value = 100
        Me.VTrackBar10.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.AUTUMNACC
        '
        'VTrackBar6
        '
        Me.VTrackBar6.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.VTrackBar6, "VTrackBar6")
        Me.VTrackBar6.Name = "VTrackBar6"
        Me.VTrackBar6.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VTrackBar6.RoundedCornersMask = CType(15, Byte)
        Me.VTrackBar6.RoundedCornersMaskThumb = CType(15, Byte)
        Me.VTrackBar6.RoundedCornersRadius = 5
        Me.HelpProvider1.SetShowHelp(Me.VTrackBar6, CType(resources.GetObject("VTrackBar6.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VTrackBar6, CType(resources.GetObject("VTrackBar6.ShowHelp1"), Boolean))
        Me.VTrackBar6.Value = 100
        Me.VTrackBar6.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.AUTUMNACC
        '
        'VTrackBar5
        '
        Me.VTrackBar5.BackColor = System.Drawing.Color.BlueViolet
        resources.ApplyResources(Me.VTrackBar5, "VTrackBar5")
        Me.VTrackBar5.Name = "VTrackBar5"
        Me.VTrackBar5.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.VTrackBar5.RoundedCornersMask = CType(15, Byte)
        Me.VTrackBar5.RoundedCornersMaskThumb = CType(15, Byte)
        Me.VTrackBar5.RoundedCornersRadius = 5
        Me.HelpProvider1.SetShowHelp(Me.VTrackBar5, CType(resources.GetObject("VTrackBar5.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VTrackBar5, CType(resources.GetObject("VTrackBar5.ShowHelp1"), Boolean))
        Me.VTrackBar5.Value = 100
        Me.VTrackBar5.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.AUTUMNACC
        '
        'Button20
        '
        resources.ApplyResources(Me.Button20, "Button20")
        Me.Button20.Name = "Button20"
        Me.HelpProvider2.SetShowHelp(Me.Button20, CType(resources.GetObject("Button20.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button20, CType(resources.GetObject("Button20.ShowHelp1"), Boolean))
        Me.Button20.UseVisualStyleBackColor = True
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Button80)
        Me.GroupBox38.Controls.Add(Me.Button79)
        resources.ApplyResources(Me.GroupBox38, "GroupBox38")
        Me.GroupBox38.Name = "GroupBox38"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox38, CType(resources.GetObject("GroupBox38.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox38, CType(resources.GetObject("GroupBox38.ShowHelp1"), Boolean))
        Me.GroupBox38.TabStop = False
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Chart5)
        Me.GroupBox36.Controls.Add(Me.CheckBox26)
        Me.GroupBox36.Controls.Add(Me.CheckBox19)
        Me.GroupBox36.Controls.Add(Me.CheckBox25)
        Me.GroupBox36.Controls.Add(Me.CheckBox20)
        Me.GroupBox36.Controls.Add(Me.CheckBox24)
        Me.GroupBox36.Controls.Add(Me.CheckBox21)
        Me.GroupBox36.Controls.Add(Me.CheckBox23)
        Me.GroupBox36.Controls.Add(Me.CheckBox22)
        resources.ApplyResources(Me.GroupBox36, "GroupBox36")
        Me.GroupBox36.Name = "GroupBox36"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox36, CType(resources.GetObject("GroupBox36.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox36, CType(resources.GetObject("GroupBox36.ShowHelp1"), Boolean))
        Me.GroupBox36.TabStop = False
        '
        'Chart5
        '
        Me.Chart5.BackColor = System.Drawing.Color.Transparent
        Me.Chart5.BackImageTransparentColor = System.Drawing.Color.White
        Me.Chart5.BackSecondaryColor = System.Drawing.Color.Silver
        Me.Chart5.BorderlineWidth = 0
        ChartArea5.AxisX.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea5.AxisX.IsLabelAutoFit = False
        ChartArea5.AxisX.LabelAutoFitMaxFontSize = 8
        ChartArea5.AxisX.LabelAutoFitMinFontSize = 8
        ChartArea5.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ChartArea5.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea5.AxisX.MajorTickMark.Interval = 0R
        ChartArea5.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea5.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 5.0!)
        ChartArea5.AxisY.LabelAutoFitMaxFontSize = 7
        ChartArea5.AxisY.LabelAutoFitMinFontSize = 7
        ChartArea5.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea5.AxisY.MaximumAutoSize = 100.0!
        ChartArea5.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ChartArea5.BackColor = System.Drawing.Color.Gainsboro
        ChartArea5.BorderColor = System.Drawing.Color.DimGray
        ChartArea5.BorderWidth = 0
        ChartArea5.Name = "ChartArea1"
        ChartArea5.ShadowOffset = 3
        Me.Chart5.ChartAreas.Add(ChartArea5)
        resources.ApplyResources(Me.Chart5, "Chart5")
        Me.Chart5.Name = "Chart5"
        Series11.BorderWidth = 2
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series11.Color = System.Drawing.Color.White
        Series11.Name = "white"
        Series11.ShadowOffset = 3
        Series12.BorderWidth = 2
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series12.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series12.Name = "blue1"
        Series12.ShadowOffset = 3
        Series13.BorderWidth = 2
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series13.Color = System.Drawing.Color.Blue
        Series13.Name = "blue2"
        Series13.ShadowOffset = 3
        Series14.BorderWidth = 2
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series14.Color = System.Drawing.Color.Cyan
        Series14.Name = "blue3"
        Series14.ShadowOffset = 3
        Series15.BorderWidth = 2
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series15.Color = System.Drawing.Color.Purple
        Series15.Name = "uv"
        Series15.ShadowOffset = 3
        Series16.BorderWidth = 2
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series16.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Series16.Name = "orange"
        Series16.ShadowOffset = 3
        Series17.BorderWidth = 2
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series17.Color = System.Drawing.Color.Lime
        Series17.Name = "green"
        Series17.ShadowOffset = 3
        Series18.BorderWidth = 2
        Series18.ChartArea = "ChartArea1"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series18.Color = System.Drawing.Color.Red
        Series18.Name = "red"
        Series18.ShadowOffset = 3
        Me.Chart5.Series.Add(Series11)
        Me.Chart5.Series.Add(Series12)
        Me.Chart5.Series.Add(Series13)
        Me.Chart5.Series.Add(Series14)
        Me.Chart5.Series.Add(Series15)
        Me.Chart5.Series.Add(Series16)
        Me.Chart5.Series.Add(Series17)
        Me.Chart5.Series.Add(Series18)
        Me.HelpProvider1.SetShowHelp(Me.Chart5, CType(resources.GetObject("Chart5.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Chart5, CType(resources.GetObject("Chart5.ShowHelp1"), Boolean))
        '
        'CheckBox26
        '
        resources.ApplyResources(Me.CheckBox26, "CheckBox26")
        Me.CheckBox26.Checked = True
        Me.CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox26.Name = "CheckBox26"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox26, CType(resources.GetObject("CheckBox26.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox26, CType(resources.GetObject("CheckBox26.ShowHelp1"), Boolean))
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        resources.ApplyResources(Me.CheckBox19, "CheckBox19")
        Me.CheckBox19.Checked = True
        Me.CheckBox19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox19.Name = "CheckBox19"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox19, CType(resources.GetObject("CheckBox19.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox19, CType(resources.GetObject("CheckBox19.ShowHelp1"), Boolean))
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        resources.ApplyResources(Me.CheckBox25, "CheckBox25")
        Me.CheckBox25.Checked = True
        Me.CheckBox25.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox25.Name = "CheckBox25"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox25, CType(resources.GetObject("CheckBox25.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox25, CType(resources.GetObject("CheckBox25.ShowHelp1"), Boolean))
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        resources.ApplyResources(Me.CheckBox20, "CheckBox20")
        Me.CheckBox20.Checked = True
        Me.CheckBox20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox20.Name = "CheckBox20"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox20, CType(resources.GetObject("CheckBox20.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox20, CType(resources.GetObject("CheckBox20.ShowHelp1"), Boolean))
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        resources.ApplyResources(Me.CheckBox24, "CheckBox24")
        Me.CheckBox24.Checked = True
        Me.CheckBox24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox24.Name = "CheckBox24"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox24, CType(resources.GetObject("CheckBox24.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox24, CType(resources.GetObject("CheckBox24.ShowHelp1"), Boolean))
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        resources.ApplyResources(Me.CheckBox21, "CheckBox21")
        Me.CheckBox21.Checked = True
        Me.CheckBox21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox21.Name = "CheckBox21"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox21, CType(resources.GetObject("CheckBox21.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox21, CType(resources.GetObject("CheckBox21.ShowHelp1"), Boolean))
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        resources.ApplyResources(Me.CheckBox23, "CheckBox23")
        Me.CheckBox23.Checked = True
        Me.CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox23.Name = "CheckBox23"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox23, CType(resources.GetObject("CheckBox23.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox23, CType(resources.GetObject("CheckBox23.ShowHelp1"), Boolean))
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.Checked = True
        Me.CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox22.Name = "CheckBox22"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox22, CType(resources.GetObject("CheckBox22.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox22, CType(resources.GetObject("CheckBox22.ShowHelp1"), Boolean))
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'Chart6
        '
        Me.Chart6.BackColor = System.Drawing.Color.Transparent
        Me.Chart6.BackSecondaryColor = System.Drawing.Color.White
        ChartArea6.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        ChartArea6.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea6.AxisX.IsLabelAutoFit = False
        ChartArea6.AxisX.LabelAutoFitMinFontSize = 10
        ChartArea6.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        ChartArea6.AxisX.Title = "Wavelength [nm]"
        ChartArea6.AxisY.LabelStyle.Enabled = False
        ChartArea6.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.HorizontalCenter
        ChartArea6.BackImageWrapMode = System.Windows.Forms.DataVisualization.Charting.ChartImageWrapMode.TileFlipX
        ChartArea6.BackSecondaryColor = System.Drawing.Color.Transparent
        ChartArea6.Name = "spektrum"
        Me.Chart6.ChartAreas.Add(ChartArea6)
        resources.ApplyResources(Me.Chart6, "Chart6")
        Me.Chart6.Name = "Chart6"
        Series19.BackImage = "http://www.lightspectrum.example/download/spek11.jpg"
        Series19.BackImageTransparentColor = System.Drawing.Color.Transparent
        Series19.BorderColor = System.Drawing.Color.Transparent
        Series19.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series19.ChartArea = "spektrum"
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.SplineArea
        Series19.Color = System.Drawing.Color.Transparent
        Series19.LabelBorderColor = System.Drawing.Color.Red
        Series19.LabelBorderWidth = 3
        Series19.Name = "spektrum"
        Series19.ShadowOffset = 2
        Me.Chart6.Series.Add(Series19)
        Me.HelpProvider1.SetShowHelp(Me.Chart6, CType(resources.GetObject("Chart6.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Chart6, CType(resources.GetObject("Chart6.ShowHelp1"), Boolean))
        '
        'ListBox3
        '
        resources.ApplyResources(Me.ListBox3, "ListBox3")
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Name = "ListBox3"
        Me.HelpProvider1.SetShowHelp(Me.ListBox3, CType(resources.GetObject("ListBox3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ListBox3, CType(resources.GetObject("ListBox3.ShowHelp1"), Boolean))
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.VProgressBar2)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox8, CType(resources.GetObject("GroupBox8.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox8, CType(resources.GetObject("GroupBox8.ShowHelp1"), Boolean))
        Me.GroupBox8.TabStop = False
        '
        'VProgressBar2
        '
        Me.VProgressBar2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.VProgressBar2, "VProgressBar2")
        Me.VProgressBar2.Name = "VProgressBar2"
        Me.VProgressBar2.ProgressBarFillStyle = VIBlend.WinForms.Controls.vProgressBar.vProgressBarFillStyle.Blocks
        Me.VProgressBar2.RoundedCornersMask = CType(15, Byte)
        Me.HelpProvider1.SetShowHelp(Me.VProgressBar2, CType(resources.GetObject("VProgressBar2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VProgressBar2, CType(resources.GetObject("VProgressBar2.ShowHelp1"), Boolean))
        Me.VProgressBar2.Value = 0
        Me.VProgressBar2.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.CHROME
        '
        'RichTextBox5
        '
        resources.ApplyResources(Me.RichTextBox5, "RichTextBox5")
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.HelpProvider1.SetShowHelp(Me.RichTextBox5, CType(resources.GetObject("RichTextBox5.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RichTextBox5, CType(resources.GetObject("RichTextBox5.ShowHelp1"), Boolean))
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.TextBox7)
        Me.GroupBox35.Controls.Add(Me.Label105)
        Me.GroupBox35.Controls.Add(Me.TextBox6)
        Me.GroupBox35.Controls.Add(Me.ListBox4)
        Me.GroupBox35.Controls.Add(Me.Label104)
        Me.GroupBox35.Controls.Add(Me.Label103)
        Me.GroupBox35.Controls.Add(Me.TextBox5)
        Me.GroupBox35.Controls.Add(Me.VTextBox7)
        Me.GroupBox35.Controls.Add(Me.VButton2)
        Me.GroupBox35.Controls.Add(Me.VTextBox6)
        resources.ApplyResources(Me.GroupBox35, "GroupBox35")
        Me.GroupBox35.Name = "GroupBox35"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox35, CType(resources.GetObject("GroupBox35.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox35, CType(resources.GetObject("GroupBox35.ShowHelp1"), Boolean))
        Me.GroupBox35.TabStop = False
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        Me.HelpProvider1.SetShowHelp(Me.TextBox7, CType(resources.GetObject("TextBox7.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox7, CType(resources.GetObject("TextBox7.ShowHelp1"), Boolean))
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.Name = "Label105"
        Me.HelpProvider1.SetShowHelp(Me.Label105, CType(resources.GetObject("Label105.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label105, CType(resources.GetObject("Label105.ShowHelp1"), Boolean))
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        Me.HelpProvider1.SetShowHelp(Me.TextBox6, CType(resources.GetObject("TextBox6.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox6, CType(resources.GetObject("TextBox6.ShowHelp1"), Boolean))
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        resources.ApplyResources(Me.ListBox4, "ListBox4")
        Me.ListBox4.Items.AddRange(New Object() {resources.GetString("ListBox4.Items"), resources.GetString("ListBox4.Items1")})
        Me.ListBox4.Name = "ListBox4"
        Me.HelpProvider1.SetShowHelp(Me.ListBox4, CType(resources.GetObject("ListBox4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ListBox4, CType(resources.GetObject("ListBox4.ShowHelp1"), Boolean))
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.Name = "Label104"
        Me.HelpProvider1.SetShowHelp(Me.Label104, CType(resources.GetObject("Label104.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label104, CType(resources.GetObject("Label104.ShowHelp1"), Boolean))
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.Name = "Label103"
        Me.HelpProvider1.SetShowHelp(Me.Label103, CType(resources.GetObject("Label103.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label103, CType(resources.GetObject("Label103.ShowHelp1"), Boolean))
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        Me.HelpProvider1.SetShowHelp(Me.TextBox5, CType(resources.GetObject("TextBox5.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox5, CType(resources.GetObject("TextBox5.ShowHelp1"), Boolean))
        '
        'VTextBox7
        '
        Me.VTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VTextBox7.BoundsOffset = New System.Drawing.Size(1, 1)
        Me.VTextBox7.ControlBorderColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.VTextBox7.DefaultText = "your email address"
        Me.VTextBox7.DefaultTextFont = New System.Drawing.Font("Square721 BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        resources.ApplyResources(Me.VTextBox7, "VTextBox7")
        Me.VTextBox7.MaxLength = 32767
        Me.VTextBox7.Name = "VTextBox7"
        Me.VTextBox7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.VTextBox7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.VTextBox7.SelectionLength = 0
        Me.VTextBox7.SelectionStart = 0
        Me.HelpProvider2.SetShowHelp(Me.VTextBox7, CType(resources.GetObject("VTextBox7.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.VTextBox7, CType(resources.GetObject("VTextBox7.ShowHelp1"), Boolean))
        Me.VTextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.VTextBox7.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.AUTUMNACC
        '
        'VButton2
        '
        Me.VButton2.AllowAnimations = True
        Me.VButton2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.VButton2, "VButton2")
        Me.VButton2.Name = "VButton2"
        Me.VButton2.RoundedCornersMask = CType(15, Byte)
        Me.HelpProvider1.SetShowHelp(Me.VButton2, CType(resources.GetObject("VButton2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VButton2, CType(resources.GetObject("VButton2.ShowHelp1"), Boolean))
        Me.VButton2.UseVisualStyleBackColor = False
        Me.VButton2.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.AUTUMNACC
        '
        'VTextBox6
        '
        Me.VTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.VTextBox6.BoundsOffset = New System.Drawing.Size(1, 1)
        Me.VTextBox6.ControlBorderColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.VTextBox6.DefaultText = "Subject ..."
        Me.VTextBox6.DefaultTextFont = New System.Drawing.Font("Square721 BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        resources.ApplyResources(Me.VTextBox6, "VTextBox6")
        Me.VTextBox6.MaxLength = 32767
        Me.VTextBox6.Name = "VTextBox6"
        Me.VTextBox6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.VTextBox6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.VTextBox6.SelectionLength = 0
        Me.VTextBox6.SelectionStart = 0
        Me.HelpProvider2.SetShowHelp(Me.VTextBox6, CType(resources.GetObject("VTextBox6.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.VTextBox6, CType(resources.GetObject("VTextBox6.ShowHelp1"), Boolean))
        Me.VTextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.VTextBox6.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.AUTUMNACC
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 10000
        '
        'VProgressBar1
        '
        Me.VProgressBar1.AllowAnimations = True
        Me.VProgressBar1.BackColor = System.Drawing.Color.White
        Me.VProgressBar1.IndicatorsCount = 8
        resources.ApplyResources(Me.VProgressBar1, "VProgressBar1")
        Me.VProgressBar1.Maximum = 100
        Me.VProgressBar1.Minimum = 0
        Me.VProgressBar1.Name = "VProgressBar1"
        Me.HelpProvider1.SetShowHelp(Me.VProgressBar1, CType(resources.GetObject("VProgressBar1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.VProgressBar1, CType(resources.GetObject("VProgressBar1.ShowHelp1"), Boolean))
        Me.VProgressBar1.UseThemeBackground = False
        Me.VProgressBar1.Value = 0
        Me.VProgressBar1.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.CHROME
        '
        'NotifyIcon1
        '
        resources.ApplyResources(Me.NotifyIcon1, "NotifyIcon1")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.HelpProvider1.SetShowHelp(Me.TabControl1, CType(resources.GetObject("TabControl1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TabControl1, CType(resources.GetObject("TabControl1.ShowHelp1"), Boolean))
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BackgroundImage = My.Resources.Resources.tlo_dosers66
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Controls.Add(Me.Button198)
        Me.TabPage1.Controls.Add(Me.Button197)
        Me.TabPage1.Controls.Add(Me.Label164)
        Me.TabPage1.Controls.Add(Me.Button120)
        Me.TabPage1.Controls.Add(Me.Button109)
        Me.TabPage1.Controls.Add(Me.Button65)
        Me.TabPage1.Controls.Add(Me.VGroupBox3)
        Me.TabPage1.Controls.Add(Me.VGroupBox1)
        Me.TabPage1.Controls.Add(Me.VGroupBox9)
        Me.TabPage1.Controls.Add(Me.VGroupBox4)
        Me.TabPage1.Controls.Add(Me.VGroupBox2)
        Me.TabPage1.Name = "TabPage1"
        Me.HelpProvider2.SetShowHelp(Me.TabPage1, CType(resources.GetObject("TabPage1.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TabPage1, CType(resources.GetObject("TabPage1.ShowHelp1"), Boolean))
        '
        'Button198
        '
        resources.ApplyResources(Me.Button198, "Button198")
        Me.Button198.Name = "Button198"
        Me.Button198.UseVisualStyleBackColor = True
        '
        'Button197
        '
        resources.ApplyResources(Me.Button197, "Button197")
        Me.Button197.Name = "Button197"
        Me.Button197.UseVisualStyleBackColor = True
        '
        'Label164
        '
        resources.ApplyResources(Me.Label164, "Label164")
        Me.Label164.Name = "Label164"
        '
        'Button120
        '
        resources.ApplyResources(Me.Button120, "Button120")
        Me.Button120.Name = "Button120"
        Me.HelpProvider2.SetShowHelp(Me.Button120, CType(resources.GetObject("Button120.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button120, CType(resources.GetObject("Button120.ShowHelp1"), Boolean))
        Me.Button120.UseVisualStyleBackColor = True
        '
        'Button109
        '
        resources.ApplyResources(Me.Button109, "Button109")
        Me.Button109.Name = "Button109"
        Me.HelpProvider2.SetShowHelp(Me.Button109, CType(resources.GetObject("Button109.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button109, CType(resources.GetObject("Button109.ShowHelp1"), Boolean))
        Me.Button109.UseVisualStyleBackColor = True
        '
        'Button65
        '
        resources.ApplyResources(Me.Button65, "Button65")
        Me.Button65.Name = "Button65"
        Me.HelpProvider2.SetShowHelp(Me.Button65, CType(resources.GetObject("Button65.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button65, CType(resources.GetObject("Button65.ShowHelp1"), Boolean))
        Me.Button65.UseVisualStyleBackColor = True
        '
        'VGroupBox3
        '
        Me.VGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.VGroupBox3.Controls.Add(Me.Label113)
        Me.VGroupBox3.Controls.Add(Me.Label112)
        Me.VGroupBox3.Controls.Add(Me.Label111)
        Me.VGroupBox3.Controls.Add(Me.Label106)
        Me.VGroupBox3.Controls.Add(Me.Label110)
        Me.VGroupBox3.Controls.Add(Me.Label107)
        Me.VGroupBox3.Controls.Add(Me.Label109)
        Me.VGroupBox3.Controls.Add(Me.Label108)
        resources.ApplyResources(Me.VGroupBox3, "VGroupBox3")
        Me.VGroupBox3.Name = "VGroupBox3"
        Me.HelpProvider2.SetShowHelp(Me.VGroupBox3, CType(resources.GetObject("VGroupBox3.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.VGroupBox3, CType(resources.GetObject("VGroupBox3.ShowHelp1"), Boolean))
        Me.VGroupBox3.TabStop = False
        Me.VGroupBox3.UseThemeBorderColor = True
        Me.VGroupBox3.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLUE
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.Name = "Label113"
        Me.HelpProvider1.SetShowHelp(Me.Label113, CType(resources.GetObject("Label113.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label113, CType(resources.GetObject("Label113.ShowHelp1"), Boolean))
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.Name = "Label112"
        Me.HelpProvider1.SetShowHelp(Me.Label112, CType(resources.GetObject("Label112.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label112, CType(resources.GetObject("Label112.ShowHelp1"), Boolean))
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.Name = "Label111"
        Me.HelpProvider1.SetShowHelp(Me.Label111, CType(resources.GetObject("Label111.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label111, CType(resources.GetObject("Label111.ShowHelp1"), Boolean))
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.Name = "Label106"
        Me.HelpProvider1.SetShowHelp(Me.Label106, CType(resources.GetObject("Label106.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label106, CType(resources.GetObject("Label106.ShowHelp1"), Boolean))
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.Name = "Label110"
        Me.HelpProvider1.SetShowHelp(Me.Label110, CType(resources.GetObject("Label110.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label110, CType(resources.GetObject("Label110.ShowHelp1"), Boolean))
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.Name = "Label107"
        Me.HelpProvider1.SetShowHelp(Me.Label107, CType(resources.GetObject("Label107.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label107, CType(resources.GetObject("Label107.ShowHelp1"), Boolean))
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.Name = "Label109"
        Me.HelpProvider1.SetShowHelp(Me.Label109, CType(resources.GetObject("Label109.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label109, CType(resources.GetObject("Label109.ShowHelp1"), Boolean))
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.Name = "Label108"
        Me.HelpProvider1.SetShowHelp(Me.Label108, CType(resources.GetObject("Label108.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label108, CType(resources.GetObject("Label108.ShowHelp1"), Boolean))
        '
        'VGroupBox1
        '
        Me.VGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.VGroupBox1.BorderColor = System.Drawing.SystemColors.Control
        Me.VGroupBox1.Controls.Add(Me.Label399)
        Me.VGroupBox1.Controls.Add(Me.Label400)
        Me.VGroupBox1.Controls.Add(Me.Label397)
        Me.VGroupBox1.Controls.Add(Me.Label398)
        Me.VGroupBox1.Controls.Add(Me.Button11)
        Me.VGroupBox1.Controls.Add(Me.Label276)
        Me.VGroupBox1.Controls.Add(Me.Label269)
        Me.VGroupBox1.Controls.Add(Me.Label274)
        Me.VGroupBox1.Controls.Add(Me.Label271)
        Me.VGroupBox1.Controls.Add(Me.Label272)
        Me.VGroupBox1.Controls.Add(Me.Label273)
        Me.VGroupBox1.Controls.Add(Me.Label270)
        Me.VGroupBox1.Controls.Add(Me.Label275)
        resources.ApplyResources(Me.VGroupBox1, "VGroupBox1")
        Me.VGroupBox1.ForeColor = System.Drawing.Color.Black
        Me.VGroupBox1.Name = "VGroupBox1"
        Me.HelpProvider2.SetShowHelp(Me.VGroupBox1, CType(resources.GetObject("VGroupBox1.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.VGroupBox1, CType(resources.GetObject("VGroupBox1.ShowHelp1"), Boolean))
        Me.VGroupBox1.TabStop = False
        Me.VGroupBox1.UseThemeBorderColor = True
        Me.VGroupBox1.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLUE
        '
        'Label399
        '
        resources.ApplyResources(Me.Label399, "Label399")
        Me.Label399.Name = "Label399"
        Me.HelpProvider1.SetShowHelp(Me.Label399, CType(resources.GetObject("Label399.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label399, CType(resources.GetObject("Label399.ShowHelp1"), Boolean))
        '
        'Label400
        '
        resources.ApplyResources(Me.Label400, "Label400")
        Me.Label400.Name = "Label400"
        Me.HelpProvider1.SetShowHelp(Me.Label400, CType(resources.GetObject("Label400.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label400, CType(resources.GetObject("Label400.ShowHelp1"), Boolean))
        '
        'Label397
        '
        resources.ApplyResources(Me.Label397, "Label397")
        Me.Label397.Name = "Label397"
        Me.HelpProvider1.SetShowHelp(Me.Label397, CType(resources.GetObject("Label397.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label397, CType(resources.GetObject("Label397.ShowHelp1"), Boolean))
        '
        'Label398
        '
        resources.ApplyResources(Me.Label398, "Label398")
        Me.Label398.Name = "Label398"
        Me.HelpProvider1.SetShowHelp(Me.Label398, CType(resources.GetObject("Label398.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label398, CType(resources.GetObject("Label398.ShowHelp1"), Boolean))
        '
        'Button11
        '
        resources.ApplyResources(Me.Button11, "Button11")
        Me.Button11.Name = "Button11"
        Me.HelpProvider2.SetShowHelp(Me.Button11, CType(resources.GetObject("Button11.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button11, CType(resources.GetObject("Button11.ShowHelp1"), Boolean))
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label276
        '
        resources.ApplyResources(Me.Label276, "Label276")
        Me.Label276.Name = "Label276"
        Me.HelpProvider1.SetShowHelp(Me.Label276, CType(resources.GetObject("Label276.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label276, CType(resources.GetObject("Label276.ShowHelp1"), Boolean))
        '
        'Label269
        '
        resources.ApplyResources(Me.Label269, "Label269")
        Me.Label269.Name = "Label269"
        Me.HelpProvider1.SetShowHelp(Me.Label269, CType(resources.GetObject("Label269.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label269, CType(resources.GetObject("Label269.ShowHelp1"), Boolean))
        '
        'Label274
        '
        resources.ApplyResources(Me.Label274, "Label274")
        Me.Label274.Name = "Label274"
        Me.HelpProvider1.SetShowHelp(Me.Label274, CType(resources.GetObject("Label274.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label274, CType(resources.GetObject("Label274.ShowHelp1"), Boolean))
        '
        'Label271
        '
        resources.ApplyResources(Me.Label271, "Label271")
        Me.Label271.Name = "Label271"
        Me.HelpProvider1.SetShowHelp(Me.Label271, CType(resources.GetObject("Label271.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label271, CType(resources.GetObject("Label271.ShowHelp1"), Boolean))
        '
        'Label272
        '
        resources.ApplyResources(Me.Label272, "Label272")
        Me.Label272.Name = "Label272"
        Me.HelpProvider1.SetShowHelp(Me.Label272, CType(resources.GetObject("Label272.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label272, CType(resources.GetObject("Label272.ShowHelp1"), Boolean))
        '
        'Label273
        '
        resources.ApplyResources(Me.Label273, "Label273")
        Me.Label273.Name = "Label273"
        Me.HelpProvider1.SetShowHelp(Me.Label273, CType(resources.GetObject("Label273.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label273, CType(resources.GetObject("Label273.ShowHelp1"), Boolean))
        '
        'Label270
        '
        resources.ApplyResources(Me.Label270, "Label270")
        Me.Label270.Name = "Label270"
        Me.HelpProvider1.SetShowHelp(Me.Label270, CType(resources.GetObject("Label270.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label270, CType(resources.GetObject("Label270.ShowHelp1"), Boolean))
        '
        'Label275
        '
        resources.ApplyResources(Me.Label275, "Label275")
        Me.Label275.Name = "Label275"
        Me.HelpProvider1.SetShowHelp(Me.Label275, CType(resources.GetObject("Label275.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label275, CType(resources.GetObject("Label275.ShowHelp1"), Boolean))
        '
        'VGroupBox9
        '
        Me.VGroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.VGroupBox9.BorderColor = System.Drawing.SystemColors.Control
        Me.VGroupBox9.Controls.Add(Me.Label345)
        Me.VGroupBox9.Controls.Add(Me.Label347)
        Me.VGroupBox9.Controls.Add(Me.Label348)
        Me.VGroupBox9.Controls.Add(Me.Label350)
        Me.VGroupBox9.Controls.Add(Me.Label351)
        Me.VGroupBox9.Controls.Add(Me.Label352)
        Me.VGroupBox9.Controls.Add(Me.Label353)
        Me.VGroupBox9.Controls.Add(Me.Label354)
        Me.VGroupBox9.Controls.Add(Me.Label286)
        Me.VGroupBox9.Controls.Add(Me.Label291)
        Me.VGroupBox9.Controls.Add(Me.Label296)
        Me.VGroupBox9.Controls.Add(Me.Label279)
        Me.VGroupBox9.Controls.Add(Me.Label285)
        Me.VGroupBox9.Controls.Add(Me.Label290)
        Me.VGroupBox9.Controls.Add(Me.Label295)
        Me.VGroupBox9.Controls.Add(Me.Label281)
        Me.VGroupBox9.Controls.Add(Me.Label284)
        Me.VGroupBox9.Controls.Add(Me.Label289)
        Me.VGroupBox9.Controls.Add(Me.Label294)
        Me.VGroupBox9.Controls.Add(Me.Label277)
        Me.VGroupBox9.Controls.Add(Me.Label283)
        Me.VGroupBox9.Controls.Add(Me.Label282)
        Me.VGroupBox9.Controls.Add(Me.Label288)
        Me.VGroupBox9.Controls.Add(Me.Label287)
        Me.VGroupBox9.Controls.Add(Me.Label293)
        Me.VGroupBox9.Controls.Add(Me.Label292)
        Me.VGroupBox9.Controls.Add(Me.Label280)
        Me.VGroupBox9.Controls.Add(Me.Label278)
        resources.ApplyResources(Me.VGroupBox9, "VGroupBox9")
        Me.VGroupBox9.ForeColor = System.Drawing.Color.Black
        Me.VGroupBox9.Name = "VGroupBox9"
        Me.HelpProvider2.SetShowHelp(Me.VGroupBox9, CType(resources.GetObject("VGroupBox9.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.VGroupBox9, CType(resources.GetObject("VGroupBox9.ShowHelp1"), Boolean))
        Me.VGroupBox9.TabStop = False
        Me.VGroupBox9.UseThemeBorderColor = True
        Me.VGroupBox9.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLUE
        '
        'Label345
        '
        resources.ApplyResources(Me.Label345, "Label345")
        Me.Label345.Name = "Label345"
        Me.HelpProvider1.SetShowHelp(Me.Label345, CType(resources.GetObject("Label345.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label345, CType(resources.GetObject("Label345.ShowHelp1"), Boolean))
        '
        'Label347
        '
        resources.ApplyResources(Me.Label347, "Label347")
        Me.Label347.Name = "Label347"
        Me.HelpProvider1.SetShowHelp(Me.Label347, CType(resources.GetObject("Label347.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label347, CType(resources.GetObject("Label347.ShowHelp1"), Boolean))
        '
        'Label348
        '
        resources.ApplyResources(Me.Label348, "Label348")
        Me.Label348.Name = "Label348"
        Me.HelpProvider1.SetShowHelp(Me.Label348, CType(resources.GetObject("Label348.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label348, CType(resources.GetObject("Label348.ShowHelp1"), Boolean))
        '
        'Label350
        '
        resources.ApplyResources(Me.Label350, "Label350")
        Me.Label350.Name = "Label350"
    End Sub

End Class

Partial Class Form1
    Inherits System.Windows.Forms.Form

    'UWAGA: następująca procedura jest wymagana przez Projektanta formularzy systemu Windows
    'Możesz to zmodyfikować, używając Projektanta formularzy systemu Windows.
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea13 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend13 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series25 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series26 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title13 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.HelpProvider2.SetShowHelp(Me.CheckBox140, CType(resources.GetObject("CheckBox140.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox140, CType(resources.GetObject("CheckBox140.ShowHelp1"), Boolean))
        Me.CheckBox140.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox139, "CheckBox139")
        Me.CheckBox139.Name = "CheckBox139"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox139, CType(resources.GetObject("CheckBox139.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox139, CType(resources.GetObject("CheckBox139.ShowHelp1"), Boolean))
        Me.CheckBox139.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox138, "CheckBox138")
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button213, "Button213")
        Me.Button213.Name = "Button213"
        Me.HelpProvider2.SetShowHelp(Me.Button213, CType(resources.GetObject("Button213.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button213, CType(resources.GetObject("Button213.ShowHelp1"), Boolean))
        Me.Button213.UseVisualStyleBackColor = True
        Me.GroupBox47.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox47.Controls.Add(Me.Button209)
        Me.GroupBox47.Controls.Add(Me.Button201)
        Me.GroupBox47.Controls.Add(Me.Button210)
        Me.GroupBox47.Controls.Add(Me.Button211)
        Me.GroupBox47.Controls.Add(Me.NumericUpDown70)
        Me.GroupBox47.Controls.Add(Me.Label415)
        Me.GroupBox47.Controls.Add(Me.Button208)
        Me.GroupBox47.Controls.Add(Me.NumericUpDown69)
        Me.GroupBox47.Controls.Add(Me.Button205)
        Me.GroupBox47.Controls.Add(Me.Button161)
        Me.GroupBox47.Controls.Add(Me.Button158)
        Me.GroupBox47.Controls.Add(Me.Button156)
        Me.GroupBox47.Controls.Add(Me.Button159)
        Me.GroupBox47.Controls.Add(Me.Button160)
        Me.GroupBox47.Controls.Add(Me.NumericUpDown47)
        Me.GroupBox47.Controls.Add(Me.NumericUpDown48)
        resources.ApplyResources(Me.GroupBox47, "GroupBox47")
        Me.GroupBox47.Name = "GroupBox47"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox47, CType(resources.GetObject("GroupBox47.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox47, CType(resources.GetObject("GroupBox47.ShowHelp1"), Boolean))
        Me.GroupBox47.TabStop = False
        resources.ApplyResources(Me.Button209, "Button209")
        Me.Button209.Name = "Button209"
        Me.HelpProvider2.SetShowHelp(Me.Button209, CType(resources.GetObject("Button209.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button209, CType(resources.GetObject("Button209.ShowHelp1"), Boolean))
        Me.Button209.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button201, "Button201")
        Me.Button201.Name = "Button201"
        Me.HelpProvider2.SetShowHelp(Me.Button201, CType(resources.GetObject("Button201.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button201, CType(resources.GetObject("Button201.ShowHelp1"), Boolean))
        Me.Button201.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button210, "Button210")
        Me.Button210.Name = "Button210"
        Me.HelpProvider2.SetShowHelp(Me.Button210, CType(resources.GetObject("Button210.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button210, CType(resources.GetObject("Button210.ShowHelp1"), Boolean))
        Me.Button210.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button211, "Button211")
        Me.Button211.Name = "Button211"
        Me.HelpProvider2.SetShowHelp(Me.Button211, CType(resources.GetObject("Button211.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button211, CType(resources.GetObject("Button211.ShowHelp1"), Boolean))
        Me.Button211.UseVisualStyleBackColor = True
        Me.NumericUpDown70.DecimalPlaces = 2
        Me.NumericUpDown70.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.NumericUpDown70, "NumericUpDown70")
        Me.NumericUpDown70.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown70.Name = "NumericUpDown70"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown70, CType(resources.GetObject("NumericUpDown70.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown70, CType(resources.GetObject("NumericUpDown70.ShowHelp1"), Boolean))
        Me.NumericUpDown70.Value = New Decimal(New Integer() {70, 0, 0, 0})
        resources.ApplyResources(Me.Label415, "Label415")
        Me.Label415.Name = "Label415"
        Me.HelpProvider1.SetShowHelp(Me.Label415, CType(resources.GetObject("Label415.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label415, CType(resources.GetObject("Label415.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button208, "Button208")
        Me.Button208.Name = "Button208"
        Me.HelpProvider2.SetShowHelp(Me.Button208, CType(resources.GetObject("Button208.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button208, CType(resources.GetObject("Button208.ShowHelp1"), Boolean))
        Me.Button208.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.NumericUpDown69, "NumericUpDown69")
        Me.NumericUpDown69.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown69.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDown69.Name = "NumericUpDown69"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown69, CType(resources.GetObject("NumericUpDown69.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown69, CType(resources.GetObject("NumericUpDown69.ShowHelp1"), Boolean))
        Me.NumericUpDown69.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.Button205, "Button205")
        Me.Button205.Name = "Button205"
        Me.HelpProvider2.SetShowHelp(Me.Button205, CType(resources.GetObject("Button205.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button205, CType(resources.GetObject("Button205.ShowHelp1"), Boolean))
        Me.Button205.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button161, "Button161")
        Me.Button161.Name = "Button161"
        Me.HelpProvider2.SetShowHelp(Me.Button161, CType(resources.GetObject("Button161.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button161, CType(resources.GetObject("Button161.ShowHelp1"), Boolean))
        Me.Button161.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button158, "Button158")
        Me.Button158.Name = "Button158"
        Me.HelpProvider2.SetShowHelp(Me.Button158, CType(resources.GetObject("Button158.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button158, CType(resources.GetObject("Button158.ShowHelp1"), Boolean))
        Me.Button158.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button156, "Button156")
        Me.Button156.Name = "Button156"
        Me.HelpProvider2.SetShowHelp(Me.Button156, CType(resources.GetObject("Button156.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button156, CType(resources.GetObject("Button156.ShowHelp1"), Boolean))
        Me.Button156.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button159, "Button159")
        Me.Button159.Name = "Button159"
        Me.HelpProvider2.SetShowHelp(Me.Button159, CType(resources.GetObject("Button159.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button159, CType(resources.GetObject("Button159.ShowHelp1"), Boolean))
        Me.Button159.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button160, "Button160")
        Me.Button160.Name = "Button160"
        Me.HelpProvider2.SetShowHelp(Me.Button160, CType(resources.GetObject("Button160.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button160, CType(resources.GetObject("Button160.ShowHelp1"), Boolean))
        Me.Button160.UseVisualStyleBackColor = True
        Me.NumericUpDown47.DecimalPlaces = 2
        Me.NumericUpDown47.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.NumericUpDown47, "NumericUpDown47")
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown47, CType(resources.GetObject("NumericUpDown47.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown47, CType(resources.GetObject("NumericUpDown47.ShowHelp1"), Boolean))
        Me.NumericUpDown48.DecimalPlaces = 2
        Me.NumericUpDown48.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        resources.ApplyResources(Me.NumericUpDown48, "NumericUpDown48")
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown48, CType(resources.GetObject("NumericUpDown48.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown48, CType(resources.GetObject("NumericUpDown48.ShowHelp1"), Boolean))
        Me.NumericUpDown48.Value = New Decimal(New Integer() {70, 0, 0, 0})
        Me.TabPage11.BackgroundImage = My.Resources.Resources.tlo_dosers66
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.Controls.Add(Me.DataGridView1)
        Me.TabPage11.Controls.Add(Me.Button172)
        Me.TabPage11.Controls.Add(Me.CheckBox143)
        Me.TabPage11.Controls.Add(Me.Button200)
        Me.TabPage11.Controls.Add(Me.Chart1)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.White
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.Column1, Me.Column2, Me.Column3, Me.Column7, Me.Column4, Me.Column6, Me.Column9, Me.Column10, Me.Column11, Me.Column5, Me.Column12})
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ControlDarkDark
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        resources.ApplyResources(Me.Column12, "Column12")
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        resources.ApplyResources(Me.Button172, "Button172")
        Me.Button172.Name = "Button172"
        Me.HelpProvider2.SetShowHelp(Me.Button172, CType(resources.GetObject("Button172.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button172, CType(resources.GetObject("Button172.ShowHelp1"), Boolean))
        Me.Button172.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox143, "CheckBox143")
        Me.CheckBox143.Name = "CheckBox143"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox143, CType(resources.GetObject("CheckBox143.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox143, CType(resources.GetObject("CheckBox143.ShowHelp1"), Boolean))
        Me.CheckBox143.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button200, "Button200")
        Me.Button200.Name = "Button200"
        Me.HelpProvider2.SetShowHelp(Me.Button200, CType(resources.GetObject("Button200.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button200, CType(resources.GetObject("Button200.ShowHelp1"), Boolean))
        Me.Button200.UseVisualStyleBackColor = True
        Me.Chart1.BackColor = System.Drawing.Color.Transparent
        ChartArea13.AxisX.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea13.AxisY.MinorGrid.Enabled = True
        ChartArea13.AxisY.MinorGrid.LineColor = System.Drawing.Color.LightGray
        ChartArea13.BackColor = System.Drawing.Color.Transparent
        ChartArea13.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea13)
        Legend13.BackColor = System.Drawing.Color.Transparent
        Legend13.DockedToChartArea = "ChartArea1"
        Legend13.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend13.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend13)
        resources.ApplyResources(Me.Chart1, "Chart1")
        Me.Chart1.Name = "Chart1"
        Series25.BorderWidth = 2
        Series25.ChartArea = "ChartArea1"
        Series25.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series25.Color = System.Drawing.Color.LightSkyBlue
        Series25.Legend = "Legend1"
        Series25.MarkerColor = System.Drawing.Color.MediumBlue
        Series25.MarkerSize = 6
        Series25.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series25.Name = "dKH"
        Series26.BorderWidth = 2
        Series26.ChartArea = "ChartArea1"
        Series26.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series26.Color = System.Drawing.Color.Red
        Series26.Legend = "Legend1"
        Series26.MarkerBorderWidth = 3
        Series26.MarkerColor = System.Drawing.Color.Red
        Series26.MarkerSize = 6
        Series26.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series26.Name = "RefdKH"
        Me.Chart1.Series.Add(Series25)
        Me.Chart1.Series.Add(Series26)
        Title13.Name = "Alkalinity"
        Title13.Text = "Alkalinity"
        Me.Chart1.Titles.Add(Title13)
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.BackgroundImage = My.Resources.Resources.tlo_dosers66
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Controls.Add(Me.lstIP)
        Me.TabPage9.Controls.Add(Me.btnIP)
        Me.TabPage9.Controls.Add(Me.txtIP)
        Me.TabPage9.Controls.Add(Me.ListView1)
        Me.TabPage9.Controls.Add(Me.Button216)
        Me.TabPage9.Controls.Add(Me.Label412)
        Me.TabPage9.Controls.Add(Me.NumericUpDown65)
        Me.TabPage9.Controls.Add(Me.Button204)
        Me.TabPage9.Controls.Add(Me.Label411)
        Me.TabPage9.Controls.Add(Me.Label410)
        Me.TabPage9.Controls.Add(Me.NumericUpDown64)
        Me.TabPage9.Controls.Add(Me.Label409)
        Me.TabPage9.Controls.Add(Me.NumericUpDown63)
        Me.TabPage9.Controls.Add(Me.Button203)
        Me.TabPage9.Controls.Add(Me.Button202)
        Me.TabPage9.Controls.Add(Me.Button162)
        Me.TabPage9.Controls.Add(Me.Button146)
        Me.TabPage9.Controls.Add(Me.Button145)
        Me.TabPage9.Controls.Add(Me.Button144)
        Me.TabPage9.Controls.Add(Me.Button143)
        Me.TabPage9.Controls.Add(Me.Button141)
        Me.TabPage9.Controls.Add(Me.Button142)
        Me.TabPage9.Controls.Add(Me.CheckBox103)
        Me.TabPage9.Controls.Add(Me.Button140)
        Me.TabPage9.Controls.Add(Me.Button139)
        Me.TabPage9.Controls.Add(Me.Label167)
        Me.TabPage9.Controls.Add(Me.Label166)
        Me.TabPage9.Controls.Add(Me.Button138)
        Me.TabPage9.Controls.Add(Me.NumericUpDown45)
        Me.TabPage9.Controls.Add(Me.Button137)
        Me.TabPage9.Controls.Add(Me.Button136)
        Me.TabPage9.Controls.Add(Me.GroupBox14)
        Me.TabPage9.Controls.Add(Me.GroupBox43)
        Me.TabPage9.Controls.Add(Me.GroupBox42)
        Me.TabPage9.Controls.Add(Me.GroupBox40)
        Me.TabPage9.Controls.Add(Me.GroupBox24)
        Me.TabPage9.Controls.Add(Me.GroupBox17)
        Me.TabPage9.Controls.Add(Me.Button22)
        Me.TabPage9.Controls.Add(Me.GroupBox28)
        Me.TabPage9.Controls.Add(Me.GroupBox26)
        Me.TabPage9.Name = "TabPage9"
        Me.HelpProvider2.SetShowHelp(Me.TabPage9, CType(resources.GetObject("TabPage9.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TabPage9, CType(resources.GetObject("TabPage9.ShowHelp1"), Boolean))
        Me.lstIP.FormattingEnabled = True
        resources.ApplyResources(Me.lstIP, "lstIP")
        Me.lstIP.Name = "lstIP"
        resources.ApplyResources(Me.btnIP, "btnIP")
        Me.btnIP.Name = "btnIP"
        Me.btnIP.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.txtIP, "txtIP")
        Me.txtIP.Name = "txtIP"
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        resources.ApplyResources(Me.ListView1, "ListView1")
        Me.ListView1.Name = "ListView1"
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        resources.ApplyResources(Me.Button216, "Button216")
        Me.Button216.Name = "Button216"
        Me.HelpProvider2.SetShowHelp(Me.Button216, CType(resources.GetObject("Button216.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button216, CType(resources.GetObject("Button216.ShowHelp1"), Boolean))
        Me.Button216.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label412, "Label412")
        Me.Label412.BackColor = System.Drawing.Color.Transparent
        Me.Label412.Name = "Label412"
        Me.HelpProvider1.SetShowHelp(Me.Label412, CType(resources.GetObject("Label412.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label412, CType(resources.GetObject("Label412.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown65, "NumericUpDown65")
        Me.NumericUpDown65.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.NumericUpDown65.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown65.Name = "NumericUpDown65"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown65, CType(resources.GetObject("NumericUpDown65.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown65, CType(resources.GetObject("NumericUpDown65.ShowHelp1"), Boolean))
        Me.NumericUpDown65.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.Button204, "Button204")
        Me.Button204.Name = "Button204"
        Me.HelpProvider2.SetShowHelp(Me.Button204, CType(resources.GetObject("Button204.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button204, CType(resources.GetObject("Button204.ShowHelp1"), Boolean))
        Me.Button204.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label411, "Label411")
        Me.Label411.BackColor = System.Drawing.Color.Transparent
        Me.Label411.Name = "Label411"
        Me.HelpProvider1.SetShowHelp(Me.Label411, CType(resources.GetObject("Label411.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label411, CType(resources.GetObject("Label411.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label410, "Label410")
        Me.Label410.BackColor = System.Drawing.Color.Transparent
        Me.Label410.Name = "Label410"
        Me.HelpProvider1.SetShowHelp(Me.Label410, CType(resources.GetObject("Label410.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label410, CType(resources.GetObject("Label410.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown64, "NumericUpDown64")
        Me.NumericUpDown64.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.NumericUpDown64.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown64.Name = "NumericUpDown64"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown64, CType(resources.GetObject("NumericUpDown64.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown64, CType(resources.GetObject("NumericUpDown64.ShowHelp1"), Boolean))
        Me.NumericUpDown64.Value = New Decimal(New Integer() {30, 0, 0, 0})
        resources.ApplyResources(Me.Label409, "Label409")
        Me.Label409.BackColor = System.Drawing.Color.Transparent
        Me.Label409.Name = "Label409"
        Me.HelpProvider1.SetShowHelp(Me.Label409, CType(resources.GetObject("Label409.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label409, CType(resources.GetObject("Label409.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.NumericUpDown63, "NumericUpDown63")
        Me.NumericUpDown63.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.NumericUpDown63.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown63, CType(resources.GetObject("NumericUpDown63.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown63, CType(resources.GetObject("NumericUpDown63.ShowHelp1"), Boolean))
        Me.NumericUpDown63.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Button203, "Button203")
        Me.Button203.Name = "Button203"
        Me.HelpProvider2.SetShowHelp(Me.Button203, CType(resources.GetObject("Button203.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button203, CType(resources.GetObject("Button203.ShowHelp1"), Boolean))
        Me.Button203.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button202, "Button202")
        Me.Button202.Name = "Button202"
        Me.HelpProvider2.SetShowHelp(Me.Button202, CType(resources.GetObject("Button202.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button202, CType(resources.GetObject("Button202.ShowHelp1"), Boolean))
        Me.Button202.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button162, "Button162")
        Me.Button162.Name = "Button162"
        Me.HelpProvider2.SetShowHelp(Me.Button162, CType(resources.GetObject("Button162.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button162, CType(resources.GetObject("Button162.ShowHelp1"), Boolean))
        Me.Button162.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button146, "Button146")
        Me.Button146.Name = "Button146"
        Me.Button146.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button145, "Button145")
        Me.Button145.Name = "Button145"
        Me.Button145.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button144, "Button144")
        Me.Button144.Name = "Button144"
        Me.Button144.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button143, "Button143")
        Me.Button143.Name = "Button143"
        Me.HelpProvider2.SetShowHelp(Me.Button143, CType(resources.GetObject("Button143.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button143, CType(resources.GetObject("Button143.ShowHelp1"), Boolean))
        Me.Button143.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button141, "Button141")
        Me.Button141.Name = "Button141"
        Me.HelpProvider2.SetShowHelp(Me.Button141, CType(resources.GetObject("Button141.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button141, CType(resources.GetObject("Button141.ShowHelp1"), Boolean))
        Me.Button141.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button142, "Button142")
        Me.Button142.Name = "Button142"
        Me.HelpProvider2.SetShowHelp(Me.Button142, CType(resources.GetObject("Button142.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button142, CType(resources.GetObject("Button142.ShowHelp1"), Boolean))
        Me.Button142.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox103, "CheckBox103")
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button140, "Button140")
        Me.Button140.Name = "Button140"
        Me.HelpProvider2.SetShowHelp(Me.Button140, CType(resources.GetObject("Button140.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button140, CType(resources.GetObject("Button140.ShowHelp1"), Boolean))
        Me.Button140.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button139, "Button139")
        Me.Button139.Name = "Button139"
        Me.HelpProvider2.SetShowHelp(Me.Button139, CType(resources.GetObject("Button139.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button139, CType(resources.GetObject("Button139.ShowHelp1"), Boolean))
        Me.Button139.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label167, "Label167")
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Name = "Label167"
        Me.HelpProvider1.SetShowHelp(Me.Label167, CType(resources.GetObject("Label167.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label167, CType(resources.GetObject("Label167.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Name = "Label166"
        Me.HelpProvider1.SetShowHelp(Me.Label166, CType(resources.GetObject("Label166.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label166, CType(resources.GetObject("Label166.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button138, "Button138")
        Me.Button138.Name = "Button138"
        Me.HelpProvider2.SetShowHelp(Me.Button138, CType(resources.GetObject("Button138.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button138, CType(resources.GetObject("Button138.ShowHelp1"), Boolean))
        Me.Button138.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.NumericUpDown45, "NumericUpDown45")
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.NumericUpDown45.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown45, CType(resources.GetObject("NumericUpDown45.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown45, CType(resources.GetObject("NumericUpDown45.ShowHelp1"), Boolean))
        Me.NumericUpDown45.Value = New Decimal(New Integer() {100, 0, 0, 0})
        resources.ApplyResources(Me.Button137, "Button137")
        Me.Button137.Name = "Button137"
        Me.HelpProvider2.SetShowHelp(Me.Button137, CType(resources.GetObject("Button137.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button137, CType(resources.GetObject("Button137.ShowHelp1"), Boolean))
        Me.Button137.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button136, "Button136")
        Me.Button136.Name = "Button136"
        Me.HelpProvider2.SetShowHelp(Me.Button136, CType(resources.GetObject("Button136.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button136, CType(resources.GetObject("Button136.ShowHelp1"), Boolean))
        Me.Button136.UseVisualStyleBackColor = True
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.ComboBox44)
        Me.GroupBox14.Controls.Add(Me.Button131)
        Me.GroupBox14.Controls.Add(Me.Button134)
        Me.GroupBox14.Controls.Add(Me.Label13)
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Name = "GroupBox14"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox14, CType(resources.GetObject("GroupBox14.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox14, CType(resources.GetObject("GroupBox14.ShowHelp1"), Boolean))
        Me.GroupBox14.TabStop = False
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {resources.GetString("ComboBox44.Items"), resources.GetString("ComboBox44.Items1"), resources.GetString("ComboBox44.Items2")})
        resources.ApplyResources(Me.ComboBox44, "ComboBox44")
        Me.ComboBox44.Name = "ComboBox44"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox44, CType(resources.GetObject("ComboBox44.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox44, CType(resources.GetObject("ComboBox44.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button131, "Button131")
        Me.Button131.Name = "Button131"
        Me.HelpProvider2.SetShowHelp(Me.Button131, CType(resources.GetObject("Button131.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button131, CType(resources.GetObject("Button131.ShowHelp1"), Boolean))
        Me.Button131.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button134, "Button134")
        Me.Button134.Name = "Button134"
        Me.HelpProvider2.SetShowHelp(Me.Button134, CType(resources.GetObject("Button134.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button134, CType(resources.GetObject("Button134.ShowHelp1"), Boolean))
        Me.Button134.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        Me.HelpProvider1.SetShowHelp(Me.Label13, CType(resources.GetObject("Label13.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label13, CType(resources.GetObject("Label13.ShowHelp1"), Boolean))
        Me.GroupBox43.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox43.Controls.Add(Me.NumericUpDown42)
        Me.GroupBox43.Controls.Add(Me.Button129)
        Me.GroupBox43.Controls.Add(Me.TextBox22)
        resources.ApplyResources(Me.GroupBox43, "GroupBox43")
        Me.GroupBox43.Name = "GroupBox43"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox43, CType(resources.GetObject("GroupBox43.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox43, CType(resources.GetObject("GroupBox43.ShowHelp1"), Boolean))
        Me.GroupBox43.TabStop = False
        resources.ApplyResources(Me.NumericUpDown42, "NumericUpDown42")
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.HelpProvider1.SetShowHelp(Me.NumericUpDown42, CType(resources.GetObject("NumericUpDown42.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.NumericUpDown42, CType(resources.GetObject("NumericUpDown42.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button129, "Button129")
        Me.Button129.Name = "Button129"
        Me.HelpProvider2.SetShowHelp(Me.Button129, CType(resources.GetObject("Button129.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button129, CType(resources.GetObject("Button129.ShowHelp1"), Boolean))
        Me.Button129.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox22, "TextBox22")
        Me.TextBox22.Name = "TextBox22"
        Me.HelpProvider1.SetShowHelp(Me.TextBox22, CType(resources.GetObject("TextBox22.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox22, CType(resources.GetObject("TextBox22.ShowHelp1"), Boolean))
        Me.GroupBox42.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox42.Controls.Add(Me.Label326)
        Me.GroupBox42.Controls.Add(Me.Button123)
        Me.GroupBox42.Controls.Add(Me.Button122)
        Me.GroupBox42.Controls.Add(Me.DateTimePicker36)
        resources.ApplyResources(Me.GroupBox42, "GroupBox42")
        Me.GroupBox42.Name = "GroupBox42"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox42, CType(resources.GetObject("GroupBox42.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox42, CType(resources.GetObject("GroupBox42.ShowHelp1"), Boolean))
        Me.GroupBox42.TabStop = False
        resources.ApplyResources(Me.Label326, "Label326")
        Me.Label326.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label326.Name = "Label326"
        Me.HelpProvider1.SetShowHelp(Me.Label326, CType(resources.GetObject("Label326.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label326, CType(resources.GetObject("Label326.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.Button123, "Button123")
        Me.Button123.Name = "Button123"
        Me.HelpProvider2.SetShowHelp(Me.Button123, CType(resources.GetObject("Button123.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button123, CType(resources.GetObject("Button123.ShowHelp1"), Boolean))
        Me.Button123.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button122, "Button122")
        Me.Button122.Name = "Button122"
        Me.HelpProvider2.SetShowHelp(Me.Button122, CType(resources.GetObject("Button122.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button122, CType(resources.GetObject("Button122.ShowHelp1"), Boolean))
        Me.Button122.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.DateTimePicker36, "DateTimePicker36")
        Me.DateTimePicker36.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker36.Name = "DateTimePicker36"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker36, CType(resources.GetObject("DateTimePicker36.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker36, CType(resources.GetObject("DateTimePicker36.ShowHelp1"), Boolean))
        Me.DateTimePicker36.ShowUpDown = True
        Me.DateTimePicker36.Value = New Date(2014, 10, 6, 0, 0, 0, 0)
        Me.GroupBox40.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox40.Controls.Add(Me.Button115)
        Me.GroupBox40.Controls.Add(Me.Label320)
        Me.GroupBox40.Controls.Add(Me.ComboBox41)
        resources.ApplyResources(Me.GroupBox40, "GroupBox40")
        Me.GroupBox40.Name = "GroupBox40"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox40, CType(resources.GetObject("GroupBox40.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox40, CType(resources.GetObject("GroupBox40.ShowHelp1"), Boolean))
        Me.GroupBox40.TabStop = False
        resources.ApplyResources(Me.Button115, "Button115")
        Me.Button115.Name = "Button115"
        Me.HelpProvider2.SetShowHelp(Me.Button115, CType(resources.GetObject("Button115.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button115, CType(resources.GetObject("Button115.ShowHelp1"), Boolean))
        Me.Button115.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label320, "Label320")
        Me.Label320.Name = "Label320"
        Me.HelpProvider1.SetShowHelp(Me.Label320, CType(resources.GetObject("Label320.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label320, CType(resources.GetObject("Label320.ShowHelp1"), Boolean))
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {resources.GetString("ComboBox41.Items"), resources.GetString("ComboBox41.Items1")})
        resources.ApplyResources(Me.ComboBox41, "ComboBox41")
        Me.ComboBox41.Name = "ComboBox41"
        Me.HelpProvider1.SetShowHelp(Me.ComboBox41, CType(resources.GetObject("ComboBox41.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ComboBox41, CType(resources.GetObject("ComboBox41.ShowHelp1"), Boolean))
        Me.GroupBox24.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox24.Controls.Add(Me.PictureBox9)
        Me.GroupBox24.Controls.Add(Me.Button5)
        Me.GroupBox24.Controls.Add(Me.CheckBox4)
        Me.GroupBox24.Controls.Add(Me.DateTimePicker4)
        Me.GroupBox24.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox24.Controls.Add(Me.CheckBox59)
        resources.ApplyResources(Me.GroupBox24, "GroupBox24")
        Me.GroupBox24.Name = "GroupBox24"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox24, CType(resources.GetObject("GroupBox24.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox24, CType(resources.GetObject("GroupBox24.ShowHelp1"), Boolean))
        Me.GroupBox24.TabStop = False
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox9, CType(resources.GetObject("PictureBox9.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox9, CType(resources.GetObject("PictureBox9.ShowHelp1"), Boolean))
        Me.PictureBox9.TabStop = False
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.HelpProvider2.SetShowHelp(Me.Button5, CType(resources.GetObject("Button5.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button5, CType(resources.GetObject("Button5.ShowHelp1"), Boolean))
        Me.Button5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.DateTimePicker4, "DateTimePicker4")
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker4, CType(resources.GetObject("DateTimePicker4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker4, CType(resources.GetObject("DateTimePicker4.ShowHelp1"), Boolean))
        Me.DateTimePicker4.Value = New Date(2013, 12, 3, 0, 0, 0, 0)
        resources.ApplyResources(Me.DateTimePicker3, "DateTimePicker3")
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.HelpProvider1.SetShowHelp(Me.DateTimePicker3, CType(resources.GetObject("DateTimePicker3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.DateTimePicker3, CType(resources.GetObject("DateTimePicker3.ShowHelp1"), Boolean))
        Me.DateTimePicker3.ShowUpDown = True
        Me.DateTimePicker3.Value = New Date(2009, 9, 30, 0, 0, 0, 0)
        resources.ApplyResources(Me.CheckBox59, "CheckBox59")
        Me.CheckBox59.Name = "CheckBox59"
        Me.HelpProvider2.SetShowHelp(Me.CheckBox59, CType(resources.GetObject("CheckBox59.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.CheckBox59, CType(resources.GetObject("CheckBox59.ShowHelp1"), Boolean))
        Me.CheckBox59.UseVisualStyleBackColor = True
        Me.GroupBox17.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox17.Controls.Add(Me.Button88)
        Me.GroupBox17.Controls.Add(Me.GroupBox23)
        Me.GroupBox17.Controls.Add(Me.Label297)
        Me.GroupBox17.Controls.Add(Me.Button86)
        Me.GroupBox17.Controls.Add(Me.Button84)
        Me.GroupBox17.Controls.Add(Me.Button85)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox17, CType(resources.GetObject("GroupBox17.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.GroupBox17, CType(resources.GetObject("GroupBox17.ShowHelp1"), Boolean))
        Me.GroupBox17.TabStop = False
        resources.ApplyResources(Me.Button88, "Button88")
        Me.Button88.Name = "Button88"
        Me.HelpProvider2.SetShowHelp(Me.Button88, CType(resources.GetObject("Button88.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Button88, CType(resources.GetObject("Button88.ShowHelp1"), Boolean))
        Me.Button88.UseVisualStyleBackColor = True
        Me.GroupBox23.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox23.Controls.Add(Me.Label309)
        Me.GroupBox23.Controls.Add(Me.Label308)
        Me.GroupBox23.Controls.Add(Me.Label299)
    End Sub

End Class

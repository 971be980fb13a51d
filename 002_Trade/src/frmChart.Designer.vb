<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChart
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChart))
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.btnChart = New System.Windows.Forms.Button()
        Me.Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.rdEMA = New System.Windows.Forms.RadioButton()
        Me.rdMA = New System.Windows.Forms.RadioButton()
        Me.lbl01 = New System.Windows.Forms.Label()
        Me.txtPriceDateTo = New System.Windows.Forms.DateTimePicker()
        Me.txtPriceDateFrom = New System.Windows.Forms.DateTimePicker()
        Me.lblMA = New System.Windows.Forms.Label()
        Me.txtMA = New System.Windows.Forms.NumericUpDown()
        Me.btnSaveScreen = New System.Windows.Forms.Button()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDescription.ForeColor = System.Drawing.Color.Snow
        Me.lblDescription.Location = New System.Drawing.Point(416, 549)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(135, 11)
        Me.lblDescription.TabIndex = 74
        Me.lblDescription.Text = "★スタート　×ゴール"
        '
        'btnChart
        '
        Me.btnChart.BackColor = System.Drawing.Color.DeepPink
        Me.btnChart.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btnChart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.HotPink
        Me.btnChart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChart.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnChart.ForeColor = System.Drawing.Color.White
        Me.btnChart.Location = New System.Drawing.Point(657, 541)
        Me.btnChart.Name = "btnChart"
        Me.btnChart.Size = New System.Drawing.Size(101, 26)
        Me.btnChart.TabIndex = 0
        Me.btnChart.TabStop = False
        Me.btnChart.Text = "株　　探"
        Me.btnChart.UseVisualStyleBackColor = False
        '
        'Chart
        '
        Me.Chart.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(50, Byte), Integer))
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX.LabelStyle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisX.LabelStyle.Format = "0.0"
        ChartArea1.AxisX.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisX.MajorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisX.Title = "出来高率(％)"
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisX2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea1.AxisX2.LabelStyle.Enabled = False
        ChartArea1.AxisX2.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisX2.MajorGrid.Enabled = False
        ChartArea1.AxisX2.MajorTickMark.Enabled = False
        ChartArea1.AxisY.IsLabelAutoFit = False
        ChartArea1.AxisY.LabelStyle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY.LabelStyle.Format = "0.0"
        ChartArea1.AxisY.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.MajorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Rotated270
        ChartArea1.AxisY.Title = "時価総額(10億)"
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea1.AxisY2.LabelStyle.Enabled = False
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.AxisY2.MajorGrid.Enabled = False
        ChartArea1.AxisY2.MajorTickMark.Enabled = False
        ChartArea1.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(50, Byte), Integer))
        ChartArea1.InnerPlotPosition.Auto = False
        ChartArea1.InnerPlotPosition.Height = 90.0!
        ChartArea1.InnerPlotPosition.Width = 80.0!
        ChartArea1.InnerPlotPosition.X = 5.0!
        ChartArea1.Name = "ChartArea1"
        Me.Chart.ChartAreas.Add(ChartArea1)
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.Chart.Legends.Add(Legend1)
        Me.Chart.Location = New System.Drawing.Point(25, 10)
        Me.Chart.Name = "Chart"
        Me.Chart.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Grayscale
        Series1.ChartArea = "ChartArea1"
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.Chart.Series.Add(Series1)
        Me.Chart.Size = New System.Drawing.Size(583, 530)
        Me.Chart.TabIndex = 2
        Me.Chart.Text = "逆ウォッチ"
        '
        'rdEMA
        '
        Me.rdEMA.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdEMA.BackColor = System.Drawing.Color.DarkGray
        Me.rdEMA.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.rdEMA.FlatAppearance.CheckedBackColor = System.Drawing.Color.DeepPink
        Me.rdEMA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.HotPink
        Me.rdEMA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdEMA.ForeColor = System.Drawing.Color.White
        Me.rdEMA.Location = New System.Drawing.Point(796, 204)
        Me.rdEMA.Name = "rdEMA"
        Me.rdEMA.Size = New System.Drawing.Size(70, 26)
        Me.rdEMA.TabIndex = 97
        Me.rdEMA.TabStop = True
        Me.rdEMA.Text = "EMA"
        Me.rdEMA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdEMA.UseVisualStyleBackColor = False
        '
        'rdMA
        '
        Me.rdMA.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdMA.BackColor = System.Drawing.Color.DarkGray
        Me.rdMA.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.rdMA.FlatAppearance.CheckedBackColor = System.Drawing.Color.DeepPink
        Me.rdMA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.HotPink
        Me.rdMA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdMA.ForeColor = System.Drawing.Color.White
        Me.rdMA.Location = New System.Drawing.Point(718, 204)
        Me.rdMA.Name = "rdMA"
        Me.rdMA.Size = New System.Drawing.Size(70, 26)
        Me.rdMA.TabIndex = 96
        Me.rdMA.TabStop = True
        Me.rdMA.Text = "MA"
        Me.rdMA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdMA.UseVisualStyleBackColor = False
        '
        'lbl01
        '
        Me.lbl01.AutoSize = True
        Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.DarkGray
        Me.lbl01.Location = New System.Drawing.Point(691, 124)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(21, 13)
        Me.lbl01.TabIndex = 95
        Me.lbl01.Text = "～"
        '
        'txtPriceDateTo
        '
        Me.txtPriceDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtPriceDateTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPriceDateTo.Location = New System.Drawing.Point(718, 120)
        Me.txtPriceDateTo.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.txtPriceDateTo.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.txtPriceDateTo.Name = "txtPriceDateTo"
        Me.txtPriceDateTo.Size = New System.Drawing.Size(148, 19)
        Me.txtPriceDateTo.TabIndex = 92
        '
        'txtPriceDateFrom
        '
        Me.txtPriceDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtPriceDateFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPriceDateFrom.Location = New System.Drawing.Point(626, 95)
        Me.txtPriceDateFrom.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.txtPriceDateFrom.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.txtPriceDateFrom.Name = "txtPriceDateFrom"
        Me.txtPriceDateFrom.Size = New System.Drawing.Size(148, 19)
        Me.txtPriceDateFrom.TabIndex = 91
        '
        'lblMA
        '
        Me.lblMA.AutoSize = True
        Me.lblMA.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMA.ForeColor = System.Drawing.Color.DarkGray
        Me.lblMA.Location = New System.Drawing.Point(785, 167)
        Me.lblMA.Name = "lblMA"
        Me.lblMA.Size = New System.Drawing.Size(21, 13)
        Me.lblMA.TabIndex = 94
        Me.lblMA.Text = "MA"
        '
        'txtMA
        '
        Me.txtMA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMA.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMA.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtMA.Location = New System.Drawing.Point(718, 162)
        Me.txtMA.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtMA.Name = "txtMA"
        Me.txtMA.Size = New System.Drawing.Size(61, 23)
        Me.txtMA.TabIndex = 93
        Me.txtMA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMA.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'btnSaveScreen
        '
        Me.btnSaveScreen.BackColor = System.Drawing.Color.DeepPink
        Me.btnSaveScreen.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.btnSaveScreen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.HotPink
        Me.btnSaveScreen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveScreen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSaveScreen.ForeColor = System.Drawing.Color.White
        Me.btnSaveScreen.Location = New System.Drawing.Point(769, 541)
        Me.btnSaveScreen.Name = "btnSaveScreen"
        Me.btnSaveScreen.Size = New System.Drawing.Size(101, 26)
        Me.btnSaveScreen.TabIndex = 107
        Me.btnSaveScreen.Text = "画面保存"
        Me.btnSaveScreen.UseVisualStyleBackColor = False
        '
        'frmChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(884, 581)
        Me.Controls.Add(Me.btnChart)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.btnSaveScreen)
        Me.Controls.Add(Me.rdEMA)
        Me.Controls.Add(Me.rdMA)
        Me.Controls.Add(Me.lbl01)
        Me.Controls.Add(Me.txtPriceDateTo)
        Me.Controls.Add(Me.txtPriceDateFrom)
        Me.Controls.Add(Me.lblMA)
        Me.Controls.Add(Me.txtMA)
        Me.Controls.Add(Me.Chart)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmChart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "---TITLE"
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents btnChart As System.Windows.Forms.Button
    Friend WithEvents Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents rdEMA As System.Windows.Forms.RadioButton
    Friend WithEvents rdMA As System.Windows.Forms.RadioButton
    Friend WithEvents lbl01 As System.Windows.Forms.Label
    Friend WithEvents txtPriceDateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtPriceDateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblMA As System.Windows.Forms.Label
    Friend WithEvents txtMA As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnSaveScreen As System.Windows.Forms.Button
End Class

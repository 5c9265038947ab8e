<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.bttnClearTable = New System.Windows.Forms.Button()
        Me.bttnCopy = New System.Windows.Forms.Button()
        Me.bttnCalculate = New System.Windows.Forms.Button()
        Me.txtValues = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblRepeat = New System.Windows.Forms.Label()
        Me.chkRepeat = New System.Windows.Forms.CheckBox()
        Me.numboxRepeat = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numboxAngle = New System.Windows.Forms.NumericUpDown()
        Me.numboxPeak = New System.Windows.Forms.NumericUpDown()
        Me.numboxNumber = New System.Windows.Forms.NumericUpDown()
        Me.bttnClearGraph = New System.Windows.Forms.Button()
        Me.SineChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.bttnAbout = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numboxOffset = New System.Windows.Forms.NumericUpDown()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.imgH1 = New System.Windows.Forms.PictureBox()
        Me.imgH2 = New System.Windows.Forms.PictureBox()
        Me.imgH3 = New System.Windows.Forms.PictureBox()
        Me.imgH4 = New System.Windows.Forms.PictureBox()
        Me.imgH5 = New System.Windows.Forms.PictureBox()
        Me.imgH6 = New System.Windows.Forms.PictureBox()
        CType(Me.numboxRepeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numboxAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numboxPeak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numboxNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SineChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numboxOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgH3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgH4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgH5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgH6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bttnClearTable
        '
        Me.bttnClearTable.Location = New System.Drawing.Point(328, 60)
        Me.bttnClearTable.Name = "bttnClearTable"
        Me.bttnClearTable.Size = New System.Drawing.Size(132, 23)
        Me.bttnClearTable.TabIndex = 28
        Me.bttnClearTable.Text = "Clear Table"
        Me.bttnClearTable.UseVisualStyleBackColor = True
        '
        'bttnCopy
        '
        Me.bttnCopy.Location = New System.Drawing.Point(328, 34)
        Me.bttnCopy.Name = "bttnCopy"
        Me.bttnCopy.Size = New System.Drawing.Size(132, 23)
        Me.bttnCopy.TabIndex = 27
        Me.bttnCopy.Text = "Copy Table"
        Me.ToolTip1.SetToolTip(Me.bttnCopy, "Copy the sine table to clipboard")
        Me.bttnCopy.UseVisualStyleBackColor = True
        '
        'bttnCalculate
        '
        Me.bttnCalculate.Location = New System.Drawing.Point(328, 8)
        Me.bttnCalculate.Name = "bttnCalculate"
        Me.bttnCalculate.Size = New System.Drawing.Size(132, 23)
        Me.bttnCalculate.TabIndex = 26
        Me.bttnCalculate.Text = "Calculate"
        Me.ToolTip1.SetToolTip(Me.bttnCalculate, "Generate sine table and draw corresponding graph")
        Me.bttnCalculate.UseVisualStyleBackColor = True
        '
        'txtValues
        '
        Me.txtValues.Location = New System.Drawing.Point(15, 170)
        Me.txtValues.Multiline = True
        Me.txtValues.Name = "txtValues"
        Me.txtValues.ReadOnly = True
        Me.txtValues.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtValues.Size = New System.Drawing.Size(445, 330)
        Me.txtValues.TabIndex = 25
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(211, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "(degrees)"
        '
        'lblRepeat
        '
        Me.lblRepeat.AutoSize = True
        Me.lblRepeat.Enabled = False
        Me.lblRepeat.Location = New System.Drawing.Point(15, 116)
        Me.lblRepeat.Name = "lblRepeat"
        Me.lblRepeat.Size = New System.Drawing.Size(69, 13)
        Me.lblRepeat.TabIndex = 23
        Me.lblRepeat.Text = "Repeat times"
        '
        'chkRepeat
        '
        Me.chkRepeat.AutoSize = True
        Me.chkRepeat.Location = New System.Drawing.Point(15, 96)
        Me.chkRepeat.Name = "chkRepeat"
        Me.chkRepeat.Size = New System.Drawing.Size(67, 17)
        Me.chkRepeat.TabIndex = 22
        Me.chkRepeat.Text = "Repeat?"
        Me.ToolTip1.SetToolTip(Me.chkRepeat, "Should the same set of values be repeated?")
        Me.chkRepeat.UseVisualStyleBackColor = True
        '
        'numboxRepeat
        '
        Me.numboxRepeat.Enabled = False
        Me.numboxRepeat.Location = New System.Drawing.Point(119, 114)
        Me.numboxRepeat.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numboxRepeat.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numboxRepeat.Name = "numboxRepeat"
        Me.numboxRepeat.Size = New System.Drawing.Size(86, 20)
        Me.numboxRepeat.TabIndex = 21
        Me.numboxRepeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.numboxRepeat, "Number of times same set of values is repeated")
        Me.numboxRepeat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Total Angle"
        Me.ToolTip1.SetToolTip(Me.Label3, "Total angle represented by the sine table")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Peak Value"
        Me.ToolTip1.SetToolTip(Me.Label2, "Peak value of the sine table - the constant to which each sine value is multiplie" & _
        "d")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "No. of Table Entries"
        Me.ToolTip1.SetToolTip(Me.Label1, "Greater entries produce a cleaner smoother wave but take more space")
        '
        'numboxAngle
        '
        Me.numboxAngle.Location = New System.Drawing.Point(119, 68)
        Me.numboxAngle.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.numboxAngle.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numboxAngle.Name = "numboxAngle"
        Me.numboxAngle.Size = New System.Drawing.Size(86, 20)
        Me.numboxAngle.TabIndex = 17
        Me.numboxAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.numboxAngle, "Total angle represented by the sine table")
        Me.numboxAngle.Value = New Decimal(New Integer() {180, 0, 0, 0})
        '
        'numboxPeak
        '
        Me.numboxPeak.Location = New System.Drawing.Point(119, 42)
        Me.numboxPeak.Maximum = New Decimal(New Integer() {655350, 0, 0, 0})
        Me.numboxPeak.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numboxPeak.Name = "numboxPeak"
        Me.numboxPeak.Size = New System.Drawing.Size(86, 20)
        Me.numboxPeak.TabIndex = 16
        Me.numboxPeak.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.numboxPeak, "Peak value of the sine table - the constant to which each sine value is multiplie" & _
        "d")
        Me.numboxPeak.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'numboxNumber
        '
        Me.numboxNumber.Location = New System.Drawing.Point(119, 16)
        Me.numboxNumber.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.numboxNumber.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numboxNumber.Name = "numboxNumber"
        Me.numboxNumber.Size = New System.Drawing.Size(86, 20)
        Me.numboxNumber.TabIndex = 15
        Me.numboxNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.numboxNumber, "Greater entries produce a cleaner smoother wave but take more space")
        Me.numboxNumber.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'bttnClearGraph
        '
        Me.bttnClearGraph.Location = New System.Drawing.Point(328, 87)
        Me.bttnClearGraph.Name = "bttnClearGraph"
        Me.bttnClearGraph.Size = New System.Drawing.Size(132, 21)
        Me.bttnClearGraph.TabIndex = 30
        Me.bttnClearGraph.Text = "Clear Graph Area"
        Me.bttnClearGraph.UseVisualStyleBackColor = True
        '
        'SineChart
        '
        ChartArea1.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisX.IsMarginVisible = False
        ChartArea1.AxisX.Title = "Table Index (starts from 1)"
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.Title = "Value"
        ChartArea1.Name = "ChartArea1"
        Me.SineChart.ChartAreas.Add(ChartArea1)
        Me.SineChart.Location = New System.Drawing.Point(491, 18)
        Me.SineChart.Name = "SineChart"
        Series1.BorderWidth = 3
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Name = "Series1"
        Me.SineChart.Series.Add(Series1)
        Me.SineChart.Size = New System.Drawing.Size(494, 481)
        Me.SineChart.TabIndex = 31
        Me.SineChart.Text = "Sine Chart"
        Title1.Name = "Title1"
        Title1.Text = "Generated Sine Wave"
        Me.SineChart.Titles.Add(Title1)
        '
        'bttnAbout
        '
        Me.bttnAbout.Location = New System.Drawing.Point(328, 111)
        Me.bttnAbout.Name = "bttnAbout"
        Me.bttnAbout.Size = New System.Drawing.Size(132, 21)
        Me.bttnAbout.TabIndex = 32
        Me.bttnAbout.Text = "About"
        Me.bttnAbout.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Offset"
        '
        'numboxOffset
        '
        Me.numboxOffset.Location = New System.Drawing.Point(119, 141)
        Me.numboxOffset.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numboxOffset.Name = "numboxOffset"
        Me.numboxOffset.Size = New System.Drawing.Size(86, 20)
        Me.numboxOffset.TabIndex = 34
        Me.numboxOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.numboxOffset, "The numeric constant that each table entry is added to")
        '
        'imgH1
        '
        Me.imgH1.Image = CType(resources.GetObject("imgH1.Image"), System.Drawing.Image)
        Me.imgH1.Location = New System.Drawing.Point(211, 16)
        Me.imgH1.Name = "imgH1"
        Me.imgH1.Size = New System.Drawing.Size(23, 20)
        Me.imgH1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgH1.TabIndex = 35
        Me.imgH1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgH1, "Greater entries produce a cleaner smoother wave but take more space")
        '
        'imgH2
        '
        Me.imgH2.Image = CType(resources.GetObject("imgH2.Image"), System.Drawing.Image)
        Me.imgH2.Location = New System.Drawing.Point(211, 42)
        Me.imgH2.Name = "imgH2"
        Me.imgH2.Size = New System.Drawing.Size(23, 20)
        Me.imgH2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgH2.TabIndex = 35
        Me.imgH2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgH2, "Peak value of the sine table - the constant to which each sine value is multiplie" & _
        "d")
        '
        'imgH3
        '
        Me.imgH3.Image = CType(resources.GetObject("imgH3.Image"), System.Drawing.Image)
        Me.imgH3.Location = New System.Drawing.Point(268, 68)
        Me.imgH3.Name = "imgH3"
        Me.imgH3.Size = New System.Drawing.Size(23, 20)
        Me.imgH3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgH3.TabIndex = 35
        Me.imgH3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgH3, "Total angle represented by the sine table")
        '
        'imgH4
        '
        Me.imgH4.Image = CType(resources.GetObject("imgH4.Image"), System.Drawing.Image)
        Me.imgH4.Location = New System.Drawing.Point(79, 94)
        Me.imgH4.Name = "imgH4"
        Me.imgH4.Size = New System.Drawing.Size(23, 19)
        Me.imgH4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgH4.TabIndex = 35
        Me.imgH4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgH4, "Should the same set of values be repeated?")
        '
        'imgH5
        '
        Me.imgH5.Image = CType(resources.GetObject("imgH5.Image"), System.Drawing.Image)
        Me.imgH5.Location = New System.Drawing.Point(211, 109)
        Me.imgH5.Name = "imgH5"
        Me.imgH5.Size = New System.Drawing.Size(23, 20)
        Me.imgH5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgH5.TabIndex = 35
        Me.imgH5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgH5, "Number of times same set of values is repeated")
        '
        'imgH6
        '
        Me.imgH6.Image = CType(resources.GetObject("imgH6.Image"), System.Drawing.Image)
        Me.imgH6.Location = New System.Drawing.Point(211, 141)
        Me.imgH6.Name = "imgH6"
        Me.imgH6.Size = New System.Drawing.Size(23, 20)
        Me.imgH6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgH6.TabIndex = 35
        Me.imgH6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgH6, "The numeric constant that each table entry is added to")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(997, 511)
        Me.Controls.Add(Me.imgH6)
        Me.Controls.Add(Me.imgH5)
        Me.Controls.Add(Me.imgH4)
        Me.Controls.Add(Me.imgH3)
        Me.Controls.Add(Me.imgH2)
        Me.Controls.Add(Me.imgH1)
        Me.Controls.Add(Me.numboxOffset)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.bttnAbout)
        Me.Controls.Add(Me.SineChart)
        Me.Controls.Add(Me.bttnClearGraph)
        Me.Controls.Add(Me.bttnClearTable)
        Me.Controls.Add(Me.bttnCopy)
        Me.Controls.Add(Me.bttnCalculate)
        Me.Controls.Add(Me.txtValues)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblRepeat)
        Me.Controls.Add(Me.chkRepeat)
        Me.Controls.Add(Me.numboxRepeat)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numboxAngle)
        Me.Controls.Add(Me.numboxPeak)
        Me.Controls.Add(Me.numboxNumber)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Smart Sine"
        CType(Me.numboxRepeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numboxAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numboxPeak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numboxNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SineChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numboxOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgH2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgH3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgH4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgH5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgH6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bttnClearTable As System.Windows.Forms.Button
    Friend WithEvents bttnCopy As System.Windows.Forms.Button
    Friend WithEvents bttnCalculate As System.Windows.Forms.Button
    Friend WithEvents txtValues As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblRepeat As System.Windows.Forms.Label
    Friend WithEvents chkRepeat As System.Windows.Forms.CheckBox
    Friend WithEvents numboxRepeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numboxAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents numboxPeak As System.Windows.Forms.NumericUpDown
    Friend WithEvents numboxNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents bttnClearGraph As System.Windows.Forms.Button
    Friend WithEvents SineChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents bttnAbout As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numboxOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents imgH1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgH2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgH3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgH4 As System.Windows.Forms.PictureBox
    Friend WithEvents imgH5 As System.Windows.Forms.PictureBox
    Friend WithEvents imgH6 As System.Windows.Forms.PictureBox

End Class

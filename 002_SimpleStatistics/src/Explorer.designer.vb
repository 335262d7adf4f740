<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Explorer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Explorer))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SelectDataFile = New System.Windows.Forms.OpenFileDialog()
        Me.ChooseData = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Variables = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.varhint = New System.Windows.Forms.Label()
        Me.Greeting = New System.Windows.Forms.Label()
        Me.chart = New System.Windows.Forms.PictureBox()
        Me.ScaleStats = New System.Windows.Forms.DataGridView()
        Me.ValidCases = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PctOfTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mean = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Median = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StdDev = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.catstats = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.second = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.third = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Varlabel = New System.Windows.Forms.Label()
        Me.VarlabelValue = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScaleStats, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.catstats, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SelectDataFile
        '
        Me.SelectDataFile.Filter = """SPSS Data Files""|*.sav"
        '
        'ChooseData
        '
        Me.ChooseData.AutoSize = True
        Me.ChooseData.Location = New System.Drawing.Point(28, 24)
        Me.ChooseData.Name = "ChooseData"
        Me.ChooseData.Size = New System.Drawing.Size(139, 23)
        Me.ChooseData.TabIndex = 0
        Me.ChooseData.Text = "Choose Data File"
        Me.ChooseData.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(210, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 17)
        Me.Label1.TabIndex = 1
        '
        'Variables
        '
        Me.Variables.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Variables.FormattingEnabled = True
        Me.Variables.HorizontalScrollbar = True
        Me.Variables.ItemHeight = 18
        Me.Variables.Location = New System.Drawing.Point(28, 103)
        Me.Variables.Name = "Variables"
        Me.Variables.Size = New System.Drawing.Size(250, 454)
        Me.Variables.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(270, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'varhint
        '
        Me.varhint.AutoSize = True
        Me.varhint.Location = New System.Drawing.Point(25, 66)
        Me.varhint.Name = "varhint"
        Me.varhint.Size = New System.Drawing.Size(51, 17)
        Me.varhint.TabIndex = 4
        Me.varhint.Text = "Label3"
        Me.varhint.Visible = False
        '
        'Greeting
        '
        Me.Greeting.AutoSize = True
        Me.Greeting.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Greeting.Location = New System.Drawing.Point(351, 103)
        Me.Greeting.Name = "Greeting"
        Me.Greeting.Size = New System.Drawing.Size(575, 250)
        Me.Greeting.TabIndex = 5
        Me.Greeting.Text = resources.GetString("Greeting.Text")
        '
        'chart
        '
        Me.chart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.chart.Location = New System.Drawing.Point(335, 182)
        Me.chart.Name = "chart"
        Me.chart.Size = New System.Drawing.Size(528, 375)
        Me.chart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.chart.TabIndex = 6
        Me.chart.TabStop = False
        Me.chart.Visible = False
        '
        'ScaleStats
        '
        Me.ScaleStats.AllowUserToAddRows = False
        Me.ScaleStats.AllowUserToDeleteRows = False
        Me.ScaleStats.BackgroundColor = System.Drawing.SystemColors.Window
        Me.ScaleStats.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ScaleStats.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ValidCases, Me.PctOfTotal, Me.Mean, Me.Median, Me.StdDev})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ScaleStats.DefaultCellStyle = DataGridViewCellStyle1
        Me.ScaleStats.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ScaleStats.Enabled = False
        Me.ScaleStats.Location = New System.Drawing.Point(335, 72)
        Me.ScaleStats.Name = "ScaleStats"
        Me.ScaleStats.ReadOnly = True
        Me.ScaleStats.RowTemplate.Height = 24
        Me.ScaleStats.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ScaleStats.Size = New System.Drawing.Size(548, 69)
        Me.ScaleStats.TabIndex = 7
        Me.ScaleStats.Visible = False
        '
        'ValidCases
        '
        Me.ValidCases.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.ValidCases.HeaderText = "Valid Cases"
        Me.ValidCases.Name = "ValidCases"
        Me.ValidCases.ReadOnly = True
        '
        'PctOfTotal
        '
        Me.PctOfTotal.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PctOfTotal.HeaderText = "Pct of Total Cases"
        Me.PctOfTotal.Name = "PctOfTotal"
        Me.PctOfTotal.ReadOnly = True
        Me.PctOfTotal.Width = 135
        '
        'Mean
        '
        Me.Mean.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Mean.HeaderText = "Mean"
        Me.Mean.Name = "Mean"
        Me.Mean.ReadOnly = True
        Me.Mean.Width = 68
        '
        'Median
        '
        Me.Median.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Median.HeaderText = "Median"
        Me.Median.Name = "Median"
        Me.Median.ReadOnly = True
        Me.Median.Width = 79
        '
        'StdDev
        '
        Me.StdDev.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.StdDev.HeaderText = "Std. Dev"
        Me.StdDev.Name = "StdDev"
        Me.StdDev.ReadOnly = True
        Me.StdDev.Width = 58
        '
        'catstats
        '
        Me.catstats.AllowUserToAddRows = False
        Me.catstats.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        Me.catstats.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.catstats.BackgroundColor = System.Drawing.SystemColors.Window
        Me.catstats.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.catstats.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.second, Me.third})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.catstats.DefaultCellStyle = DataGridViewCellStyle3
        Me.catstats.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.catstats.Enabled = False
        Me.catstats.Location = New System.Drawing.Point(332, 72)
        Me.catstats.Name = "catstats"
        Me.catstats.ReadOnly = True
        Me.catstats.RowTemplate.Height = 24
        Me.catstats.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.catstats.Size = New System.Drawing.Size(604, 104)
        Me.catstats.TabIndex = 8
        Me.catstats.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn1.HeaderText = "Valid Cases"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn2.HeaderText = "Pct of Total Cases"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn3.HeaderText = "Most Frequent Values"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 156
        '
        'second
        '
        Me.second.HeaderText = ""
        Me.second.Name = "second"
        Me.second.ReadOnly = True
        '
        'third
        '
        Me.third.HeaderText = ""
        Me.third.Name = "third"
        Me.third.ReadOnly = True
        '
        'Varlabel
        '
        Me.Varlabel.AutoSize = True
        Me.Varlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Varlabel.Location = New System.Drawing.Point(334, 49)
        Me.Varlabel.Name = "Varlabel"
        Me.Varlabel.Size = New System.Drawing.Size(64, 18)
        Me.Varlabel.TabIndex = 9
        Me.Varlabel.Text = "Variable:"
        Me.Varlabel.Visible = False
        '
        'VarlabelValue
        '
        Me.VarlabelValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VarlabelValue.Location = New System.Drawing.Point(404, 44)
        Me.VarlabelValue.Name = "VarlabelValue"
        Me.VarlabelValue.ReadOnly = True
        Me.VarlabelValue.Size = New System.Drawing.Size(535, 24)
        Me.VarlabelValue.TabIndex = 10
        Me.VarlabelValue.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(472, 572)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(311, 20)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Powered by IBM® SPSS® Statistics"
        '
        'Explorer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(964, 606)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.VarlabelValue)
        Me.Controls.Add(Me.Varlabel)
        Me.Controls.Add(Me.catstats)
        Me.Controls.Add(Me.ScaleStats)
        Me.Controls.Add(Me.chart)
        Me.Controls.Add(Me.Greeting)
        Me.Controls.Add(Me.varhint)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Variables)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ChooseData)
        Me.Name = "Explorer"
        Me.Text = "Statistical Explorer"
        CType(Me.chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScaleStats, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.catstats, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SelectDataFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ChooseData As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Variables As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents varhint As System.Windows.Forms.Label
    Friend WithEvents Greeting As System.Windows.Forms.Label
    Friend WithEvents chart As System.Windows.Forms.PictureBox
    Friend WithEvents ScaleStats As System.Windows.Forms.DataGridView
    Friend WithEvents catstats As System.Windows.Forms.DataGridView
    Friend WithEvents Varlabel As System.Windows.Forms.Label
    Friend WithEvents VarlabelValue As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents second As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents third As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValidCases As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PctOfTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mean As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Median As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StdDev As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class

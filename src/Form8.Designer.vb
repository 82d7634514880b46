<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtD = New System.Windows.Forms.TextBox()
        Me.lblD = New System.Windows.Forms.Label()
        Me.txtT = New System.Windows.Forms.TextBox()
        Me.lblT = New System.Windows.Forms.Label()
        Me.txtGauge = New System.Windows.Forms.TextBox()
        Me.lblGauge = New System.Windows.Forms.Label()
        Me.txtKm = New System.Windows.Forms.TextBox()
        Me.lblKm = New System.Windows.Forms.Label()
        Me.txtSection = New System.Windows.Forms.TextBox()
        Me.lblSection = New System.Windows.Forms.Label()
        Me.GB1 = New System.Windows.Forms.GroupBox()
        Me.optG2 = New System.Windows.Forms.RadioButton()
        Me.optG1 = New System.Windows.Forms.RadioButton()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.GB2 = New System.Windows.Forms.GroupBox()
        Me.cbo2 = New System.Windows.Forms.ComboBox()
        Me.txtD1 = New System.Windows.Forms.TextBox()
        Me.btnD = New System.Windows.Forms.Button()
        Me.txtR = New System.Windows.Forms.TextBox()
        Me.lblR = New System.Windows.Forms.Label()
        Me.btnCompute = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Grid1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Line = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblGrid1 = New System.Windows.Forms.Label()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.btnHide = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PDG1 = New System.Windows.Forms.PrintDialog()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.txtNS = New System.Windows.Forms.TextBox()
        Me.lblNS = New System.Windows.Forms.Label()
        Me.btnGO = New System.Windows.Forms.Button()
        Me.cbo1 = New System.Windows.Forms.ComboBox()
        Me.GB1.SuspendLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB2.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtD
        '
        Me.txtD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD.Location = New System.Drawing.Point(309, 334)
        Me.txtD.Margin = New System.Windows.Forms.Padding(4)
        Me.txtD.Name = "txtD"
        Me.txtD.Size = New System.Drawing.Size(89, 26)
        Me.txtD.TabIndex = 4
        Me.txtD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD
        '
        Me.lblD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD.Location = New System.Drawing.Point(23, 326)
        Me.lblD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblD.Name = "lblD"
        Me.lblD.Size = New System.Drawing.Size(209, 42)
        Me.lblD.TabIndex = 118
        Me.lblD.Text = "Enter Track Centres ?"
        Me.lblD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtT
        '
        Me.txtT.BackColor = System.Drawing.Color.Gainsboro
        Me.txtT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT.Location = New System.Drawing.Point(212, 407)
        Me.txtT.Margin = New System.Windows.Forms.Padding(4)
        Me.txtT.Name = "txtT"
        Me.txtT.ReadOnly = True
        Me.txtT.Size = New System.Drawing.Size(89, 26)
        Me.txtT.TabIndex = 117
        Me.txtT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT
        '
        Me.lblT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT.Location = New System.Drawing.Point(25, 407)
        Me.lblT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT.Name = "lblT"
        Me.lblT.Size = New System.Drawing.Size(179, 20)
        Me.lblT.TabIndex = 116
        Me.lblT.Text = "Tangent Length ?"
        Me.lblT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtGauge
        '
        Me.txtGauge.BackColor = System.Drawing.Color.Gainsboro
        Me.txtGauge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGauge.Location = New System.Drawing.Point(293, 137)
        Me.txtGauge.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGauge.Name = "txtGauge"
        Me.txtGauge.ReadOnly = True
        Me.txtGauge.Size = New System.Drawing.Size(190, 26)
        Me.txtGauge.TabIndex = 114
        Me.txtGauge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGauge.Visible = False
        '
        'lblGauge
        '
        Me.lblGauge.AutoSize = True
        Me.lblGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGauge.Location = New System.Drawing.Point(197, 139)
        Me.lblGauge.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblGauge.Name = "lblGauge"
        Me.lblGauge.Size = New System.Drawing.Size(79, 20)
        Me.lblGauge.TabIndex = 113
        Me.lblGauge.Text = "Gauge ?"
        Me.lblGauge.Visible = False
        '
        'txtKm
        '
        Me.txtKm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKm.Location = New System.Drawing.Point(368, 73)
        Me.txtKm.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKm.Name = "txtKm"
        Me.txtKm.Size = New System.Drawing.Size(70, 26)
        Me.txtKm.TabIndex = 1
        Me.txtKm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKm
        '
        Me.lblKm.AutoSize = True
        Me.lblKm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKm.Location = New System.Drawing.Point(305, 73)
        Me.lblKm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblKm.Name = "lblKm"
        Me.lblKm.Size = New System.Drawing.Size(47, 20)
        Me.lblKm.TabIndex = 112
        Me.lblKm.Text = "Yard"
        '
        'txtSection
        '
        Me.txtSection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSection.Location = New System.Drawing.Point(156, 69)
        Me.txtSection.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSection.Name = "txtSection"
        Me.txtSection.Size = New System.Drawing.Size(127, 26)
        Me.txtSection.TabIndex = 0
        Me.txtSection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSection
        '
        Me.lblSection.AutoSize = True
        Me.lblSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSection.Location = New System.Drawing.Point(40, 73)
        Me.lblSection.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSection.Name = "lblSection"
        Me.lblSection.Size = New System.Drawing.Size(88, 20)
        Me.lblSection.TabIndex = 110
        Me.lblSection.Text = "Section ?"
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.optG2)
        Me.GB1.Controls.Add(Me.optG1)
        Me.GB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB1.Location = New System.Drawing.Point(19, 114)
        Me.GB1.Margin = New System.Windows.Forms.Padding(4)
        Me.GB1.Name = "GB1"
        Me.GB1.Padding = New System.Windows.Forms.Padding(4)
        Me.GB1.Size = New System.Drawing.Size(169, 68)
        Me.GB1.TabIndex = 2
        Me.GB1.TabStop = False
        Me.GB1.Text = "Gauge ?"
        '
        'optG2
        '
        Me.optG2.AutoSize = True
        Me.optG2.Location = New System.Drawing.Point(93, 26)
        Me.optG2.Margin = New System.Windows.Forms.Padding(4)
        Me.optG2.Name = "optG2"
        Me.optG2.Size = New System.Drawing.Size(59, 24)
        Me.optG2.TabIndex = 3
        Me.optG2.TabStop = True
        Me.optG2.Text = "MG"
        Me.optG2.UseVisualStyleBackColor = True
        '
        'optG1
        '
        Me.optG1.AutoSize = True
        Me.optG1.Location = New System.Drawing.Point(13, 25)
        Me.optG1.Margin = New System.Windows.Forms.Padding(4)
        Me.optG1.Name = "optG1"
        Me.optG1.Size = New System.Drawing.Size(57, 24)
        Me.optG1.TabIndex = 2
        Me.optG1.TabStop = True
        Me.optG1.Text = "BG"
        Me.optG1.UseVisualStyleBackColor = True
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Blue
        Me.lblTitle.Location = New System.Drawing.Point(224, 11)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(583, 33)
        Me.lblTitle.TabIndex = 109
        Me.lblTitle.Text = "Gathering Lines at angle F (Crossing angle)"
        '
        'PB1
        '
        Me.PB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB1.Image = CType(resources.GetObject("PB1.Image"), System.Drawing.Image)
        Me.PB1.Location = New System.Drawing.Point(501, 69)
        Me.PB1.Margin = New System.Windows.Forms.Padding(4)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(511, 291)
        Me.PB1.TabIndex = 120
        Me.PB1.TabStop = False
        '
        'GB2
        '
        Me.GB2.Controls.Add(Me.cbo1)
        Me.GB2.Controls.Add(Me.cbo2)
        Me.GB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB2.Location = New System.Drawing.Point(29, 190)
        Me.GB2.Margin = New System.Windows.Forms.Padding(4)
        Me.GB2.Name = "GB2"
        Me.GB2.Padding = New System.Windows.Forms.Padding(4)
        Me.GB2.Size = New System.Drawing.Size(463, 78)
        Me.GB2.TabIndex = 3
        Me.GB2.TabStop = False
        Me.GB2.Text = "Turnout Details"
        Me.GB2.Visible = False
        '
        'cbo2
        '
        Me.cbo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbo2.FormattingEnabled = True
        Me.cbo2.Items.AddRange(New Object() {"52 Kg 1 in 12 CFH (CMS-CONC)", "90 R 1 in 12 Partly CFH (ORDY-W)", "75 R 1 in 12 SFH/CFH (ORDY-W)", "60 R 1 in 12 SFH/CFH (ORDY-W)", "75 R 1 in 12 SFH/CFH (CMS-W)", "60 R 1 in 12 SFH/CFH (CMS-W)", "52 Kg 1 in 8.5 CFH (CMS-CONC)"})
        Me.cbo2.Location = New System.Drawing.Point(8, 27)
        Me.cbo2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbo2.Name = "cbo2"
        Me.cbo2.Size = New System.Drawing.Size(440, 26)
        Me.cbo2.TabIndex = 4
        Me.cbo2.Text = "Rail and Type of Crossing"
        Me.cbo2.Visible = False
        '
        'txtD1
        '
        Me.txtD1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD1.Location = New System.Drawing.Point(240, 335)
        Me.txtD1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtD1.Name = "txtD1"
        Me.txtD1.ReadOnly = True
        Me.txtD1.Size = New System.Drawing.Size(61, 26)
        Me.txtD1.TabIndex = 156
        Me.txtD1.Text = "D1"
        Me.txtD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnD
        '
        Me.btnD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD.Location = New System.Drawing.Point(407, 334)
        Me.btnD.Margin = New System.Windows.Forms.Padding(4)
        Me.btnD.Name = "btnD"
        Me.btnD.Size = New System.Drawing.Size(89, 28)
        Me.btnD.TabIndex = 157
        Me.btnD.Text = "Enter"
        Me.btnD.UseVisualStyleBackColor = True
        '
        'txtR
        '
        Me.txtR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR.Location = New System.Drawing.Point(309, 370)
        Me.txtR.Margin = New System.Windows.Forms.Padding(4)
        Me.txtR.Name = "txtR"
        Me.txtR.Size = New System.Drawing.Size(89, 26)
        Me.txtR.TabIndex = 160
        Me.txtR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblR
        '
        Me.lblR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR.Location = New System.Drawing.Point(29, 362)
        Me.lblR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblR.Name = "lblR"
        Me.lblR.Size = New System.Drawing.Size(259, 42)
        Me.lblR.TabIndex = 159
        Me.lblR.Text = "Radius for Turn in curve ? "
        Me.lblR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCompute
        '
        Me.btnCompute.Enabled = False
        Me.btnCompute.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompute.Location = New System.Drawing.Point(407, 369)
        Me.btnCompute.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(89, 28)
        Me.btnCompute.TabIndex = 161
        Me.btnCompute.Text = "&Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(529, 402)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(85, 28)
        Me.btnPrint.TabIndex = 162
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnShow
        '
        Me.btnShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShow.Location = New System.Drawing.Point(309, 406)
        Me.btnShow.Margin = New System.Windows.Forms.Padding(4)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(125, 27)
        Me.btnShow.TabIndex = 163
        Me.btnShow.Text = "Show Notes"
        Me.btnShow.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(443, 404)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(79, 27)
        Me.btnClose.TabIndex = 164
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Grid1
        '
        Me.Grid1.AllowUserToAddRows = False
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.AllowUserToResizeColumns = False
        Me.Grid1.AllowUserToResizeRows = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Grid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.Grid1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Line, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid1.DefaultCellStyle = DataGridViewCellStyle10
        Me.Grid1.Enabled = False
        Me.Grid1.Location = New System.Drawing.Point(16, 486)
        Me.Grid1.Margin = New System.Windows.Forms.Padding(4)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersVisible = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        Me.Grid1.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Grid1.Size = New System.Drawing.Size(1013, 65)
        Me.Grid1.TabIndex = 165
        '
        'Column1
        '
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Navy
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column1.HeaderText = "Line"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 55
        '
        'Line
        '
        Me.Line.HeaderText = "Distance D"
        Me.Line.Name = "Line"
        Me.Line.ReadOnly = True
        Me.Line.Width = 60
        '
        'Column2
        '
        Me.Column2.HeaderText = "Stock Joint"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 55
        '
        'Column3
        '
        Me.Column3.HeaderText = "X"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 60
        '
        'Column4
        '
        Me.Column4.HeaderText = "Y"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 60
        '
        'Column5
        '
        Me.Column5.HeaderText = "Point P"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 55
        '
        'Column6
        '
        Me.Column6.HeaderText = "X"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 60
        '
        'Column7
        '
        Me.Column7.HeaderText = "Y"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 60
        '
        'Column8
        '
        Me.Column8.HeaderText = "Heel of Crossing"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 55
        '
        'Column9
        '
        Me.Column9.HeaderText = "X"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 60
        '
        'Column10
        '
        Me.Column10.HeaderText = "Y"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 60
        '
        'Column11
        '
        Me.Column11.HeaderText = "Straight"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Width = 55
        '
        'Column12
        '
        Me.Column12.HeaderText = "Length "
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Width = 60
        '
        'lblGrid1
        '
        Me.lblGrid1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrid1.ForeColor = System.Drawing.Color.Black
        Me.lblGrid1.Location = New System.Drawing.Point(239, 446)
        Me.lblGrid1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblGrid1.Name = "lblGrid1"
        Me.lblGrid1.Size = New System.Drawing.Size(631, 40)
        Me.lblGrid1.TabIndex = 166
        Me.lblGrid1.Text = "                                                 Coordinates of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Stock Joint                                Point P                   Heel of Crossing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  "
        '
        'lblNotes
        '
        Me.lblNotes.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lblNotes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes.ForeColor = System.Drawing.Color.Red
        Me.lblNotes.Location = New System.Drawing.Point(659, 393)
        Me.lblNotes.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(355, 199)
        Me.lblNotes.TabIndex = 167
        Me.lblNotes.Text = resources.GetString("lblNotes.Text")
        Me.lblNotes.Visible = False
        '
        'btnHide
        '
        Me.btnHide.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHide.Location = New System.Drawing.Point(309, 407)
        Me.btnHide.Margin = New System.Windows.Forms.Padding(4)
        Me.btnHide.Name = "btnHide"
        Me.btnHide.Size = New System.Drawing.Size(125, 27)
        Me.btnHide.TabIndex = 168
        Me.btnHide.Text = "Hide Notes"
        Me.btnHide.UseVisualStyleBackColor = True
        Me.btnHide.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'PDG1
        '
        Me.PDG1.UseEXDialog = True
        '
        'lblTime
        '
        Me.lblTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTime.Location = New System.Drawing.Point(880, 11)
        Me.lblTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(133, 43)
        Me.lblTime.TabIndex = 270
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNS
        '
        Me.txtNS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNS.Location = New System.Drawing.Point(380, 293)
        Me.txtNS.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNS.Name = "txtNS"
        Me.txtNS.Size = New System.Drawing.Size(49, 26)
        Me.txtNS.TabIndex = 5
        Me.txtNS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNS
        '
        Me.lblNS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS.Location = New System.Drawing.Point(23, 284)
        Me.lblNS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNS.Name = "lblNS"
        Me.lblNS.Size = New System.Drawing.Size(349, 42)
        Me.lblNS.TabIndex = 272
        Me.lblNS.Text = "Number of sidings (Excluding M.L.) ?"
        Me.lblNS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGO
        '
        Me.btnGO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGO.Location = New System.Drawing.Point(437, 292)
        Me.btnGO.Margin = New System.Windows.Forms.Padding(4)
        Me.btnGO.Name = "btnGO"
        Me.btnGO.Size = New System.Drawing.Size(55, 28)
        Me.btnGO.TabIndex = 6
        Me.btnGO.Text = "GO"
        Me.btnGO.UseVisualStyleBackColor = True
        '
        'cbo1
        '
        Me.cbo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo1.FormattingEnabled = True
        Me.cbo1.Items.AddRange(New Object() {"60 Kg 1 in 12 CFH (CMS-CONC)", "52 Kg 1 in 12 CFH (CMS-CONC)", "60 Kg 1 in 12 CFH (ORDY-W)", "52 Kg 1 in 12 SFH/CFH (ORDY-W)", "90 R 1 in 12 SFH/CFH (ORDY-W)", "52 Kg 1 in 12 SFH/CFH (CMS-W)", "90 R 1 in 12 SFH/CFH (CMS-W)", "60 Kg/52 Kg/90 R 1 in 8.5 CFH (CMS-CONC)", "60 Kg 1 in 8." & _
                "5 SLH (ORDY-W)", "52 Kg 1 in 8.5 SLH/CFH (ORDY-W)", "90 R 1 in 8.5 SLH/CFH (ORDY-W)", "52 Kg 1 in 8.5 SLH/CFH (CMS-W)", "90 R in 1 in 8.5 SLH/CFH (CMS-W)", "60 Kg 1 in 16 CFH (CMS-CONC)", "52 Kg 1 in 16 CFH (ORDY-W)", "52 Kg 1 in 16 HS-CFH (ORDY-W)", "90 R 1 in 16 CFH (ORDY-W)", "52 Kg 1 in 16 C" & _
                "FH (CMS-W)", "52 Kg 1 in 16 HS-CFH (CMS-W)", "90 R 1 in 16 CFH (CMS-W)", "60 Kg 1 in 20 CFH (CMS-CONC)", "90 R 1 in 20 CFH (ORDY-W)", "90R 1 in 20 CFH (CMS-W)", "WDFC 60kg 1 in 12 LdCurRad 460000", "WDFC 60Kg 1 in 8.5 LdCurRad 218000", "EDFC 60Kg 1 in 12 LdCurRad 440522", "EDFC 60Kg 1 in 12 LdCurRad 555000"})
        Me.cbo1.Location = New System.Drawing.Point(5, 25)
        Me.cbo1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbo1.Name = "cbo1"
        Me.cbo1.Size = New System.Drawing.Size(452, 28)
        Me.cbo1.TabIndex = 31
        Me.cbo1.Text = "Rail and Type of Crossing"
        '
        'Form8
        '
        Me.AcceptButton = Me.btnD
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1045, 1002)
        Me.Controls.Add(Me.btnGO)
        Me.Controls.Add(Me.txtNS)
        Me.Controls.Add(Me.lblNS)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.btnHide)
        Me.Controls.Add(Me.lblNotes)
        Me.Controls.Add(Me.lblGrid1)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.txtR)
        Me.Controls.Add(Me.lblR)
        Me.Controls.Add(Me.btnD)
        Me.Controls.Add(Me.txtD1)
        Me.Controls.Add(Me.GB2)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.txtD)
        Me.Controls.Add(Me.lblD)
        Me.Controls.Add(Me.txtT)
        Me.Controls.Add(Me.lblT)
        Me.Controls.Add(Me.txtGauge)
        Me.Controls.Add(Me.lblGauge)
        Me.Controls.Add(Me.txtKm)
        Me.Controls.Add(Me.lblKm)
        Me.Controls.Add(Me.txtSection)
        Me.Controls.Add(Me.lblSection)
        Me.Controls.Add(Me.GB1)
        Me.Controls.Add(Me.lblTitle)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form8"
        Me.Text = "Ladder Track at Angle F (All dimensions are in mms)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB2.ResumeLayout(False)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtD As System.Windows.Forms.TextBox
    Friend WithEvents lblD As System.Windows.Forms.Label
    Friend WithEvents txtT As System.Windows.Forms.TextBox
    Friend WithEvents lblT As System.Windows.Forms.Label
    Friend WithEvents txtGauge As System.Windows.Forms.TextBox
    Friend WithEvents lblGauge As System.Windows.Forms.Label
    Friend WithEvents txtKm As System.Windows.Forms.TextBox
    Friend WithEvents lblKm As System.Windows.Forms.Label
    Friend WithEvents txtSection As System.Windows.Forms.TextBox
    Friend WithEvents lblSection As System.Windows.Forms.Label
    Friend WithEvents GB1 As System.Windows.Forms.GroupBox
    Friend WithEvents optG2 As System.Windows.Forms.RadioButton
    Friend WithEvents optG1 As System.Windows.Forms.RadioButton
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents GB2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbo2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtD1 As System.Windows.Forms.TextBox
    Friend WithEvents btnD As System.Windows.Forms.Button
    Friend WithEvents txtR As System.Windows.Forms.TextBox
    Friend WithEvents lblR As System.Windows.Forms.Label
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents lblGrid1 As System.Windows.Forms.Label
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents btnHide As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PDG1 As System.Windows.Forms.PrintDialog
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Line As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtNS As System.Windows.Forms.TextBox
    Friend WithEvents lblNS As System.Windows.Forms.Label
    Friend WithEvents btnGO As System.Windows.Forms.Button
    Friend WithEvents cbo1 As System.Windows.Forms.ComboBox

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9))
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCompute = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.txtR = New System.Windows.Forms.TextBox()
        Me.lblR = New System.Windows.Forms.Label()
        Me.GB2 = New System.Windows.Forms.GroupBox()
        Me.cbo2 = New System.Windows.Forms.ComboBox()
        Me.txtD = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblD = New System.Windows.Forms.Label()
        Me.PDG1 = New System.Windows.Forms.PrintDialog()
        Me.txtG = New System.Windows.Forms.TextBox()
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
        Me.txtN1 = New System.Windows.Forms.TextBox()
        Me.lblNT = New System.Windows.Forms.Label()
        Me.txtDmin = New System.Windows.Forms.TextBox()
        Me.lblDmin = New System.Windows.Forms.Label()
        Me.txtT = New System.Windows.Forms.TextBox()
        Me.lblT = New System.Windows.Forms.Label()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.lblA = New System.Windows.Forms.Label()
        Me.txtB = New System.Windows.Forms.TextBox()
        Me.lblB = New System.Windows.Forms.Label()
        Me.txtT1 = New System.Windows.Forms.TextBox()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.txtDeg = New System.Windows.Forms.TextBox()
        Me.lblPHI = New System.Windows.Forms.Label()
        Me.txtMIn = New System.Windows.Forms.TextBox()
        Me.txtSec = New System.Windows.Forms.TextBox()
        Me.Grid1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.X = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblCoord = New System.Windows.Forms.Label()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.BtnShow = New System.Windows.Forms.Button()
        Me.BtnHide = New System.Windows.Forms.Button()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.PB2 = New System.Windows.Forms.PictureBox()
        Me.txtS = New System.Windows.Forms.TextBox()
        Me.lblS = New System.Windows.Forms.Label()
        Me.cbo1 = New System.Windows.Forms.ComboBox()
        Me.GB2.SuspendLayout()
        Me.GB1.SuspendLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(257, 500)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 28)
        Me.btnClose.TabIndex = 180
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(143, 500)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(85, 28)
        Me.btnPrint.TabIndex = 179
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCompute
        '
        Me.btnCompute.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompute.Location = New System.Drawing.Point(13, 500)
        Me.btnCompute.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(89, 28)
        Me.btnCompute.TabIndex = 178
        Me.btnCompute.Text = "&Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'PrintDocument1
        '
        '
        'txtR
        '
        Me.txtR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR.Location = New System.Drawing.Point(437, 286)
        Me.txtR.Margin = New System.Windows.Forms.Padding(4)
        Me.txtR.Name = "txtR"
        Me.txtR.Size = New System.Drawing.Size(78, 26)
        Me.txtR.TabIndex = 7
        Me.txtR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblR
        '
        Me.lblR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR.Location = New System.Drawing.Point(240, 278)
        Me.lblR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblR.Name = "lblR"
        Me.lblR.Size = New System.Drawing.Size(192, 42)
        Me.lblR.TabIndex = 176
        Me.lblR.Text = "Radius of connecting curve ? "
        Me.lblR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GB2
        '
        Me.GB2.Controls.Add(Me.cbo1)
        Me.GB2.Controls.Add(Me.cbo2)
        Me.GB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB2.Location = New System.Drawing.Point(17, 182)
        Me.GB2.Margin = New System.Windows.Forms.Padding(4)
        Me.GB2.Name = "GB2"
        Me.GB2.Padding = New System.Windows.Forms.Padding(4)
        Me.GB2.Size = New System.Drawing.Size(485, 78)
        Me.GB2.TabIndex = 175
        Me.GB2.TabStop = False
        Me.GB2.Text = "Turnout Details"
        Me.GB2.Visible = False
        '
        'cbo2
        '
        Me.cbo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbo2.FormattingEnabled = True
        Me.cbo2.Items.AddRange(New Object() {"52 Kg 1 in 12 CFH (CMS-CONC)", "90 R 1 in 12 Partly CFH (ORDY-W)", "75 R 1 in 12 SFH/CFH (ORDY-W)", "60 R 1 in 12 SFH/CFH (ORDY-W)", "75 R 1 in 12 SFH/CFH (CMS-W)", "60 R 1 in 12 SFH/CFH (CMS-W)", "52 Kg 1 in 8.5 CFH (CMS-CONC)"})
        Me.cbo2.Location = New System.Drawing.Point(23, 26)
        Me.cbo2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbo2.Name = "cbo2"
        Me.cbo2.Size = New System.Drawing.Size(440, 26)
        Me.cbo2.TabIndex = 5
        Me.cbo2.Text = "Rail and Type of Crossing"
        Me.cbo2.Visible = False
        '
        'txtD
        '
        Me.txtD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD.Location = New System.Drawing.Point(156, 286)
        Me.txtD.Margin = New System.Windows.Forms.Padding(4)
        Me.txtD.Name = "txtD"
        Me.txtD.Size = New System.Drawing.Size(75, 26)
        Me.txtD.TabIndex = 6
        Me.txtD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'lblD
        '
        Me.lblD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD.Location = New System.Drawing.Point(13, 278)
        Me.lblD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblD.Name = "lblD"
        Me.lblD.Size = New System.Drawing.Size(135, 42)
        Me.lblD.TabIndex = 174
        Me.lblD.Text = "Enter Track Centres ?"
        Me.lblD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PDG1
        '
        Me.PDG1.UseEXDialog = True
        '
        'txtG
        '
        Me.txtG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG.Location = New System.Drawing.Point(291, 134)
        Me.txtG.Margin = New System.Windows.Forms.Padding(4)
        Me.txtG.Name = "txtG"
        Me.txtG.ReadOnly = True
        Me.txtG.Size = New System.Drawing.Size(190, 26)
        Me.txtG.TabIndex = 173
        Me.txtG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtG.Visible = False
        '
        'lblGauge
        '
        Me.lblGauge.AutoSize = True
        Me.lblGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGauge.Location = New System.Drawing.Point(195, 137)
        Me.lblGauge.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblGauge.Name = "lblGauge"
        Me.lblGauge.Size = New System.Drawing.Size(79, 20)
        Me.lblGauge.TabIndex = 172
        Me.lblGauge.Text = "Gauge ?"
        Me.lblGauge.Visible = False
        '
        'txtKm
        '
        Me.txtKm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKm.Location = New System.Drawing.Point(364, 75)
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
        Me.lblKm.Location = New System.Drawing.Point(300, 79)
        Me.lblKm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblKm.Name = "lblKm"
        Me.lblKm.Size = New System.Drawing.Size(47, 20)
        Me.lblKm.TabIndex = 171
        Me.lblKm.Text = "Yard"
        '
        'txtSection
        '
        Me.txtSection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSection.Location = New System.Drawing.Point(152, 71)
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
        Me.lblSection.Location = New System.Drawing.Point(36, 75)
        Me.lblSection.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSection.Name = "lblSection"
        Me.lblSection.Size = New System.Drawing.Size(88, 20)
        Me.lblSection.TabIndex = 169
        Me.lblSection.Text = "Section ?"
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.optG2)
        Me.GB1.Controls.Add(Me.optG1)
        Me.GB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB1.Location = New System.Drawing.Point(17, 111)
        Me.GB1.Margin = New System.Windows.Forms.Padding(4)
        Me.GB1.Name = "GB1"
        Me.GB1.Padding = New System.Windows.Forms.Padding(4)
        Me.GB1.Size = New System.Drawing.Size(169, 64)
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
        Me.optG2.TabIndex = 4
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
        Me.optG1.TabIndex = 3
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
        Me.lblTitle.Location = New System.Drawing.Point(184, 11)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(587, 33)
        Me.lblTitle.TabIndex = 168
        Me.lblTitle.Text = "Gathering Lines (Ladders)  at Limiting Angle"
        '
        'PB1
        '
        Me.PB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB1.Image = CType(resources.GetObject("PB1.Image"), System.Drawing.Image)
        Me.PB1.Location = New System.Drawing.Point(524, 64)
        Me.PB1.Margin = New System.Windows.Forms.Padding(4)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(491, 364)
        Me.PB1.TabIndex = 181
        Me.PB1.TabStop = False
        '
        'txtN1
        '
        Me.txtN1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtN1.Location = New System.Drawing.Point(233, 338)
        Me.txtN1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtN1.Name = "txtN1"
        Me.txtN1.Size = New System.Drawing.Size(49, 26)
        Me.txtN1.TabIndex = 8
        Me.txtN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNT
        '
        Me.lblNT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNT.Location = New System.Drawing.Point(13, 331)
        Me.lblNT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNT.Name = "lblNT"
        Me.lblNT.Size = New System.Drawing.Size(223, 42)
        Me.lblNT.TabIndex = 183
        Me.lblNT.Text = "Number of - Sidings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Excluding Mainline) ?"
        Me.lblNT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDmin
        '
        Me.txtDmin.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDmin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDmin.Location = New System.Drawing.Point(437, 340)
        Me.txtDmin.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDmin.Name = "txtDmin"
        Me.txtDmin.ReadOnly = True
        Me.txtDmin.Size = New System.Drawing.Size(73, 26)
        Me.txtDmin.TabIndex = 185
        Me.txtDmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDmin
        '
        Me.lblDmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDmin.Location = New System.Drawing.Point(291, 338)
        Me.lblDmin.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDmin.Name = "lblDmin"
        Me.lblDmin.Size = New System.Drawing.Size(144, 32)
        Me.lblDmin.TabIndex = 184
        Me.lblDmin.Text = "Minimum Track Centre (Dmin)"
        Me.lblDmin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtT
        '
        Me.txtT.BackColor = System.Drawing.Color.Gainsboro
        Me.txtT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT.Location = New System.Drawing.Point(184, 386)
        Me.txtT.Margin = New System.Windows.Forms.Padding(4)
        Me.txtT.Name = "txtT"
        Me.txtT.ReadOnly = True
        Me.txtT.Size = New System.Drawing.Size(77, 26)
        Me.txtT.TabIndex = 187
        Me.txtT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT
        '
        Me.lblT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT.Location = New System.Drawing.Point(3, 386)
        Me.lblT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT.Name = "lblT"
        Me.lblT.Size = New System.Drawing.Size(173, 27)
        Me.lblT.TabIndex = 186
        Me.lblT.Text = "Tangent Length (T) ?"
        '
        'txtA
        '
        Me.txtA.BackColor = System.Drawing.Color.Gainsboro
        Me.txtA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA.Location = New System.Drawing.Point(668, 459)
        Me.txtA.Margin = New System.Windows.Forms.Padding(4)
        Me.txtA.Name = "txtA"
        Me.txtA.ReadOnly = True
        Me.txtA.Size = New System.Drawing.Size(83, 26)
        Me.txtA.TabIndex = 189
        Me.txtA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblA
        '
        Me.lblA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.Location = New System.Drawing.Point(528, 457)
        Me.lblA.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(132, 30)
        Me.lblA.TabIndex = 188
        Me.lblA.Text = "Distance ""A"" ?"
        Me.lblA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtB
        '
        Me.txtB.BackColor = System.Drawing.Color.Gainsboro
        Me.txtB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB.Location = New System.Drawing.Point(920, 457)
        Me.txtB.Margin = New System.Windows.Forms.Padding(4)
        Me.txtB.Name = "txtB"
        Me.txtB.ReadOnly = True
        Me.txtB.Size = New System.Drawing.Size(83, 26)
        Me.txtB.TabIndex = 191
        Me.txtB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblB
        '
        Me.lblB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB.Location = New System.Drawing.Point(760, 459)
        Me.lblB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(140, 30)
        Me.lblB.TabIndex = 190
        Me.lblB.Text = "Distance ""B"" ?"
        Me.lblB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtT1
        '
        Me.txtT1.BackColor = System.Drawing.Color.Gainsboro
        Me.txtT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT1.Location = New System.Drawing.Point(443, 386)
        Me.txtT1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtT1.Name = "txtT1"
        Me.txtT1.ReadOnly = True
        Me.txtT1.Size = New System.Drawing.Size(73, 26)
        Me.txtT1.TabIndex = 193
        Me.txtT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT1
        '
        Me.lblT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT1.Location = New System.Drawing.Point(269, 386)
        Me.lblT1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(176, 27)
        Me.lblT1.TabIndex = 192
        Me.lblT1.Text = "Tangent Length (T1)?"
        '
        'txtDeg
        '
        Me.txtDeg.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDeg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDeg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeg.Location = New System.Drawing.Point(221, 457)
        Me.txtDeg.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDeg.Name = "txtDeg"
        Me.txtDeg.ReadOnly = True
        Me.txtDeg.Size = New System.Drawing.Size(66, 26)
        Me.txtDeg.TabIndex = 195
        Me.txtDeg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPHI
        '
        Me.lblPHI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPHI.Location = New System.Drawing.Point(12, 457)
        Me.lblPHI.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPHI.Name = "lblPHI"
        Me.lblPHI.Size = New System.Drawing.Size(201, 39)
        Me.lblPHI.TabIndex = 194
        Me.lblPHI.Text = "Limiting angle Phi in Deg, Min. and seconds ?"
        '
        'txtMIn
        '
        Me.txtMIn.BackColor = System.Drawing.Color.Gainsboro
        Me.txtMIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMIn.Location = New System.Drawing.Point(305, 457)
        Me.txtMIn.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMIn.Name = "txtMIn"
        Me.txtMIn.ReadOnly = True
        Me.txtMIn.Size = New System.Drawing.Size(66, 26)
        Me.txtMIn.TabIndex = 196
        Me.txtMIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSec
        '
        Me.txtSec.BackColor = System.Drawing.Color.Gainsboro
        Me.txtSec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSec.Location = New System.Drawing.Point(380, 457)
        Me.txtSec.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSec.Name = "txtSec"
        Me.txtSec.ReadOnly = True
        Me.txtSec.Size = New System.Drawing.Size(66, 26)
        Me.txtSec.TabIndex = 197
        Me.txtSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Grid1
        '
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.AllowUserToResizeColumns = False
        Me.Grid1.AllowUserToResizeRows = False
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Grid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle53
        Me.Grid1.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle54
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.X, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.Grid1.Enabled = False
        Me.Grid1.GridColor = System.Drawing.Color.Black
        Me.Grid1.Location = New System.Drawing.Point(27, 572)
        Me.Grid1.Margin = New System.Windows.Forms.Padding(4)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.ReadOnly = True
        Me.Grid1.RowHeadersVisible = False
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Grid1.Size = New System.Drawing.Size(1000, 49)
        Me.Grid1.TabIndex = 199
        '
        'Column1
        '
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle55.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.Color.Black
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle55
        Me.Column1.HeaderText = "Stock Joint"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 80
        '
        'X
        '
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.Color.Black
        Me.X.DefaultCellStyle = DataGridViewCellStyle56
        Me.X.HeaderText = "X"
        Me.X.Name = "X"
        Me.X.ReadOnly = True
        Me.X.Width = 85
        '
        'Column2
        '
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.Color.Black
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle57
        Me.Column2.HeaderText = "Y"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 85
        '
        'Column3
        '
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.Color.Black
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle58
        Me.Column3.HeaderText = "Point  ""P"""
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 80
        '
        'Column4
        '
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.Color.Black
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle59
        Me.Column4.HeaderText = "X"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 85
        '
        'Column5
        '
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.Color.Black
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle60
        Me.Column5.HeaderText = "Y"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 85
        '
        'Column6
        '
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle61.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle61
        Me.Column6.HeaderText = "Tangent Point"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 80
        '
        'Column7
        '
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle62.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle62
        Me.Column7.HeaderText = "X"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 85
        '
        'Column8
        '
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle63.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle63
        Me.Column8.HeaderText = "Y"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 85
        '
        'lblCoord
        '
        Me.lblCoord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoord.Location = New System.Drawing.Point(88, 532)
        Me.lblCoord.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCoord.Name = "lblCoord"
        Me.lblCoord.Size = New System.Drawing.Size(915, 37)
        Me.lblCoord.TabIndex = 200
        Me.lblCoord.Text = "                 Coordinates of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          Stock Joint                                               Point ""P""                                          Tangent Point"
        Me.lblCoord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNotes
        '
        Me.lblNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblNotes.Location = New System.Drawing.Point(623, 639)
        Me.lblNotes.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(379, 243)
        Me.lblNotes.TabIndex = 201
        Me.lblNotes.Text = resources.GetString("lblNotes.Text")
        Me.lblNotes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNotes.Visible = False
        '
        'BtnShow
        '
        Me.BtnShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnShow.Location = New System.Drawing.Point(373, 500)
        Me.BtnShow.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnShow.Name = "BtnShow"
        Me.BtnShow.Size = New System.Drawing.Size(137, 28)
        Me.BtnShow.TabIndex = 202
        Me.BtnShow.Text = "Show Notes"
        Me.BtnShow.UseVisualStyleBackColor = True
        '
        'BtnHide
        '
        Me.BtnHide.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHide.Location = New System.Drawing.Point(373, 500)
        Me.BtnHide.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnHide.Name = "BtnHide"
        Me.BtnHide.Size = New System.Drawing.Size(137, 28)
        Me.BtnHide.TabIndex = 203
        Me.BtnHide.Text = "Hide Notes"
        Me.BtnHide.UseVisualStyleBackColor = True
        Me.BtnHide.Visible = False
        '
        'lblTime
        '
        Me.lblTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTime.Location = New System.Drawing.Point(851, 9)
        Me.lblTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(133, 43)
        Me.lblTime.TabIndex = 270
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PB2
        '
        Me.PB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB2.Image = CType(resources.GetObject("PB2.Image"), System.Drawing.Image)
        Me.PB2.Location = New System.Drawing.Point(528, 55)
        Me.PB2.Margin = New System.Windows.Forms.Padding(4)
        Me.PB2.Name = "PB2"
        Me.PB2.Size = New System.Drawing.Size(487, 393)
        Me.PB2.TabIndex = 271
        Me.PB2.TabStop = False
        Me.PB2.Visible = False
        '
        'txtS
        '
        Me.txtS.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS.Location = New System.Drawing.Point(668, 492)
        Me.txtS.Margin = New System.Windows.Forms.Padding(4)
        Me.txtS.Name = "txtS"
        Me.txtS.ReadOnly = True
        Me.txtS.Size = New System.Drawing.Size(83, 26)
        Me.txtS.TabIndex = 273
        Me.txtS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtS.Visible = False
        '
        'lblS
        '
        Me.lblS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS.Location = New System.Drawing.Point(528, 490)
        Me.lblS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblS.Name = "lblS"
        Me.lblS.Size = New System.Drawing.Size(132, 30)
        Me.lblS.TabIndex = 272
        Me.lblS.Text = "Distance ""S"" ?"
        Me.lblS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblS.Visible = False
        '
        'cbo1
        '
        Me.cbo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo1.FormattingEnabled = True
        Me.cbo1.Items.AddRange(New Object() {"60 Kg 1 in 12 CFH (CMS-CONC)", "52 Kg 1 in 12 CFH (CMS-CONC)", "60 Kg 1 in 12 CFH (ORDY-W)", "52 Kg 1 in 12 SFH/CFH (ORDY-W)", "90 R 1 in 12 SFH/CFH (ORDY-W)", "52 Kg 1 in 12 SFH/CFH (CMS-W)", "90 R 1 in 12 SFH/CFH (CMS-W)", "60 Kg/52 Kg/90 R 1 in 8.5 CFH (CMS-CONC)", "60 Kg 1 in 8.5 SLH (ORDY-W)", "52 Kg 1 in 8.5 SLH/CFH (ORDY-W)", _
            "90 R 1 in 8.5 SLH/CFH (ORDY-W)", "52 Kg 1 in 8.5 SLH/CFH (CMS-W)", "90 R in 1 in 8.5 SLH/CFH (CMS-W)", "60 Kg 1 in 16 CFH (CMS-CONC)", "52 Kg 1 in 16 CFH (ORDY-W)", "52 Kg 1 in 16 HS-CFH (ORDY-W)", "90 R 1 in 16 CFH (ORDY-W)", "52 Kg 1 in 16 CFH (CMS-W)", "52 Kg 1 in 16 HS-CFH (CMS-W)", "90 R 1 in 16 CFH (CMS-W)", _
            "60 Kg 1 in 20 CFH (CMS-CONC)", "90 R 1 in 20 CFH (ORDY-W)", "90R 1 in 20 CFH (CMS-W)", "WDFC 60kg 1 in 12 LdCurRad 460000", "WDFC 60Kg 1 in 8.5 LdCurRad 218000", "EDFC 60Kg 1 in 12 LdCurRad 440522", "EDFC 60Kg 1 in 12 LdCurRad 555000"})
        Me.cbo1.Location = New System.Drawing.Point(16, 25)
        Me.cbo1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbo1.Name = "cbo1"
        Me.cbo1.Size = New System.Drawing.Size(452, 28)
        Me.cbo1.TabIndex = 31
        Me.cbo1.Text = "Rail and Type of Crossing"
        '
        'Form9
        '
        Me.AcceptButton = Me.btnCompute
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1045, 918)
        Me.Controls.Add(Me.txtS)
        Me.Controls.Add(Me.lblS)
        Me.Controls.Add(Me.PB2)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.BtnHide)
        Me.Controls.Add(Me.BtnShow)
        Me.Controls.Add(Me.lblNotes)
        Me.Controls.Add(Me.lblCoord)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.txtSec)
        Me.Controls.Add(Me.txtMIn)
        Me.Controls.Add(Me.txtDeg)
        Me.Controls.Add(Me.lblPHI)
        Me.Controls.Add(Me.txtT1)
        Me.Controls.Add(Me.lblT1)
        Me.Controls.Add(Me.txtB)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.txtA)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.txtT)
        Me.Controls.Add(Me.lblT)
        Me.Controls.Add(Me.txtDmin)
        Me.Controls.Add(Me.lblDmin)
        Me.Controls.Add(Me.txtN1)
        Me.Controls.Add(Me.lblNT)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.txtR)
        Me.Controls.Add(Me.lblR)
        Me.Controls.Add(Me.GB2)
        Me.Controls.Add(Me.txtD)
        Me.Controls.Add(Me.lblD)
        Me.Controls.Add(Me.txtG)
        Me.Controls.Add(Me.lblGauge)
        Me.Controls.Add(Me.txtKm)
        Me.Controls.Add(Me.lblKm)
        Me.Controls.Add(Me.txtSection)
        Me.Controls.Add(Me.lblSection)
        Me.Controls.Add(Me.GB1)
        Me.Controls.Add(Me.lblTitle)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form9"
        Me.Text = "Gathering lines at Limited angle ( All dimensions are in mms)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GB2.ResumeLayout(False)
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents txtR As System.Windows.Forms.TextBox
    Friend WithEvents lblR As System.Windows.Forms.Label
    Friend WithEvents GB2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbo2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtD As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblD As System.Windows.Forms.Label
    Friend WithEvents PDG1 As System.Windows.Forms.PrintDialog
    Friend WithEvents txtG As System.Windows.Forms.TextBox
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
    Friend WithEvents txtN1 As System.Windows.Forms.TextBox
    Friend WithEvents lblNT As System.Windows.Forms.Label
    Friend WithEvents txtDmin As System.Windows.Forms.TextBox
    Friend WithEvents lblDmin As System.Windows.Forms.Label
    Friend WithEvents txtT As System.Windows.Forms.TextBox
    Friend WithEvents lblT As System.Windows.Forms.Label
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents txtT1 As System.Windows.Forms.TextBox
    Friend WithEvents lblT1 As System.Windows.Forms.Label
    Friend WithEvents txtDeg As System.Windows.Forms.TextBox
    Friend WithEvents lblPHI As System.Windows.Forms.Label
    Friend WithEvents txtMIn As System.Windows.Forms.TextBox
    Friend WithEvents txtSec As System.Windows.Forms.TextBox
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents lblCoord As System.Windows.Forms.Label
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents BtnShow As System.Windows.Forms.Button
    Friend WithEvents BtnHide As System.Windows.Forms.Button
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents PB2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtS As System.Windows.Forms.TextBox
    Friend WithEvents lblS As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents X As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cbo1 As System.Windows.Forms.ComboBox
End Class

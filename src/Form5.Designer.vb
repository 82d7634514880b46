<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblModK = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnCompute = New System.Windows.Forms.Button()
        Me.txtOL = New System.Windows.Forms.TextBox()
        Me.lblOL = New System.Windows.Forms.Label()
        Me.txtTNC = New System.Windows.Forms.TextBox()
        Me.lblTNC = New System.Windows.Forms.Label()
        Me.txtT1 = New System.Windows.Forms.TextBox()
        Me.txtX1 = New System.Windows.Forms.TextBox()
        Me.PDG1 = New System.Windows.Forms.PrintDialog()
        Me.lblT = New System.Windows.Forms.Label()
        Me.lblX1Y1 = New System.Windows.Forms.Label()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.lblX = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtS = New System.Windows.Forms.TextBox()
        Me.lblK = New System.Windows.Forms.Label()
        Me.txtM = New System.Windows.Forms.TextBox()
        Me.lblM = New System.Windows.Forms.Label()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.lblA = New System.Windows.Forms.Label()
        Me.txtN = New System.Windows.Forms.TextBox()
        Me.GB3 = New System.Windows.Forms.GroupBox()
        Me.optT3 = New System.Windows.Forms.RadioButton()
        Me.optT2 = New System.Windows.Forms.RadioButton()
        Me.optT1 = New System.Windows.Forms.RadioButton()
        Me.txtGauge = New System.Windows.Forms.TextBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.lblGauge = New System.Windows.Forms.Label()
        Me.txtKm = New System.Windows.Forms.TextBox()
        Me.lblKm = New System.Windows.Forms.Label()
        Me.txtSection = New System.Windows.Forms.TextBox()
        Me.lblSection = New System.Windows.Forms.Label()
        Me.lblS = New System.Windows.Forms.Label()
        Me.txtRadius = New System.Windows.Forms.TextBox()
        Me.lblRadius = New System.Windows.Forms.Label()
        Me.txtType = New System.Windows.Forms.TextBox()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblOther = New System.Windows.Forms.Label()
        Me.GB1 = New System.Windows.Forms.GroupBox()
        Me.optG2 = New System.Windows.Forms.RadioButton()
        Me.optG1 = New System.Windows.Forms.RadioButton()
        Me.GB2 = New System.Windows.Forms.GroupBox()
        Me.cbo1 = New System.Windows.Forms.ComboBox()
        Me.cbo2 = New System.Windows.Forms.ComboBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.txtK = New System.Windows.Forms.TextBox()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.PB2 = New System.Windows.Forms.PictureBox()
        Me.PB3 = New System.Windows.Forms.PictureBox()
        Me.txtTrcent = New System.Windows.Forms.TextBox()
        Me.lblTrcent = New System.Windows.Forms.Label()
        Me.txtDeg = New System.Windows.Forms.TextBox()
        Me.lblPhi = New System.Windows.Forms.Label()
        Me.txtMin = New System.Windows.Forms.TextBox()
        Me.txtSec = New System.Windows.Forms.TextBox()
        Me.txtY1 = New System.Windows.Forms.TextBox()
        Me.txtT2 = New System.Windows.Forms.TextBox()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.Grid1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnFI = New System.Windows.Forms.Button()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.btnHide = New System.Windows.Forms.Button()
        Me.txtModK = New System.Windows.Forms.TextBox()
        Me.txtConc = New System.Windows.Forms.TextBox()
        Me.GB3.SuspendLayout()
        Me.GB1.SuspendLayout()
        Me.GB2.SuspendLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblModK
        '
        Me.lblModK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblModK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblModK.Location = New System.Drawing.Point(20, 637)
        Me.lblModK.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblModK.Name = "lblModK"
        Me.lblModK.Size = New System.Drawing.Size(430, 55)
        Me.lblModK.TabIndex = 100
        Me.lblModK.Text = "For the specied numbers of Sleeper removal  or retention of all Long Sleepers the " & _
            "Value Of ""B"""
        Me.lblModK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblModK.Visible = False
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(889, 756)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 36)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(689, 752)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(99, 39)
        Me.btnPrint.TabIndex = 16
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(803, 756)
        Me.btnReset.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(79, 36)
        Me.btnReset.TabIndex = 15
        Me.btnReset.Text = "&Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnCompute
        '
        Me.btnCompute.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompute.Location = New System.Drawing.Point(889, 711)
        Me.btnCompute.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(112, 33)
        Me.btnCompute.TabIndex = 14
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'txtOL
        '
        Me.txtOL.BackColor = System.Drawing.Color.Gainsboro
        Me.txtOL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOL.Location = New System.Drawing.Point(907, 657)
        Me.txtOL.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOL.Name = "txtOL"
        Me.txtOL.ReadOnly = True
        Me.txtOL.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOL.Size = New System.Drawing.Size(93, 26)
        Me.txtOL.TabIndex = 94
        Me.txtOL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblOL
        '
        Me.lblOL.AutoSize = True
        Me.lblOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOL.Location = New System.Drawing.Point(664, 665)
        Me.lblOL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblOL.Name = "lblOL"
        Me.lblOL.Size = New System.Drawing.Size(215, 20)
        Me.lblOL.TabIndex = 93
        Me.lblOL.Text = "Overall length  in mms ?"
        '
        'txtTNC
        '
        Me.txtTNC.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTNC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTNC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTNC.Location = New System.Drawing.Point(907, 608)
        Me.txtTNC.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTNC.Name = "txtTNC"
        Me.txtTNC.ReadOnly = True
        Me.txtTNC.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTNC.Size = New System.Drawing.Size(93, 26)
        Me.txtTNC.TabIndex = 92
        Me.txtTNC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTNC
        '
        Me.lblTNC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTNC.Location = New System.Drawing.Point(505, 608)
        Me.lblTNC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTNC.Name = "lblTNC"
        Me.lblTNC.Size = New System.Drawing.Size(393, 47)
        Me.lblTNC.TabIndex = 91
        Me.lblTNC.Text = "Distance TNC to TP on Diverging Track in mms (measured along X axis) ?"
        Me.lblTNC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtT1
        '
        Me.txtT1.BackColor = System.Drawing.Color.Gainsboro
        Me.txtT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT1.Location = New System.Drawing.Point(440, 748)
        Me.txtT1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtT1.Name = "txtT1"
        Me.txtT1.ReadOnly = True
        Me.txtT1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtT1.Size = New System.Drawing.Size(93, 26)
        Me.txtT1.TabIndex = 90
        Me.txtT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtX1
        '
        Me.txtX1.BackColor = System.Drawing.Color.Gainsboro
        Me.txtX1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX1.Location = New System.Drawing.Point(440, 789)
        Me.txtX1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtX1.Name = "txtX1"
        Me.txtX1.ReadOnly = True
        Me.txtX1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtX1.Size = New System.Drawing.Size(93, 26)
        Me.txtX1.TabIndex = 88
        Me.txtX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtX1.Visible = False
        '
        'PDG1
        '
        Me.PDG1.UseEXDialog = True
        '
        'lblT
        '
        Me.lblT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT.Location = New System.Drawing.Point(39, 752)
        Me.lblT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT.Name = "lblT"
        Me.lblT.Size = New System.Drawing.Size(381, 20)
        Me.lblT.TabIndex = 89
        Me.lblT.Text = "Tangent Length in mms ?"
        Me.lblT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblX1Y1
        '
        Me.lblX1Y1.AutoSize = True
        Me.lblX1Y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX1Y1.Location = New System.Drawing.Point(116, 789)
        Me.lblX1Y1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblX1Y1.Name = "lblX1Y1"
        Me.lblX1Y1.Size = New System.Drawing.Size(284, 20)
        Me.lblX1Y1.TabIndex = 87
        Me.lblX1Y1.Text = "Coordinates X1 and Y1 in mms ?"
        Me.lblX1Y1.Visible = False
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.Gainsboro
        Me.txtX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX.Location = New System.Drawing.Point(905, 562)
        Me.txtX.Margin = New System.Windows.Forms.Padding(4)
        Me.txtX.Name = "txtX"
        Me.txtX.ReadOnly = True
        Me.txtX.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtX.Size = New System.Drawing.Size(93, 26)
        Me.txtX.TabIndex = 86
        Me.txtX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblX
        '
        Me.lblX.AutoSize = True
        Me.lblX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX.Location = New System.Drawing.Point(708, 570)
        Me.lblX.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(185, 20)
        Me.lblX.TabIndex = 85
        Me.lblX.Text = "Distance X in mms ?"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'txtS
        '
        Me.txtS.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS.Location = New System.Drawing.Point(905, 523)
        Me.txtS.Margin = New System.Windows.Forms.Padding(4)
        Me.txtS.Name = "txtS"
        Me.txtS.Size = New System.Drawing.Size(93, 26)
        Me.txtS.TabIndex = 7
        Me.txtS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblK
        '
        Me.lblK.AutoSize = True
        Me.lblK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblK.Location = New System.Drawing.Point(395, 565)
        Me.lblK.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblK.Name = "lblK"
        Me.lblK.Size = New System.Drawing.Size(87, 20)
        Me.lblK.TabIndex = 80
        Me.lblK.Text = "K (mm) ?"
        Me.lblK.Visible = False
        '
        'txtM
        '
        Me.txtM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM.Location = New System.Drawing.Point(301, 565)
        Me.txtM.Margin = New System.Windows.Forms.Padding(4)
        Me.txtM.Name = "txtM"
        Me.txtM.Size = New System.Drawing.Size(85, 26)
        Me.txtM.TabIndex = 12
        Me.txtM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtM.Visible = False
        '
        'lblM
        '
        Me.lblM.AutoSize = True
        Me.lblM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM.Location = New System.Drawing.Point(205, 569)
        Me.lblM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblM.Name = "lblM"
        Me.lblM.Size = New System.Drawing.Size(90, 20)
        Me.lblM.TabIndex = 78
        Me.lblM.Text = "M (mm) ?"
        Me.lblM.Visible = False
        '
        'txtA
        '
        Me.txtA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA.Location = New System.Drawing.Point(120, 569)
        Me.txtA.Margin = New System.Windows.Forms.Padding(4)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(83, 26)
        Me.txtA.TabIndex = 11
        Me.txtA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtA.Visible = False
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.Location = New System.Drawing.Point(16, 572)
        Me.lblA.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(93, 20)
        Me.lblA.TabIndex = 76
        Me.lblA.Text = "A  (mm) ?"
        Me.lblA.Visible = False
        '
        'txtN
        '
        Me.txtN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtN.Location = New System.Drawing.Point(253, 521)
        Me.txtN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtN.Name = "txtN"
        Me.txtN.Size = New System.Drawing.Size(61, 26)
        Me.txtN.TabIndex = 9
        Me.txtN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtN.Visible = False
        '
        'GB3
        '
        Me.GB3.Controls.Add(Me.optT3)
        Me.GB3.Controls.Add(Me.optT2)
        Me.GB3.Controls.Add(Me.optT1)
        Me.GB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB3.Location = New System.Drawing.Point(51, 298)
        Me.GB3.Margin = New System.Windows.Forms.Padding(4)
        Me.GB3.Name = "GB3"
        Me.GB3.Padding = New System.Windows.Forms.Padding(4)
        Me.GB3.Size = New System.Drawing.Size(343, 116)
        Me.GB3.TabIndex = 3
        Me.GB3.TabStop = False
        Me.GB3.Text = "Connection Type"
        '
        'optT3
        '
        Me.optT3.AutoSize = True
        Me.optT3.Location = New System.Drawing.Point(24, 82)
        Me.optT3.Margin = New System.Windows.Forms.Padding(4)
        Me.optT3.Name = "optT3"
        Me.optT3.Size = New System.Drawing.Size(296, 21)
        Me.optT3.TabIndex = 2
        Me.optT3.TabStop = True
        Me.optT3.Text = "At Large Spacing with Given Straight"
        Me.optT3.UseVisualStyleBackColor = True
        '
        'optT2
        '
        Me.optT2.AutoSize = True
        Me.optT2.Location = New System.Drawing.Point(24, 54)
        Me.optT2.Margin = New System.Windows.Forms.Padding(4)
        Me.optT2.Name = "optT2"
        Me.optT2.Size = New System.Drawing.Size(272, 21)
        Me.optT2.TabIndex = 1
        Me.optT2.TabStop = True
        Me.optT2.Text = "At Large Spacing with no Straight"
        Me.optT2.UseVisualStyleBackColor = True
        '
        'optT1
        '
        Me.optT1.AutoSize = True
        Me.optT1.Location = New System.Drawing.Point(24, 26)
        Me.optT1.Margin = New System.Windows.Forms.Padding(4)
        Me.optT1.Name = "optT1"
        Me.optT1.Size = New System.Drawing.Size(163, 21)
        Me.optT1.TabIndex = 0
        Me.optT1.TabStop = True
        Me.optT1.Text = "At Normal Spacing"
        Me.optT1.UseVisualStyleBackColor = True
        '
        'txtGauge
        '
        Me.txtGauge.BackColor = System.Drawing.Color.Gainsboro
        Me.txtGauge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGauge.Location = New System.Drawing.Point(157, 247)
        Me.txtGauge.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGauge.Name = "txtGauge"
        Me.txtGauge.ReadOnly = True
        Me.txtGauge.Size = New System.Drawing.Size(183, 26)
        Me.txtGauge.TabIndex = 67
        Me.txtGauge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGauge.Visible = False
        '
        'PrintDocument1
        '
        '
        'lblGauge
        '
        Me.lblGauge.AutoSize = True
        Me.lblGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGauge.Location = New System.Drawing.Point(41, 251)
        Me.lblGauge.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblGauge.Name = "lblGauge"
        Me.lblGauge.Size = New System.Drawing.Size(79, 20)
        Me.lblGauge.TabIndex = 66
        Me.lblGauge.Text = "Gauge ?"
        Me.lblGauge.Visible = False
        '
        'txtKm
        '
        Me.txtKm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKm.Location = New System.Drawing.Point(269, 135)
        Me.txtKm.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKm.Name = "txtKm"
        Me.txtKm.Size = New System.Drawing.Size(133, 26)
        Me.txtKm.TabIndex = 1
        Me.txtKm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKm
        '
        Me.lblKm.AutoSize = True
        Me.lblKm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKm.Location = New System.Drawing.Point(47, 135)
        Me.lblKm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblKm.Name = "lblKm"
        Me.lblKm.Size = New System.Drawing.Size(198, 20)
        Me.lblKm.TabIndex = 65
        Me.lblKm.Text = "Km and TP Numbers ?"
        '
        'txtSection
        '
        Me.txtSection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSection.Location = New System.Drawing.Point(269, 86)
        Me.txtSection.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSection.Name = "txtSection"
        Me.txtSection.Size = New System.Drawing.Size(133, 26)
        Me.txtSection.TabIndex = 0
        Me.txtSection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSection
        '
        Me.lblSection.AutoSize = True
        Me.lblSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSection.Location = New System.Drawing.Point(153, 90)
        Me.lblSection.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSection.Name = "lblSection"
        Me.lblSection.Size = New System.Drawing.Size(88, 20)
        Me.lblSection.TabIndex = 63
        Me.lblSection.Text = "Section ?"
        '
        'lblS
        '
        Me.lblS.AutoSize = True
        Me.lblS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS.Location = New System.Drawing.Point(641, 527)
        Me.lblS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblS.Name = "lblS"
        Me.lblS.Size = New System.Drawing.Size(243, 20)
        Me.lblS.TabIndex = 83
        Me.lblS.Text = "Length of Straight in mms ?"
        '
        'txtRadius
        '
        Me.txtRadius.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRadius.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRadius.Location = New System.Drawing.Point(905, 481)
        Me.txtRadius.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRadius.Name = "txtRadius"
        Me.txtRadius.Size = New System.Drawing.Size(93, 26)
        Me.txtRadius.TabIndex = 6
        Me.txtRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRadius
        '
        Me.lblRadius.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRadius.Location = New System.Drawing.Point(679, 473)
        Me.lblRadius.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRadius.Name = "lblRadius"
        Me.lblRadius.Size = New System.Drawing.Size(213, 48)
        Me.lblRadius.TabIndex = 81
        Me.lblRadius.Text = "Radius of Connecting Curve in mms ?"
        Me.lblRadius.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtType
        '
        Me.txtType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtType.Location = New System.Drawing.Point(323, 521)
        Me.txtType.Margin = New System.Windows.Forms.Padding(4)
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(258, 26)
        Me.txtType.TabIndex = 10
        Me.txtType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtType.Visible = False
        '
        'lblType
        '
        Me.lblType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.Location = New System.Drawing.Point(68, 521)
        Me.lblType.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(177, 27)
        Me.lblType.TabIndex = 18
        Me.lblType.Text = "Turnout Type ? 1 in "
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblType.Visible = False
        '
        'lblOther
        '
        Me.lblOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOther.ForeColor = System.Drawing.Color.Red
        Me.lblOther.Location = New System.Drawing.Point(16, 481)
        Me.lblOther.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblOther.Name = "lblOther"
        Me.lblOther.Size = New System.Drawing.Size(253, 39)
        Me.lblOther.TabIndex = 8
        Me.lblOther.Text = "For Turnouts not listed in the drop down Menu Click HERE..."
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.optG2)
        Me.GB1.Controls.Add(Me.optG1)
        Me.GB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB1.Location = New System.Drawing.Point(55, 180)
        Me.GB1.Margin = New System.Windows.Forms.Padding(4)
        Me.GB1.Name = "GB1"
        Me.GB1.Padding = New System.Windows.Forms.Padding(4)
        Me.GB1.Size = New System.Drawing.Size(187, 60)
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
        Me.optG2.TabIndex = 1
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
        Me.optG1.TabIndex = 0
        Me.optG1.TabStop = True
        Me.optG1.Text = "BG"
        Me.optG1.UseVisualStyleBackColor = True
        '
        'GB2
        '
        Me.GB2.Controls.Add(Me.cbo1)
        Me.GB2.Controls.Add(Me.cbo2)
        Me.GB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB2.Location = New System.Drawing.Point(404, 366)
        Me.GB2.Margin = New System.Windows.Forms.Padding(4)
        Me.GB2.Name = "GB2"
        Me.GB2.Padding = New System.Windows.Forms.Padding(4)
        Me.GB2.Size = New System.Drawing.Size(468, 71)
        Me.GB2.TabIndex = 4
        Me.GB2.TabStop = False
        Me.GB2.Text = "Turnout Details"
        Me.GB2.Visible = False
        '
        'cbo1
        '
        Me.cbo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo1.FormattingEnabled = True
        Me.cbo1.Items.AddRange(New Object() {"60 Kg 1 in 12 CFH (CMS-CONC)", "52 Kg 1 in 12 CFH (CMS-CONC)", "60 Kg 1 in 12 CFH (ORDY-W)", "52 Kg 1 in 12 SFH/CFH (ORDY-W)", "90 R 1 in 12 SFH/CFH (ORDY-W)", "52 Kg 1 in 12 SFH/CFH (CMS-W)", "90 R 1 in 12 SFH/CFH" & _
                    " (CMS-W)", "60 Kg/52 Kg/90 R 1 in 8.5 CFH (CMS-CONC)", "60 Kg 1 in 8.5 SLH (ORDY-W)", "52 Kg 1 in 8.5 SLH/CFH (ORDY-W)", "90 R 1 in 8.5 SLH/CFH (ORDY-W)", "52 Kg 1 in 8.5 SLH/CFH (CMS-W)", "90 R in 1 in 8.5 SLH/CFH (CMS-W)", "60 Kg 1 in " & _
                    "16 CFH (CMS-CONC)", "52 Kg 1 in 16 CFH (ORDY-W)", "52 Kg 1 in 16 HS-CFH (ORDY-W)", "90 R 1 in 16 CFH (ORDY-W)", "52 Kg 1 in 16 CFH (CMS-W)", "52 Kg 1 in 16 HS-CFH (CMS-W)", "90 R 1 in 16 CFH (CMS-W)", "60 Kg 1 in 20 CFH (CMS-CONC)", "90" & _
                    " R 1 in 20 CFH (ORDY-W)", "90R 1 in 20 CFH (CMS-W)", "WDFC 60kg 1 in 12 LdCurRad 460000", "WDFC 60Kg 1 in 8.5 LdCurRad 218000", "EDFC 60Kg 1 in 12 LdCurRad 440522", "EDFC 60Kg 1 in 12 LdCurRad 555000"})
        Me.cbo1.Location = New System.Drawing.Point(29, 20)
        Me.cbo1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbo1.Name = "cbo1"
        Me.cbo1.Size = New System.Drawing.Size(452, 28)
        Me.cbo1.TabIndex = 30
        Me.cbo1.Text = "Rail and Type of Crossing"
        '
        'cbo2
        '
        Me.cbo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbo2.FormattingEnabled = True
        Me.cbo2.Items.AddRange(New Object() {"52 Kg 1 in 12 CFH (CMS-CONC)", "90 R 1 in 12 Partly CFH (ORDY-W)", "75 R 1 in 12 SFH/CFH (ORDY-W)", "60 R 1 in 12 SFH/CFH (ORDY-W)", "75 R 1 in 12 SFH/CFH (CMS-W)", "60 R 1 in 12 SFH/CFH (CMS-W)", "52 Kg 1 in 8.5 CFH (CMS-CONC)"})
        Me.cbo2.Location = New System.Drawing.Point(65, 26)
        Me.cbo2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbo2.Name = "cbo2"
        Me.cbo2.Size = New System.Drawing.Size(429, 26)
        Me.cbo2.TabIndex = 0
        Me.cbo2.Text = "Rail and Type of Crossing"
        Me.cbo2.Visible = False
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Blue
        Me.lblTitle.Location = New System.Drawing.Point(253, 11)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(525, 33)
        Me.lblTitle.TabIndex = 62
        Me.lblTitle.Text = "Connections to Straight Parallel Tracks"
        '
        'txtK
        '
        Me.txtK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtK.Location = New System.Drawing.Point(492, 561)
        Me.txtK.Margin = New System.Windows.Forms.Padding(4)
        Me.txtK.Name = "txtK"
        Me.txtK.Size = New System.Drawing.Size(89, 26)
        Me.txtK.TabIndex = 13
        Me.txtK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtK.Visible = False
        '
        'PB1
        '
        Me.PB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB1.Image = CType(resources.GetObject("PB1.Image"), System.Drawing.Image)
        Me.PB1.Location = New System.Drawing.Point(505, 71)
        Me.PB1.Margin = New System.Windows.Forms.Padding(4)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(463, 281)
        Me.PB1.TabIndex = 102
        Me.PB1.TabStop = False
        Me.PB1.Visible = False
        '
        'PB2
        '
        Me.PB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB2.Image = CType(resources.GetObject("PB2.Image"), System.Drawing.Image)
        Me.PB2.Location = New System.Drawing.Point(505, 71)
        Me.PB2.Margin = New System.Windows.Forms.Padding(4)
        Me.PB2.Name = "PB2"
        Me.PB2.Size = New System.Drawing.Size(455, 286)
        Me.PB2.TabIndex = 103
        Me.PB2.TabStop = False
        Me.PB2.Visible = False
        '
        'PB3
        '
        Me.PB3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB3.Image = CType(resources.GetObject("PB3.Image"), System.Drawing.Image)
        Me.PB3.Location = New System.Drawing.Point(527, 73)
        Me.PB3.Margin = New System.Windows.Forms.Padding(4)
        Me.PB3.Name = "PB3"
        Me.PB3.Size = New System.Drawing.Size(434, 280)
        Me.PB3.TabIndex = 104
        Me.PB3.TabStop = False
        Me.PB3.Visible = False
        '
        'txtTrcent
        '
        Me.txtTrcent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTrcent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrcent.Location = New System.Drawing.Point(905, 447)
        Me.txtTrcent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTrcent.Name = "txtTrcent"
        Me.txtTrcent.Size = New System.Drawing.Size(93, 26)
        Me.txtTrcent.TabIndex = 5
        Me.txtTrcent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTrcent
        '
        Me.lblTrcent.AutoSize = True
        Me.lblTrcent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrcent.Location = New System.Drawing.Point(677, 450)
        Me.lblTrcent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTrcent.Name = "lblTrcent"
        Me.lblTrcent.Size = New System.Drawing.Size(201, 20)
        Me.lblTrcent.TabIndex = 105
        Me.lblTrcent.Text = "Track Centre in mms ?"
        '
        'txtDeg
        '
        Me.txtDeg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDeg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeg.Location = New System.Drawing.Point(213, 436)
        Me.txtDeg.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDeg.Name = "txtDeg"
        Me.txtDeg.ReadOnly = True
        Me.txtDeg.Size = New System.Drawing.Size(50, 26)
        Me.txtDeg.TabIndex = 108
        Me.txtDeg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDeg.Visible = False
        '
        'lblPhi
        '
        Me.lblPhi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhi.Location = New System.Drawing.Point(16, 432)
        Me.lblPhi.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPhi.Name = "lblPhi"
        Me.lblPhi.Size = New System.Drawing.Size(189, 42)
        Me.lblPhi.TabIndex = 107
        Me.lblPhi.Text = "Angle Phi in Degrees, minutes and Seconds"
        Me.lblPhi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPhi.Visible = False
        '
        'txtMin
        '
        Me.txtMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMin.Location = New System.Drawing.Point(272, 436)
        Me.txtMin.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMin.Name = "txtMin"
        Me.txtMin.ReadOnly = True
        Me.txtMin.Size = New System.Drawing.Size(50, 26)
        Me.txtMin.TabIndex = 109
        Me.txtMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMin.Visible = False
        '
        'txtSec
        '
        Me.txtSec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSec.Location = New System.Drawing.Point(337, 436)
        Me.txtSec.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSec.Name = "txtSec"
        Me.txtSec.ReadOnly = True
        Me.txtSec.Size = New System.Drawing.Size(50, 26)
        Me.txtSec.TabIndex = 110
        Me.txtSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSec.Visible = False
        '
        'txtY1
        '
        Me.txtY1.BackColor = System.Drawing.Color.Gainsboro
        Me.txtY1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtY1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY1.Location = New System.Drawing.Point(541, 789)
        Me.txtY1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtY1.Name = "txtY1"
        Me.txtY1.ReadOnly = True
        Me.txtY1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtY1.Size = New System.Drawing.Size(93, 26)
        Me.txtY1.TabIndex = 111
        Me.txtY1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtY1.Visible = False
        '
        'txtT2
        '
        Me.txtT2.BackColor = System.Drawing.Color.Gainsboro
        Me.txtT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT2.Location = New System.Drawing.Point(541, 748)
        Me.txtT2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtT2.Name = "txtT2"
        Me.txtT2.ReadOnly = True
        Me.txtT2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtT2.Size = New System.Drawing.Size(93, 26)
        Me.txtT2.TabIndex = 112
        Me.txtT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtT2.Visible = False
        '
        'lblTime
        '
        Me.lblTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTime.Location = New System.Drawing.Point(63, 11)
        Me.lblTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(133, 43)
        Me.lblTime.TabIndex = 270
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Grid1
        '
        Me.Grid1.AllowUserToAddRows = False
        Me.Grid1.AllowUserToDeleteRows = False
        Me.Grid1.AllowUserToResizeColumns = False
        Me.Grid1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Grid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid1.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.Grid1.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Grid1.Location = New System.Drawing.Point(51, 417)
        Me.Grid1.Margin = New System.Windows.Forms.Padding(4)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.RowHeadersVisible = False
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Grid1.Size = New System.Drawing.Size(124, 20)
        Me.Grid1.TabIndex = 271
        Me.Grid1.Visible = False
        '
        'Column1
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column1.HeaderText = "S.No."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 40
        '
        'Column2
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column2.HeaderText = "Turnout Details"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 230
        '
        'Column3
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column3.HeaderText = "Track Centre"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 60
        '
        'Column4
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column4.HeaderText = "Turn in Curve Radius"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 70
        '
        'Column5
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column5.HeaderText = "Straight Length"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 70
        '
        'Column6
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column6.HeaderText = "Over all Length"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 70
        '
        'btnFI
        '
        Me.btnFI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFI.Location = New System.Drawing.Point(689, 711)
        Me.btnFI.Margin = New System.Windows.Forms.Padding(4)
        Me.btnFI.Name = "btnFI"
        Me.btnFI.Size = New System.Drawing.Size(99, 32)
        Me.btnFI.TabIndex = 272
        Me.btnFI.Text = "Transfer"
        Me.btnFI.UseVisualStyleBackColor = True
        Me.btnFI.Visible = False
        '
        'btnShow
        '
        Me.btnShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShow.Location = New System.Drawing.Point(796, 715)
        Me.btnShow.Margin = New System.Windows.Forms.Padding(4)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(89, 33)
        Me.btnShow.TabIndex = 273
        Me.btnShow.Text = "Show"
        Me.btnShow.UseVisualStyleBackColor = True
        Me.btnShow.Visible = False
        '
        'btnHide
        '
        Me.btnHide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHide.Location = New System.Drawing.Point(796, 716)
        Me.btnHide.Margin = New System.Windows.Forms.Padding(4)
        Me.btnHide.Name = "btnHide"
        Me.btnHide.Size = New System.Drawing.Size(89, 32)
        Me.btnHide.TabIndex = 274
        Me.btnHide.Text = "Hide"
        Me.btnHide.UseVisualStyleBackColor = True
        Me.btnHide.Visible = False
        '
        'txtModK
        '
        Me.txtModK.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.RecentlyUsedList
        Me.txtModK.BackColor = System.Drawing.Color.Gainsboro
        Me.txtModK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtModK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModK.ForeColor = System.Drawing.Color.Blue
        Me.txtModK.Location = New System.Drawing.Point(458, 652)
        Me.txtModK.Margin = New System.Windows.Forms.Padding(4)
        Me.txtModK.Name = "txtModK"
        Me.txtModK.ReadOnly = True
        Me.txtModK.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtModK.Size = New System.Drawing.Size(71, 26)
        Me.txtModK.TabIndex = 276
        Me.txtModK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtModK.Visible = False
        '
        'txtConc
        '
        Me.txtConc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.RecentlyUsedList
        Me.txtConc.BackColor = System.Drawing.Color.Gainsboro
        Me.txtConc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtConc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConc.ForeColor = System.Drawing.Color.Blue
        Me.txtConc.Location = New System.Drawing.Point(7, 716)
        Me.txtConc.Margin = New System.Windows.Forms.Padding(4)
        Me.txtConc.Name = "txtConc"
        Me.txtConc.ReadOnly = True
        Me.txtConc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtConc.Size = New System.Drawing.Size(627, 26)
        Me.txtConc.TabIndex = 277
        Me.txtConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtConc.Visible = False
        '
        'Form5
        '
        Me.AcceptButton = Me.btnCompute
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1045, 918)
        Me.Controls.Add(Me.txtConc)
        Me.Controls.Add(Me.txtModK)
        Me.Controls.Add(Me.btnHide)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.btnFI)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.txtT2)
        Me.Controls.Add(Me.txtY1)
        Me.Controls.Add(Me.txtSec)
        Me.Controls.Add(Me.PB3)
        Me.Controls.Add(Me.txtMin)
        Me.Controls.Add(Me.txtDeg)
        Me.Controls.Add(Me.lblPhi)
        Me.Controls.Add(Me.txtTrcent)
        Me.Controls.Add(Me.lblTrcent)
        Me.Controls.Add(Me.PB2)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.txtK)
        Me.Controls.Add(Me.lblModK)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.txtOL)
        Me.Controls.Add(Me.lblOL)
        Me.Controls.Add(Me.txtTNC)
        Me.Controls.Add(Me.lblTNC)
        Me.Controls.Add(Me.txtT1)
        Me.Controls.Add(Me.txtX1)
        Me.Controls.Add(Me.lblT)
        Me.Controls.Add(Me.lblX1Y1)
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.lblX)
        Me.Controls.Add(Me.txtS)
        Me.Controls.Add(Me.lblK)
        Me.Controls.Add(Me.txtM)
        Me.Controls.Add(Me.lblM)
        Me.Controls.Add(Me.txtA)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.txtN)
        Me.Controls.Add(Me.GB3)
        Me.Controls.Add(Me.txtGauge)
        Me.Controls.Add(Me.lblGauge)
        Me.Controls.Add(Me.txtKm)
        Me.Controls.Add(Me.lblKm)
        Me.Controls.Add(Me.txtSection)
        Me.Controls.Add(Me.lblSection)
        Me.Controls.Add(Me.lblS)
        Me.Controls.Add(Me.txtRadius)
        Me.Controls.Add(Me.lblRadius)
        Me.Controls.Add(Me.txtType)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.lblOther)
        Me.Controls.Add(Me.GB1)
        Me.Controls.Add(Me.GB2)
        Me.Controls.Add(Me.lblTitle)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form5"
        Me.Text = "Connections to Straight Parallell Tracks at Normal Spacing and at Large Spacing " & _
            "with or without a given straight (All Dimensions are in mms)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GB3.ResumeLayout(False)
        Me.GB3.PerformLayout()
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        Me.GB2.ResumeLayout(False)
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblModK As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents txtOL As System.Windows.Forms.TextBox
    Friend WithEvents lblOL As System.Windows.Forms.Label
    Friend WithEvents txtTNC As System.Windows.Forms.TextBox
    Friend WithEvents lblTNC As System.Windows.Forms.Label
    Friend WithEvents txtT1 As System.Windows.Forms.TextBox
    Friend WithEvents txtX1 As System.Windows.Forms.TextBox
    Friend WithEvents PDG1 As System.Windows.Forms.PrintDialog
    Friend WithEvents lblT As System.Windows.Forms.Label
    Friend WithEvents lblX1Y1 As System.Windows.Forms.Label
    Friend WithEvents txtX As System.Windows.Forms.TextBox
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txtS As System.Windows.Forms.TextBox
    Friend WithEvents lblK As System.Windows.Forms.Label
    Friend WithEvents txtM As System.Windows.Forms.TextBox
    Friend WithEvents lblM As System.Windows.Forms.Label
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents txtN As System.Windows.Forms.TextBox
    Friend WithEvents GB3 As System.Windows.Forms.GroupBox
    Friend WithEvents optT2 As System.Windows.Forms.RadioButton
    Friend WithEvents optT1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtGauge As System.Windows.Forms.TextBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents lblGauge As System.Windows.Forms.Label
    Friend WithEvents txtKm As System.Windows.Forms.TextBox
    Friend WithEvents lblKm As System.Windows.Forms.Label
    Friend WithEvents txtSection As System.Windows.Forms.TextBox
    Friend WithEvents lblSection As System.Windows.Forms.Label
    Friend WithEvents lblS As System.Windows.Forms.Label
    Friend WithEvents txtRadius As System.Windows.Forms.TextBox
    Friend WithEvents lblRadius As System.Windows.Forms.Label
    Friend WithEvents txtType As System.Windows.Forms.TextBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblOther As System.Windows.Forms.Label
    Friend WithEvents GB1 As System.Windows.Forms.GroupBox
    Friend WithEvents optG2 As System.Windows.Forms.RadioButton
    Friend WithEvents optG1 As System.Windows.Forms.RadioButton
    Friend WithEvents GB2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbo2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtK As System.Windows.Forms.TextBox
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB3 As System.Windows.Forms.PictureBox
    Friend WithEvents optT3 As System.Windows.Forms.RadioButton
    Friend WithEvents txtTrcent As System.Windows.Forms.TextBox
    Friend WithEvents lblTrcent As System.Windows.Forms.Label
    Friend WithEvents txtDeg As System.Windows.Forms.TextBox
    Friend WithEvents lblPhi As System.Windows.Forms.Label
    Friend WithEvents txtMin As System.Windows.Forms.TextBox
    Friend WithEvents txtSec As System.Windows.Forms.TextBox
    Friend WithEvents txtY1 As System.Windows.Forms.TextBox
    Friend WithEvents txtT2 As System.Windows.Forms.TextBox
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnHide As System.Windows.Forms.Button
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents btnFI As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtModK As System.Windows.Forms.TextBox
    Friend WithEvents txtConc As System.Windows.Forms.TextBox
    Friend WithEvents cbo1 As System.Windows.Forms.ComboBox
End Class

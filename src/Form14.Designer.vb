<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form14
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form14))
        Me.txtTrcent = New System.Windows.Forms.TextBox()
        Me.lblTrcent = New System.Windows.Forms.Label()
        Me.PDG1 = New System.Windows.Forms.PrintDialog()
        Me.txtK = New System.Windows.Forms.TextBox()
        Me.lblAngle = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnCompute = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.txtOL = New System.Windows.Forms.TextBox()
        Me.lblOL = New System.Windows.Forms.Label()
        Me.txtTNC = New System.Windows.Forms.TextBox()
        Me.lblTNC = New System.Windows.Forms.Label()
        Me.txtRC = New System.Windows.Forms.TextBox()
        Me.lblRc = New System.Windows.Forms.Label()
        Me.txtS = New System.Windows.Forms.TextBox()
        Me.lblK = New System.Windows.Forms.Label()
        Me.txtM = New System.Windows.Forms.TextBox()
        Me.lblM = New System.Windows.Forms.Label()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.lblA = New System.Windows.Forms.Label()
        Me.txtN = New System.Windows.Forms.TextBox()
        Me.txtGauge = New System.Windows.Forms.TextBox()
        Me.lblGauge = New System.Windows.Forms.Label()
        Me.txtKm = New System.Windows.Forms.TextBox()
        Me.lblKm = New System.Windows.Forms.Label()
        Me.txtSection = New System.Windows.Forms.TextBox()
        Me.lblSection = New System.Windows.Forms.Label()
        Me.lblS = New System.Windows.Forms.Label()
        Me.txtRm = New System.Windows.Forms.TextBox()
        Me.lblRm = New System.Windows.Forms.Label()
        Me.txtType = New System.Windows.Forms.TextBox()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblOther = New System.Windows.Forms.Label()
        Me.GB1 = New System.Windows.Forms.GroupBox()
        Me.optG2 = New System.Windows.Forms.RadioButton()
        Me.optG1 = New System.Windows.Forms.RadioButton()
        Me.GB2 = New System.Windows.Forms.GroupBox()
        Me.cbo2 = New System.Windows.Forms.ComboBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.txtConc = New System.Windows.Forms.TextBox()
        Me.txtModK = New System.Windows.Forms.TextBox()
        Me.lblModK = New System.Windows.Forms.Label()
        Me.cbo1 = New System.Windows.Forms.ComboBox()
        Me.GB1.SuspendLayout()
        Me.GB2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTrcent
        '
        Me.txtTrcent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTrcent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrcent.Location = New System.Drawing.Point(916, 513)
        Me.txtTrcent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTrcent.Name = "txtTrcent"
        Me.txtTrcent.Size = New System.Drawing.Size(93, 26)
        Me.txtTrcent.TabIndex = 6
        Me.txtTrcent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTrcent
        '
        Me.lblTrcent.AutoSize = True
        Me.lblTrcent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrcent.Location = New System.Drawing.Point(688, 517)
        Me.lblTrcent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTrcent.Name = "lblTrcent"
        Me.lblTrcent.Size = New System.Drawing.Size(201, 20)
        Me.lblTrcent.TabIndex = 142
        Me.lblTrcent.Text = "Track Centre in mms ?"
        '
        'PDG1
        '
        Me.PDG1.UseEXDialog = True
        '
        'txtK
        '
        Me.txtK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtK.Location = New System.Drawing.Point(500, 676)
        Me.txtK.Margin = New System.Windows.Forms.Padding(4)
        Me.txtK.Name = "txtK"
        Me.txtK.Size = New System.Drawing.Size(89, 26)
        Me.txtK.TabIndex = 141
        Me.txtK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtK.Visible = False
        '
        'lblAngle
        '
        Me.lblAngle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAngle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAngle.ForeColor = System.Drawing.Color.Blue
        Me.lblAngle.Location = New System.Drawing.Point(49, 722)
        Me.lblAngle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAngle.Name = "lblAngle"
        Me.lblAngle.Size = New System.Drawing.Size(342, 46)
        Me.lblAngle.TabIndex = 140
        Me.lblAngle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAngle.Visible = False
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(888, 806)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(120, 43)
        Me.btnClose.TabIndex = 139
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(888, 755)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(120, 43)
        Me.btnPrint.TabIndex = 138
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(760, 755)
        Me.btnReset.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(120, 43)
        Me.btnReset.TabIndex = 137
        Me.btnReset.Text = "&Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnCompute
        '
        Me.btnCompute.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompute.Location = New System.Drawing.Point(760, 806)
        Me.btnCompute.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(120, 43)
        Me.btnCompute.TabIndex = 136
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'PrintDocument1
        '
        '
        'txtOL
        '
        Me.txtOL.BackColor = System.Drawing.Color.Gainsboro
        Me.txtOL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOL.Location = New System.Drawing.Point(921, 700)
        Me.txtOL.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOL.Name = "txtOL"
        Me.txtOL.ReadOnly = True
        Me.txtOL.Size = New System.Drawing.Size(87, 26)
        Me.txtOL.TabIndex = 134
        Me.txtOL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblOL
        '
        Me.lblOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOL.Location = New System.Drawing.Point(597, 690)
        Me.lblOL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblOL.Name = "lblOL"
        Me.lblOL.Size = New System.Drawing.Size(317, 41)
        Me.lblOL.TabIndex = 133
        Me.lblOL.Text = "Overall length  in mms (measured along outer rail of Main line) ?"
        Me.lblOL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTNC
        '
        Me.txtTNC.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTNC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTNC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTNC.Location = New System.Drawing.Point(916, 660)
        Me.txtTNC.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTNC.Name = "txtTNC"
        Me.txtTNC.ReadOnly = True
        Me.txtTNC.Size = New System.Drawing.Size(93, 26)
        Me.txtTNC.TabIndex = 132
        Me.txtTNC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTNC
        '
        Me.lblTNC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTNC.Location = New System.Drawing.Point(708, 662)
        Me.lblTNC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTNC.Name = "lblTNC"
        Me.lblTNC.Size = New System.Drawing.Size(200, 27)
        Me.lblTNC.TabIndex = 131
        Me.lblTNC.Text = "Distance X in mms ?"
        '
        'txtRC
        '
        Me.txtRC.BackColor = System.Drawing.Color.Gainsboro
        Me.txtRC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRC.Location = New System.Drawing.Point(916, 625)
        Me.txtRC.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRC.Name = "txtRC"
        Me.txtRC.ReadOnly = True
        Me.txtRC.Size = New System.Drawing.Size(93, 26)
        Me.txtRC.TabIndex = 130
        Me.txtRC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRc
        '
        Me.lblRc.AutoSize = True
        Me.lblRc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRc.Location = New System.Drawing.Point(647, 633)
        Me.lblRc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRc.Name = "lblRc"
        Me.lblRc.Size = New System.Drawing.Size(235, 20)
        Me.lblRc.TabIndex = 129
        Me.lblRc.Text = "Connecting curve Radius ?"
        '
        'txtS
        '
        Me.txtS.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS.Location = New System.Drawing.Point(916, 591)
        Me.txtS.Margin = New System.Windows.Forms.Padding(4)
        Me.txtS.Name = "txtS"
        Me.txtS.ReadOnly = True
        Me.txtS.Size = New System.Drawing.Size(93, 26)
        Me.txtS.TabIndex = 128
        Me.txtS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblK
        '
        Me.lblK.AutoSize = True
        Me.lblK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblK.Location = New System.Drawing.Point(403, 679)
        Me.lblK.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblK.Name = "lblK"
        Me.lblK.Size = New System.Drawing.Size(87, 20)
        Me.lblK.TabIndex = 124
        Me.lblK.Text = "K (mm) ?"
        Me.lblK.Visible = False
        '
        'txtM
        '
        Me.txtM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM.Location = New System.Drawing.Point(309, 679)
        Me.txtM.Margin = New System.Windows.Forms.Padding(4)
        Me.txtM.Name = "txtM"
        Me.txtM.Size = New System.Drawing.Size(85, 26)
        Me.txtM.TabIndex = 123
        Me.txtM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtM.Visible = False
        '
        'lblM
        '
        Me.lblM.AutoSize = True
        Me.lblM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM.Location = New System.Drawing.Point(213, 683)
        Me.lblM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblM.Name = "lblM"
        Me.lblM.Size = New System.Drawing.Size(90, 20)
        Me.lblM.TabIndex = 122
        Me.lblM.Text = "M (mm) ?"
        Me.lblM.Visible = False
        '
        'txtA
        '
        Me.txtA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA.Location = New System.Drawing.Point(128, 683)
        Me.txtA.Margin = New System.Windows.Forms.Padding(4)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(83, 26)
        Me.txtA.TabIndex = 121
        Me.txtA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtA.Visible = False
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.Location = New System.Drawing.Point(24, 687)
        Me.lblA.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(93, 20)
        Me.lblA.TabIndex = 120
        Me.lblA.Text = "A  (mm) ?"
        Me.lblA.Visible = False
        '
        'txtN
        '
        Me.txtN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtN.Location = New System.Drawing.Point(240, 630)
        Me.txtN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtN.Name = "txtN"
        Me.txtN.Size = New System.Drawing.Size(61, 26)
        Me.txtN.TabIndex = 118
        Me.txtN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtN.Visible = False
        '
        'txtGauge
        '
        Me.txtGauge.BackColor = System.Drawing.Color.Gainsboro
        Me.txtGauge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGauge.Location = New System.Drawing.Point(825, 465)
        Me.txtGauge.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGauge.Name = "txtGauge"
        Me.txtGauge.ReadOnly = True
        Me.txtGauge.Size = New System.Drawing.Size(183, 26)
        Me.txtGauge.TabIndex = 114
        Me.txtGauge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGauge.Visible = False
        '
        'lblGauge
        '
        Me.lblGauge.AutoSize = True
        Me.lblGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGauge.Location = New System.Drawing.Point(729, 469)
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
        Me.txtKm.Location = New System.Drawing.Point(495, 464)
        Me.txtKm.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKm.Name = "txtKm"
        Me.txtKm.Size = New System.Drawing.Size(101, 26)
        Me.txtKm.TabIndex = 1
        Me.txtKm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKm
        '
        Me.lblKm.AutoSize = True
        Me.lblKm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKm.Location = New System.Drawing.Point(272, 464)
        Me.lblKm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblKm.Name = "lblKm"
        Me.lblKm.Size = New System.Drawing.Size(198, 20)
        Me.lblKm.TabIndex = 112
        Me.lblKm.Text = "Km and TP Numbers ?"
        '
        'txtSection
        '
        Me.txtSection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSection.Location = New System.Drawing.Point(120, 462)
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
        Me.lblSection.Location = New System.Drawing.Point(16, 464)
        Me.lblSection.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSection.Name = "lblSection"
        Me.lblSection.Size = New System.Drawing.Size(88, 20)
        Me.lblSection.TabIndex = 110
        Me.lblSection.Text = "Section ?"
        '
        'lblS
        '
        Me.lblS.AutoSize = True
        Me.lblS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS.Location = New System.Drawing.Point(491, 594)
        Me.lblS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblS.Name = "lblS"
        Me.lblS.Size = New System.Drawing.Size(392, 20)
        Me.lblS.TabIndex = 127
        Me.lblS.Text = "Distance Back to Back of the crossings (S) ?"
        '
        'txtRm
        '
        Me.txtRm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRm.Location = New System.Drawing.Point(916, 556)
        Me.txtRm.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRm.Name = "txtRm"
        Me.txtRm.Size = New System.Drawing.Size(93, 26)
        Me.txtRm.TabIndex = 7
        Me.txtRm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRm
        '
        Me.lblRm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRm.Location = New System.Drawing.Point(689, 548)
        Me.lblRm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRm.Name = "lblRm"
        Me.lblRm.Size = New System.Drawing.Size(213, 48)
        Me.lblRm.TabIndex = 125
        Me.lblRm.Text = "Radius of inner Curve in mms ?"
        Me.lblRm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtType
        '
        Me.txtType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtType.Location = New System.Drawing.Point(309, 630)
        Me.txtType.Margin = New System.Windows.Forms.Padding(4)
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(258, 26)
        Me.txtType.TabIndex = 119
        Me.txtType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtType.Visible = False
        '
        'lblType
        '
        Me.lblType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.Location = New System.Drawing.Point(55, 630)
        Me.lblType.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(177, 27)
        Me.lblType.TabIndex = 117
        Me.lblType.Text = "Turnout Type ? 1 in "
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblType.Visible = False
        '
        'lblOther
        '
        Me.lblOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOther.ForeColor = System.Drawing.Color.Red
        Me.lblOther.Location = New System.Drawing.Point(69, 503)
        Me.lblOther.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblOther.Name = "lblOther"
        Me.lblOther.Size = New System.Drawing.Size(253, 43)
        Me.lblOther.TabIndex = 115
        Me.lblOther.Text = "For Turnouts not listed in the drop down Menu Click HERE..."
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.optG2)
        Me.GB1.Controls.Add(Me.optG1)
        Me.GB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB1.Location = New System.Drawing.Point(464, 497)
        Me.GB1.Margin = New System.Windows.Forms.Padding(4)
        Me.GB1.Name = "GB1"
        Me.GB1.Padding = New System.Windows.Forms.Padding(4)
        Me.GB1.Size = New System.Drawing.Size(179, 52)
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
        'GB2
        '
        Me.GB2.Controls.Add(Me.cbo1)
        Me.GB2.Controls.Add(Me.cbo2)
        Me.GB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB2.Location = New System.Drawing.Point(49, 556)
        Me.GB2.Margin = New System.Windows.Forms.Padding(4)
        Me.GB2.Name = "GB2"
        Me.GB2.Padding = New System.Windows.Forms.Padding(4)
        Me.GB2.Size = New System.Drawing.Size(491, 64)
        Me.GB2.TabIndex = 116
        Me.GB2.TabStop = False
        Me.GB2.Text = "Turnout Details"
        Me.GB2.Visible = False
        '
        'cbo2
        '
        Me.cbo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbo2.FormattingEnabled = True
        Me.cbo2.Items.AddRange(New Object() {"52 Kg 1 in 12 CFH (CMS-CONC)", "90 R 1 in 12 Partly CFH (ORDY-W)", "75 R 1 in 12 SFH/CFH (ORDY-W)", "60 R 1 in 12 SFH/CFH (ORDY-W)", "75 R 1 in 12 SFH/CFH (CMS-W)", "60 R 1 in 12 SFH/CFH (CMS-W)", "52 Kg 1 in 8.5 CFH (CMS-CONC)"})
        Me.cbo2.Location = New System.Drawing.Point(40, 26)
        Me.cbo2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbo2.Name = "cbo2"
        Me.cbo2.Size = New System.Drawing.Size(421, 26)
        Me.cbo2.TabIndex = 5
        Me.cbo2.Text = "Rail and Type of Crossing"
        Me.cbo2.Visible = False
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Blue
        Me.lblTitle.Location = New System.Drawing.Point(213, 25)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(604, 33)
        Me.lblTitle.TabIndex = 109
        Me.lblTitle.Text = "Cross overs between Curved  Parallel Tracks"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(193, 80)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(693, 348)
        Me.PictureBox1.TabIndex = 144
        Me.PictureBox1.TabStop = False
        '
        'lblTime
        '
        Me.lblTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTime.Location = New System.Drawing.Point(881, 22)
        Me.lblTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(133, 43)
        Me.lblTime.TabIndex = 270
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtConc
        '
        Me.txtConc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.RecentlyUsedList
        Me.txtConc.BackColor = System.Drawing.Color.Gainsboro
        Me.txtConc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtConc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConc.ForeColor = System.Drawing.Color.Blue
        Me.txtConc.Location = New System.Drawing.Point(20, 841)
        Me.txtConc.Margin = New System.Windows.Forms.Padding(4)
        Me.txtConc.Name = "txtConc"
        Me.txtConc.ReadOnly = True
        Me.txtConc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtConc.Size = New System.Drawing.Size(547, 26)
        Me.txtConc.TabIndex = 280
        Me.txtConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtConc.Visible = False
        '
        'txtModK
        '
        Me.txtModK.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.RecentlyUsedList
        Me.txtModK.BackColor = System.Drawing.Color.Gainsboro
        Me.txtModK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtModK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModK.ForeColor = System.Drawing.Color.Blue
        Me.txtModK.Location = New System.Drawing.Point(487, 787)
        Me.txtModK.Margin = New System.Windows.Forms.Padding(4)
        Me.txtModK.Name = "txtModK"
        Me.txtModK.ReadOnly = True
        Me.txtModK.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtModK.Size = New System.Drawing.Size(71, 26)
        Me.txtModK.TabIndex = 279
        Me.txtModK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtModK.Visible = False
        '
        'lblModK
        '
        Me.lblModK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblModK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblModK.Location = New System.Drawing.Point(49, 778)
        Me.lblModK.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblModK.Name = "lblModK"
        Me.lblModK.Size = New System.Drawing.Size(430, 42)
        Me.lblModK.TabIndex = 278
        Me.lblModK.Text = "For the specied numbers of Sleeper removal  or retention of all long sleepers the" & _
    " Value of B ?"
        Me.lblModK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblModK.Visible = False
        '
        'cbo1
        '
        Me.cbo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo1.FormattingEnabled = True
        Me.cbo1.Items.AddRange(New Object() {"60 Kg 1 in 12 CFH (CMS-CONC)", "52 Kg 1 in 12 CFH (CMS-CONC)", "60 Kg 1 in 12 CFH (ORDY-W)", "52 Kg 1 in 12 SFH/CFH (ORDY-W)", "90 R 1 in 12 SFH/CFH (ORDY-W)", "52 Kg 1 in 12 SFH/CFH (CMS-W)", "90 R 1 in 12 SFH/CFH (CMS-W)", "60 Kg/52 Kg/90 R 1 in 8.5 CFH (CMS-CONC)", "60 Kg 1 in 8.5 SLH (ORDY-W)", "52 Kg 1 in 8.5 SLH/CFH (ORDY-W)", "90 R 1 in 8.5 SLH/CFH (ORDY-W)", "52 Kg 1 in 8.5 SLH/CFH (CMS-W)", "90 R in 1 in 8.5 SLH/CFH (CMS-W)", "60 Kg 1 in 16 CFH (CMS-CONC)", "52 Kg 1 in 16 CFH (ORDY-W)", "52 Kg 1 in 16 HS-CFH (ORDY-W)", "90 R 1 in 16 CFH (ORDY-W)", "52 Kg 1 in 16 CFH (CMS-W)", "52 Kg 1 in 16 HS-CFH (CMS-W)", "90 R 1 in 16 CFH (CMS-W)", "60 Kg 1 in 20 CFH (CMS-CONC)", "90 R 1 in 20 CFH (ORDY-W)", "90R 1 in 20 CFH (CMS-W)", "WDFC 60kg 1 in 12 LdCurRad 460000", "WDFC 60Kg 1 in 8.5 LdCurRad 218000", "EDFC 60Kg 1 in 12 LdCurRad 440522", "EDFC 60Kg 1 in 12 LdCurRad 555000"})
        Me.cbo1.Location = New System.Drawing.Point(19, 18)
        Me.cbo1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbo1.Name = "cbo1"
        Me.cbo1.Size = New System.Drawing.Size(452, 28)
        Me.cbo1.TabIndex = 31
        Me.cbo1.Text = "Rail and Type of Crossing"
        '
        'Form14
        '
        Me.AcceptButton = Me.btnCompute
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1045, 918)
        Me.Controls.Add(Me.txtConc)
        Me.Controls.Add(Me.txtModK)
        Me.Controls.Add(Me.lblModK)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtTrcent)
        Me.Controls.Add(Me.lblTrcent)
        Me.Controls.Add(Me.txtK)
        Me.Controls.Add(Me.lblAngle)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.txtOL)
        Me.Controls.Add(Me.lblOL)
        Me.Controls.Add(Me.txtTNC)
        Me.Controls.Add(Me.lblTNC)
        Me.Controls.Add(Me.txtRC)
        Me.Controls.Add(Me.lblRc)
        Me.Controls.Add(Me.txtS)
        Me.Controls.Add(Me.lblK)
        Me.Controls.Add(Me.txtM)
        Me.Controls.Add(Me.lblM)
        Me.Controls.Add(Me.txtA)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.txtN)
        Me.Controls.Add(Me.txtGauge)
        Me.Controls.Add(Me.lblGauge)
        Me.Controls.Add(Me.txtKm)
        Me.Controls.Add(Me.lblKm)
        Me.Controls.Add(Me.txtSection)
        Me.Controls.Add(Me.lblSection)
        Me.Controls.Add(Me.lblS)
        Me.Controls.Add(Me.txtRm)
        Me.Controls.Add(Me.lblRm)
        Me.Controls.Add(Me.txtType)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.lblOther)
        Me.Controls.Add(Me.GB1)
        Me.Controls.Add(Me.GB2)
        Me.Controls.Add(Me.lblTitle)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form14"
        Me.Text = "Crossovers betweencurved Parallel tracks (All dimensions are in mms)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        Me.GB2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtTrcent As System.Windows.Forms.TextBox
    Friend WithEvents lblTrcent As System.Windows.Forms.Label
    Friend WithEvents PDG1 As System.Windows.Forms.PrintDialog
    Friend WithEvents txtK As System.Windows.Forms.TextBox
    Friend WithEvents lblAngle As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents txtOL As System.Windows.Forms.TextBox
    Friend WithEvents lblOL As System.Windows.Forms.Label
    Friend WithEvents txtTNC As System.Windows.Forms.TextBox
    Friend WithEvents lblTNC As System.Windows.Forms.Label
    Friend WithEvents txtRC As System.Windows.Forms.TextBox
    Friend WithEvents lblRc As System.Windows.Forms.Label
    Friend WithEvents txtS As System.Windows.Forms.TextBox
    Friend WithEvents lblK As System.Windows.Forms.Label
    Friend WithEvents txtM As System.Windows.Forms.TextBox
    Friend WithEvents lblM As System.Windows.Forms.Label
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents txtN As System.Windows.Forms.TextBox
    Friend WithEvents txtGauge As System.Windows.Forms.TextBox
    Friend WithEvents lblGauge As System.Windows.Forms.Label
    Friend WithEvents txtKm As System.Windows.Forms.TextBox
    Friend WithEvents lblKm As System.Windows.Forms.Label
    Friend WithEvents txtSection As System.Windows.Forms.TextBox
    Friend WithEvents lblSection As System.Windows.Forms.Label
    Friend WithEvents lblS As System.Windows.Forms.Label
    Friend WithEvents txtRm As System.Windows.Forms.TextBox
    Friend WithEvents lblRm As System.Windows.Forms.Label
    Friend WithEvents txtType As System.Windows.Forms.TextBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblOther As System.Windows.Forms.Label
    Friend WithEvents GB1 As System.Windows.Forms.GroupBox
    Friend WithEvents optG2 As System.Windows.Forms.RadioButton
    Friend WithEvents optG1 As System.Windows.Forms.RadioButton
    Friend WithEvents GB2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbo2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents txtConc As System.Windows.Forms.TextBox
    Friend WithEvents txtModK As System.Windows.Forms.TextBox
    Friend WithEvents lblModK As System.Windows.Forms.Label
    Friend WithEvents cbo1 As System.Windows.Forms.ComboBox
End Class

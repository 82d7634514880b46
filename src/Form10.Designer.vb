<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtY1 = New System.Windows.Forms.TextBox()
        Me.txtSec = New System.Windows.Forms.TextBox()
        Me.txtMin = New System.Windows.Forms.TextBox()
        Me.txtDeg = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblPhi = New System.Windows.Forms.Label()
        Me.txtTrcent = New System.Windows.Forms.TextBox()
        Me.lblTrcent = New System.Windows.Forms.Label()
        Me.txtK = New System.Windows.Forms.TextBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCompute = New System.Windows.Forms.Button()
        Me.PDG1 = New System.Windows.Forms.PrintDialog()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.txtOL = New System.Windows.Forms.TextBox()
        Me.lblOL = New System.Windows.Forms.Label()
        Me.txtTNC = New System.Windows.Forms.TextBox()
        Me.lblTNC = New System.Windows.Forms.Label()
        Me.txtT1 = New System.Windows.Forms.TextBox()
        Me.txtX1 = New System.Windows.Forms.TextBox()
        Me.lblT = New System.Windows.Forms.Label()
        Me.lblX1Y1 = New System.Windows.Forms.Label()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.lblX = New System.Windows.Forms.Label()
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
        Me.lblGauge = New System.Windows.Forms.Label()
        Me.lblKm = New System.Windows.Forms.Label()
        Me.lblSection = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.txtKm = New System.Windows.Forms.TextBox()
        Me.txtSection = New System.Windows.Forms.TextBox()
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
        Me.cbo2 = New System.Windows.Forms.ComboBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.PB2 = New System.Windows.Forms.PictureBox()
        Me.PB3 = New System.Windows.Forms.PictureBox()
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
        Me.lblWarning = New System.Windows.Forms.Label()
        Me.txtConc = New System.Windows.Forms.TextBox()
        Me.txtModK = New System.Windows.Forms.TextBox()
        Me.lblModK = New System.Windows.Forms.Label()
        Me.cbo1 = New System.Windows.Forms.ComboBox()
        Me.GB3.SuspendLayout()
        Me.GB1.SuspendLayout()
        Me.GB2.SuspendLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtY1
        '
        Me.txtY1.BackColor = System.Drawing.Color.Gainsboro
        Me.txtY1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtY1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY1.Location = New System.Drawing.Point(541, 792)
        Me.txtY1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtY1.Name = "txtY1"
        Me.txtY1.ReadOnly = True
        Me.txtY1.Size = New System.Drawing.Size(93, 26)
        Me.txtY1.TabIndex = 159
        Me.txtY1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtY1.Visible = False
        '
        'txtSec
        '
        Me.txtSec.BackColor = System.Drawing.Color.Gainsboro
        Me.txtSec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSec.Location = New System.Drawing.Point(353, 452)
        Me.txtSec.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSec.Name = "txtSec"
        Me.txtSec.ReadOnly = True
        Me.txtSec.Size = New System.Drawing.Size(50, 26)
        Me.txtSec.TabIndex = 158
        Me.txtSec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSec.Visible = False
        '
        'txtMin
        '
        Me.txtMin.BackColor = System.Drawing.Color.Gainsboro
        Me.txtMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMin.Location = New System.Drawing.Point(288, 452)
        Me.txtMin.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMin.Name = "txtMin"
        Me.txtMin.ReadOnly = True
        Me.txtMin.Size = New System.Drawing.Size(50, 26)
        Me.txtMin.TabIndex = 157
        Me.txtMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMin.Visible = False
        '
        'txtDeg
        '
        Me.txtDeg.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDeg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDeg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeg.Location = New System.Drawing.Point(229, 452)
        Me.txtDeg.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDeg.Name = "txtDeg"
        Me.txtDeg.ReadOnly = True
        Me.txtDeg.Size = New System.Drawing.Size(50, 26)
        Me.txtDeg.TabIndex = 156
        Me.txtDeg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDeg.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'lblPhi
        '
        Me.lblPhi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhi.Location = New System.Drawing.Point(32, 448)
        Me.lblPhi.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPhi.Name = "lblPhi"
        Me.lblPhi.Size = New System.Drawing.Size(189, 42)
        Me.lblPhi.TabIndex = 155
        Me.lblPhi.Text = "Angle Phi in Degrees, minutes and Seconds"
        Me.lblPhi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPhi.Visible = False
        '
        'txtTrcent
        '
        Me.txtTrcent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTrcent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrcent.ForeColor = System.Drawing.Color.Black
        Me.txtTrcent.Location = New System.Drawing.Point(916, 513)
        Me.txtTrcent.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTrcent.Name = "txtTrcent"
        Me.txtTrcent.ReadOnly = True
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
        Me.lblTrcent.TabIndex = 153
        Me.lblTrcent.Text = "Track Centre in mms ?"
        '
        'txtK
        '
        Me.txtK.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtK.Location = New System.Drawing.Point(529, 609)
        Me.txtK.Margin = New System.Windows.Forms.Padding(4)
        Me.txtK.Name = "txtK"
        Me.txtK.Size = New System.Drawing.Size(89, 26)
        Me.txtK.TabIndex = 152
        Me.txtK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtK.Visible = False
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(912, 816)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 32)
        Me.btnClose.TabIndex = 150
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(817, 816)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(85, 32)
        Me.btnPrint.TabIndex = 149
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCompute
        '
        Me.btnCompute.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompute.Location = New System.Drawing.Point(908, 741)
        Me.btnCompute.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(103, 30)
        Me.btnCompute.TabIndex = 147
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'PDG1
        '
        Me.PDG1.UseEXDialog = True
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(908, 778)
        Me.btnReset.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(101, 31)
        Me.btnReset.TabIndex = 148
        Me.btnReset.Text = "&Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'txtOL
        '
        Me.txtOL.BackColor = System.Drawing.Color.Gainsboro
        Me.txtOL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOL.Location = New System.Drawing.Point(916, 706)
        Me.txtOL.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOL.Name = "txtOL"
        Me.txtOL.ReadOnly = True
        Me.txtOL.Size = New System.Drawing.Size(93, 26)
        Me.txtOL.TabIndex = 145
        Me.txtOL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblOL
        '
        Me.lblOL.AutoSize = True
        Me.lblOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOL.Location = New System.Drawing.Point(673, 714)
        Me.lblOL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblOL.Name = "lblOL"
        Me.lblOL.Size = New System.Drawing.Size(215, 20)
        Me.lblOL.TabIndex = 144
        Me.lblOL.Text = "Overall length  in mms ?"
        '
        'txtTNC
        '
        Me.txtTNC.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTNC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTNC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTNC.Location = New System.Drawing.Point(916, 663)
        Me.txtTNC.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTNC.Name = "txtTNC"
        Me.txtTNC.ReadOnly = True
        Me.txtTNC.Size = New System.Drawing.Size(93, 26)
        Me.txtTNC.TabIndex = 143
        Me.txtTNC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTNC
        '
        Me.lblTNC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTNC.Location = New System.Drawing.Point(593, 663)
        Me.lblTNC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTNC.Name = "lblTNC"
        Me.lblTNC.Size = New System.Drawing.Size(315, 47)
        Me.lblTNC.TabIndex = 142
        Me.lblTNC.Text = "Distance TNC to TNC (measured along X axis) in mms ?"
        Me.lblTNC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtT1
        '
        Me.txtT1.BackColor = System.Drawing.Color.Gainsboro
        Me.txtT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT1.Location = New System.Drawing.Point(440, 758)
        Me.txtT1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtT1.Name = "txtT1"
        Me.txtT1.ReadOnly = True
        Me.txtT1.Size = New System.Drawing.Size(93, 26)
        Me.txtT1.TabIndex = 141
        Me.txtT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtT1.Visible = False
        '
        'txtX1
        '
        Me.txtX1.BackColor = System.Drawing.Color.Gainsboro
        Me.txtX1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX1.Location = New System.Drawing.Point(440, 796)
        Me.txtX1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtX1.Name = "txtX1"
        Me.txtX1.ReadOnly = True
        Me.txtX1.Size = New System.Drawing.Size(93, 26)
        Me.txtX1.TabIndex = 139
        Me.txtX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtX1.Visible = False
        '
        'lblT
        '
        Me.lblT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT.Location = New System.Drawing.Point(39, 761)
        Me.lblT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT.Name = "lblT"
        Me.lblT.Size = New System.Drawing.Size(381, 20)
        Me.lblT.TabIndex = 140
        Me.lblT.Text = "Tangent Length in mms ?"
        Me.lblT.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblT.Visible = False
        '
        'lblX1Y1
        '
        Me.lblX1Y1.AutoSize = True
        Me.lblX1Y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX1Y1.Location = New System.Drawing.Point(115, 799)
        Me.lblX1Y1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblX1Y1.Name = "lblX1Y1"
        Me.lblX1Y1.Size = New System.Drawing.Size(284, 20)
        Me.lblX1Y1.TabIndex = 138
        Me.lblX1Y1.Text = "Coordinates X1 and Y1 in mms ?"
        Me.lblX1Y1.Visible = False
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.Gainsboro
        Me.txtX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX.Location = New System.Drawing.Point(916, 620)
        Me.txtX.Margin = New System.Windows.Forms.Padding(4)
        Me.txtX.Name = "txtX"
        Me.txtX.ReadOnly = True
        Me.txtX.Size = New System.Drawing.Size(93, 26)
        Me.txtX.TabIndex = 137
        Me.txtX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblX
        '
        Me.lblX.AutoSize = True
        Me.lblX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX.Location = New System.Drawing.Point(713, 628)
        Me.lblX.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(185, 20)
        Me.lblX.TabIndex = 136
        Me.lblX.Text = "Distance X in mms ?"
        '
        'txtS
        '
        Me.txtS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS.Location = New System.Drawing.Point(916, 582)
        Me.txtS.Margin = New System.Windows.Forms.Padding(4)
        Me.txtS.Name = "txtS"
        Me.txtS.ReadOnly = True
        Me.txtS.Size = New System.Drawing.Size(93, 26)
        Me.txtS.TabIndex = 8
        Me.txtS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblK
        '
        Me.lblK.AutoSize = True
        Me.lblK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblK.Location = New System.Drawing.Point(432, 613)
        Me.lblK.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblK.Name = "lblK"
        Me.lblK.Size = New System.Drawing.Size(87, 20)
        Me.lblK.TabIndex = 131
        Me.lblK.Text = "K (mm) ?"
        Me.lblK.Visible = False
        '
        'txtM
        '
        Me.txtM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM.Location = New System.Drawing.Point(339, 613)
        Me.txtM.Margin = New System.Windows.Forms.Padding(4)
        Me.txtM.Name = "txtM"
        Me.txtM.Size = New System.Drawing.Size(85, 26)
        Me.txtM.TabIndex = 130
        Me.txtM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtM.Visible = False
        '
        'lblM
        '
        Me.lblM.AutoSize = True
        Me.lblM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM.Location = New System.Drawing.Point(243, 617)
        Me.lblM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblM.Name = "lblM"
        Me.lblM.Size = New System.Drawing.Size(90, 20)
        Me.lblM.TabIndex = 129
        Me.lblM.Text = "M (mm) ?"
        Me.lblM.Visible = False
        '
        'txtA
        '
        Me.txtA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA.Location = New System.Drawing.Point(157, 617)
        Me.txtA.Margin = New System.Windows.Forms.Padding(4)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(83, 26)
        Me.txtA.TabIndex = 128
        Me.txtA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtA.Visible = False
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.Location = New System.Drawing.Point(53, 620)
        Me.lblA.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(93, 20)
        Me.lblA.TabIndex = 127
        Me.lblA.Text = "A  (mm) ?"
        Me.lblA.Visible = False
        '
        'txtN
        '
        Me.txtN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtN.Location = New System.Drawing.Point(269, 575)
        Me.txtN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtN.Name = "txtN"
        Me.txtN.Size = New System.Drawing.Size(61, 26)
        Me.txtN.TabIndex = 125
        Me.txtN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtN.Visible = False
        '
        'GB3
        '
        Me.GB3.Controls.Add(Me.optT3)
        Me.GB3.Controls.Add(Me.optT2)
        Me.GB3.Controls.Add(Me.optT1)
        Me.GB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB3.Location = New System.Drawing.Point(43, 252)
        Me.GB3.Margin = New System.Windows.Forms.Padding(4)
        Me.GB3.Name = "GB3"
        Me.GB3.Padding = New System.Windows.Forms.Padding(4)
        Me.GB3.Size = New System.Drawing.Size(369, 157)
        Me.GB3.TabIndex = 4
        Me.GB3.TabStop = False
        Me.GB3.Text = "Connection Type"
        '
        'optT3
        '
        Me.optT3.AutoSize = True
        Me.optT3.Location = New System.Drawing.Point(24, 82)
        Me.optT3.Margin = New System.Windows.Forms.Padding(4)
        Me.optT3.Name = "optT3"
        Me.optT3.Size = New System.Drawing.Size(315, 21)
        Me.optT3.TabIndex = 6
        Me.optT3.TabStop = True
        Me.optT3.Text = "3. At Large Spacing with Given Straight"
        Me.optT3.UseVisualStyleBackColor = True
        '
        'optT2
        '
        Me.optT2.AutoSize = True
        Me.optT2.Location = New System.Drawing.Point(24, 54)
        Me.optT2.Margin = New System.Windows.Forms.Padding(4)
        Me.optT2.Name = "optT2"
        Me.optT2.Size = New System.Drawing.Size(291, 21)
        Me.optT2.TabIndex = 5
        Me.optT2.TabStop = True
        Me.optT2.Text = "2. At Large Spacing with no Straight"
        Me.optT2.UseVisualStyleBackColor = True
        '
        'optT1
        '
        Me.optT1.AutoSize = True
        Me.optT1.Location = New System.Drawing.Point(24, 26)
        Me.optT1.Margin = New System.Windows.Forms.Padding(4)
        Me.optT1.Name = "optT1"
        Me.optT1.Size = New System.Drawing.Size(182, 21)
        Me.optT1.TabIndex = 3
        Me.optT1.TabStop = True
        Me.optT1.Text = "1. At Normal Spacing"
        Me.optT1.UseVisualStyleBackColor = True
        '
        'txtGauge
        '
        Me.txtGauge.BackColor = System.Drawing.Color.Gainsboro
        Me.txtGauge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGauge.Location = New System.Drawing.Point(175, 218)
        Me.txtGauge.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGauge.Name = "txtGauge"
        Me.txtGauge.ReadOnly = True
        Me.txtGauge.Size = New System.Drawing.Size(183, 26)
        Me.txtGauge.TabIndex = 3
        Me.txtGauge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGauge.Visible = False
        '
        'lblGauge
        '
        Me.lblGauge.AutoSize = True
        Me.lblGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGauge.Location = New System.Drawing.Point(59, 222)
        Me.lblGauge.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblGauge.Name = "lblGauge"
        Me.lblGauge.Size = New System.Drawing.Size(79, 20)
        Me.lblGauge.TabIndex = 119
        Me.lblGauge.Text = "Gauge ?"
        Me.lblGauge.Visible = False
        '
        'lblKm
        '
        Me.lblKm.AutoSize = True
        Me.lblKm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKm.Location = New System.Drawing.Point(69, 112)
        Me.lblKm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblKm.Name = "lblKm"
        Me.lblKm.Size = New System.Drawing.Size(198, 20)
        Me.lblKm.TabIndex = 118
        Me.lblKm.Text = "Km and TP Numbers ?"
        '
        'lblSection
        '
        Me.lblSection.AutoSize = True
        Me.lblSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSection.Location = New System.Drawing.Point(171, 72)
        Me.lblSection.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSection.Name = "lblSection"
        Me.lblSection.Size = New System.Drawing.Size(88, 20)
        Me.lblSection.TabIndex = 116
        Me.lblSection.Text = "Section ?"
        '
        'txtKm
        '
        Me.txtKm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKm.Location = New System.Drawing.Point(291, 112)
        Me.txtKm.Margin = New System.Windows.Forms.Padding(4)
        Me.txtKm.Name = "txtKm"
        Me.txtKm.Size = New System.Drawing.Size(133, 26)
        Me.txtKm.TabIndex = 1
        Me.txtKm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSection
        '
        Me.txtSection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSection.Location = New System.Drawing.Point(287, 68)
        Me.txtSection.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSection.Name = "txtSection"
        Me.txtSection.Size = New System.Drawing.Size(133, 26)
        Me.txtSection.TabIndex = 0
        Me.txtSection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS
        '
        Me.lblS.AutoSize = True
        Me.lblS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS.Location = New System.Drawing.Point(652, 586)
        Me.lblS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblS.Name = "lblS"
        Me.lblS.Size = New System.Drawing.Size(243, 20)
        Me.lblS.TabIndex = 134
        Me.lblS.Text = "Length of Straight in mms ?"
        '
        'txtRadius
        '
        Me.txtRadius.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRadius.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRadius.Location = New System.Drawing.Point(916, 548)
        Me.txtRadius.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRadius.Name = "txtRadius"
        Me.txtRadius.ReadOnly = True
        Me.txtRadius.Size = New System.Drawing.Size(93, 26)
        Me.txtRadius.TabIndex = 7
        Me.txtRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRadius.Visible = False
        '
        'lblRadius
        '
        Me.lblRadius.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRadius.Location = New System.Drawing.Point(689, 539)
        Me.lblRadius.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRadius.Name = "lblRadius"
        Me.lblRadius.Size = New System.Drawing.Size(213, 48)
        Me.lblRadius.TabIndex = 132
        Me.lblRadius.Text = "Radius of Connecting Curve in mms ?"
        Me.lblRadius.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRadius.Visible = False
        '
        'txtType
        '
        Me.txtType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtType.Location = New System.Drawing.Point(339, 575)
        Me.txtType.Margin = New System.Windows.Forms.Padding(4)
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(258, 26)
        Me.txtType.TabIndex = 126
        Me.txtType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtType.Visible = False
        '
        'lblType
        '
        Me.lblType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.Location = New System.Drawing.Point(84, 575)
        Me.lblType.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(177, 27)
        Me.lblType.TabIndex = 124
        Me.lblType.Text = "Turnout Type ? 1 in "
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblType.Visible = False
        '
        'lblOther
        '
        Me.lblOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOther.ForeColor = System.Drawing.Color.Red
        Me.lblOther.Location = New System.Drawing.Point(8, 513)
        Me.lblOther.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblOther.Name = "lblOther"
        Me.lblOther.Size = New System.Drawing.Size(253, 43)
        Me.lblOther.TabIndex = 122
        Me.lblOther.Text = "For Turnouts not listed in the drop down Menu Click HERE..."
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.optG2)
        Me.GB1.Controls.Add(Me.optG1)
        Me.GB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB1.Location = New System.Drawing.Point(72, 150)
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
        Me.optG2.TabIndex = 2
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
        'GB2
        '
        Me.GB2.Controls.Add(Me.cbo1)
        Me.GB2.Controls.Add(Me.cbo2)
        Me.GB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB2.Location = New System.Drawing.Point(420, 407)
        Me.GB2.Margin = New System.Windows.Forms.Padding(4)
        Me.GB2.Name = "GB2"
        Me.GB2.Padding = New System.Windows.Forms.Padding(4)
        Me.GB2.Size = New System.Drawing.Size(499, 71)
        Me.GB2.TabIndex = 5
        Me.GB2.TabStop = False
        Me.GB2.Text = "Turnout Details"
        Me.GB2.Visible = False
        '
        'cbo2
        '
        Me.cbo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbo2.FormattingEnabled = True
        Me.cbo2.Items.AddRange(New Object() {"52 Kg 1 in 12 CFH (CMS-CONC)", "90 R 1 in 12 Partly CFH (ORDY-W)", "75 R 1 in 12 SFH/CFH (ORDY-W)", "60 R 1 in 12 SFH/CFH (ORDY-W)", "75 R 1 in 12 SFH/CFH (CMS-W)", "60 R 1 in 12 SFH/CFH (CMS-W)", "52 Kg 1 in 8.5 CFH (CMS-CONC)"})
        Me.cbo2.Location = New System.Drawing.Point(27, 25)
        Me.cbo2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbo2.Name = "cbo2"
        Me.cbo2.Size = New System.Drawing.Size(448, 26)
        Me.cbo2.TabIndex = 4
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
        Me.lblTitle.Location = New System.Drawing.Point(84, 11)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(618, 33)
        Me.lblTitle.TabIndex = 115
        Me.lblTitle.Text = "Cross Overs between Straight  Parallel Tracks"
        '
        'PB1
        '
        Me.PB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB1.Image = CType(resources.GetObject("PB1.Image"), System.Drawing.Image)
        Me.PB1.Location = New System.Drawing.Point(475, 63)
        Me.PB1.Margin = New System.Windows.Forms.Padding(4)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(518, 310)
        Me.PB1.TabIndex = 161
        Me.PB1.TabStop = False
        Me.PB1.Visible = False
        '
        'PB2
        '
        Me.PB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB2.Image = CType(resources.GetObject("PB2.Image"), System.Drawing.Image)
        Me.PB2.Location = New System.Drawing.Point(495, 68)
        Me.PB2.Margin = New System.Windows.Forms.Padding(4)
        Me.PB2.Name = "PB2"
        Me.PB2.Size = New System.Drawing.Size(535, 294)
        Me.PB2.TabIndex = 162
        Me.PB2.TabStop = False
        Me.PB2.Visible = False
        '
        'PB3
        '
        Me.PB3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB3.Image = CType(resources.GetObject("PB3.Image"), System.Drawing.Image)
        Me.PB3.Location = New System.Drawing.Point(459, 66)
        Me.PB3.Margin = New System.Windows.Forms.Padding(4)
        Me.PB3.Name = "PB3"
        Me.PB3.Size = New System.Drawing.Size(571, 306)
        Me.PB3.TabIndex = 163
        Me.PB3.TabStop = False
        Me.PB3.Visible = False
        '
        'lblTime
        '
        Me.lblTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTime.Location = New System.Drawing.Point(876, 9)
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
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Grid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle40
        Me.Grid1.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.Grid1.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Grid1.Location = New System.Drawing.Point(43, 417)
        Me.Grid1.Margin = New System.Windows.Forms.Padding(4)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.RowHeadersVisible = False
        Me.Grid1.RowTemplate.ReadOnly = True
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Grid1.Size = New System.Drawing.Size(124, 20)
        Me.Grid1.TabIndex = 272
        Me.Grid1.Visible = False
        '
        'Column1
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle42
        Me.Column1.HeaderText = "S.No."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 40
        '
        'Column2
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle43
        Me.Column2.HeaderText = "Turnout Details"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 230
        '
        'Column3
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle44
        Me.Column3.HeaderText = "Track Centre"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 60
        '
        'Column4
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle45
        Me.Column4.HeaderText = "Turn in Curve Radius"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 70
        '
        'Column5
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle46
        Me.Column5.HeaderText = "Straight Length"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 70
        '
        'Column6
        '
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle47
        Me.Column6.HeaderText = "Over all Length"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 70
        '
        'btnFI
        '
        Me.btnFI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFI.Location = New System.Drawing.Point(692, 741)
        Me.btnFI.Margin = New System.Windows.Forms.Padding(4)
        Me.btnFI.Name = "btnFI"
        Me.btnFI.Size = New System.Drawing.Size(101, 32)
        Me.btnFI.TabIndex = 273
        Me.btnFI.Text = "Transfer"
        Me.btnFI.UseVisualStyleBackColor = True
        Me.btnFI.Visible = False
        '
        'btnShow
        '
        Me.btnShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShow.Location = New System.Drawing.Point(801, 742)
        Me.btnShow.Margin = New System.Windows.Forms.Padding(4)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(84, 28)
        Me.btnShow.TabIndex = 274
        Me.btnShow.Text = "Show"
        Me.btnShow.UseVisualStyleBackColor = True
        Me.btnShow.Visible = False
        '
        'btnHide
        '
        Me.btnHide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHide.Location = New System.Drawing.Point(804, 741)
        Me.btnHide.Margin = New System.Windows.Forms.Padding(4)
        Me.btnHide.Name = "btnHide"
        Me.btnHide.Size = New System.Drawing.Size(81, 30)
        Me.btnHide.TabIndex = 275
        Me.btnHide.Text = "Hide"
        Me.btnHide.UseVisualStyleBackColor = True
        Me.btnHide.Visible = False
        '
        'lblWarning
        '
        Me.lblWarning.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarning.ForeColor = System.Drawing.Color.Red
        Me.lblWarning.Location = New System.Drawing.Point(269, 490)
        Me.lblWarning.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(412, 81)
        Me.lblWarning.TabIndex = 276
        Me.lblWarning.Text = "For any significant saving in over all length you should have a minimum track cent" & _
    "re of 8 metres under this option. suggest that the Problem be solved under option" & _
    " number 1"
        Me.lblWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWarning.Visible = False
        '
        'txtConc
        '
        Me.txtConc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.RecentlyUsedList
        Me.txtConc.BackColor = System.Drawing.Color.Gainsboro
        Me.txtConc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtConc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConc.ForeColor = System.Drawing.Color.Blue
        Me.txtConc.Location = New System.Drawing.Point(13, 724)
        Me.txtConc.Margin = New System.Windows.Forms.Padding(4)
        Me.txtConc.Name = "txtConc"
        Me.txtConc.ReadOnly = True
        Me.txtConc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtConc.Size = New System.Drawing.Size(621, 26)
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
        Me.txtModK.Location = New System.Drawing.Point(462, 674)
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
        Me.lblModK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblModK.Location = New System.Drawing.Point(57, 665)
        Me.lblModK.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblModK.Name = "lblModK"
        Me.lblModK.Size = New System.Drawing.Size(383, 42)
        Me.lblModK.TabIndex = 278
        Me.lblModK.Text = "For the specied numbers of Sleeper removal or retention of all long sleepers Valu" & _
    "e of B ?"
        Me.lblModK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblModK.Visible = False
        '
        'cbo1
        '
        Me.cbo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo1.FormattingEnabled = True
        Me.cbo1.Items.AddRange(New Object() {"60 Kg 1 in 12 CFH (CMS-CONC)", "52 Kg 1 in 12 CFH (CMS-CONC)", "60 Kg 1 in 12 CFH (ORDY-W)", "52 Kg 1 in 12 SFH/CFH (ORDY-W)", "90 R 1 in 12 SFH/CFH (ORDY-W)", "52 Kg 1 in 12 SFH/CFH (CMS-W)", "90 R 1 in 12 SFH/CFH (CMS-W)", "60 Kg/52 Kg/90 R 1 in 8.5 CFH (CMS-CONC)", "60 Kg 1 in 8.5 SLH (ORDY-W)", "52 Kg 1 in 8.5 SLH/CFH (ORDY-W)", "90 R 1 in 8.5 SLH/CFH (ORDY-W)", "52 Kg 1 in 8.5 SLH/CFH (CMS-W)", "90 R in 1 in 8.5 SLH/CFH (CMS-W)", "60 Kg 1 in 16 CFH (CMS-CONC)", "52 Kg 1 in 16 CFH (ORDY-W)", "52 Kg 1 in 16 HS-CFH (ORDY-W)", "90 R 1 in 16 CFH (ORDY-W)", "52 Kg 1 in 16 CFH (CMS-W)", "52 Kg 1 in 16 HS-CFH (CMS-W)", "90 R 1 in 16 CFH (CMS-W)", "60 Kg 1 in 20 CFH (CMS-CONC)", "90 R 1 in 20 CFH (ORDY-W)", "90R 1 in 20 CFH (CMS-W)", "WDFC 60kg 1 in 12 LdCurRad 460000", "WDFC 60Kg 1 in 8.5 LdCurRad 218000", "EDFC 60Kg 1 in 12 LdCurRad 440522", "EDFC 60Kg 1 in 12 LdCurRad 555000"})
        Me.cbo1.Location = New System.Drawing.Point(23, 21)
        Me.cbo1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbo1.Name = "cbo1"
        Me.cbo1.Size = New System.Drawing.Size(452, 28)
        Me.cbo1.TabIndex = 31
        Me.cbo1.Text = "Rail and Type of Crossing"
        '
        'Form10
        '
        Me.AcceptButton = Me.btnCompute
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1045, 918)
        Me.Controls.Add(Me.txtConc)
        Me.Controls.Add(Me.txtModK)
        Me.Controls.Add(Me.lblModK)
        Me.Controls.Add(Me.lblWarning)
        Me.Controls.Add(Me.btnHide)
        Me.Controls.Add(Me.PB3)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.btnFI)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.PB2)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.txtY1)
        Me.Controls.Add(Me.txtSec)
        Me.Controls.Add(Me.txtMin)
        Me.Controls.Add(Me.txtDeg)
        Me.Controls.Add(Me.lblPhi)
        Me.Controls.Add(Me.txtTrcent)
        Me.Controls.Add(Me.lblTrcent)
        Me.Controls.Add(Me.txtK)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.btnReset)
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
        Me.Controls.Add(Me.lblKm)
        Me.Controls.Add(Me.lblSection)
        Me.Controls.Add(Me.txtKm)
        Me.Controls.Add(Me.txtSection)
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
        Me.Name = "Form10"
        Me.Text = "CrossOvers between Straight Parallel Tracks (All Dimensions are in mms)"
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
    Friend WithEvents txtY1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSec As System.Windows.Forms.TextBox
    Friend WithEvents txtMin As System.Windows.Forms.TextBox
    Friend WithEvents txtDeg As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblPhi As System.Windows.Forms.Label
    Friend WithEvents txtTrcent As System.Windows.Forms.TextBox
    Friend WithEvents lblTrcent As System.Windows.Forms.Label
    Friend WithEvents txtK As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents PDG1 As System.Windows.Forms.PrintDialog
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents txtOL As System.Windows.Forms.TextBox
    Friend WithEvents lblOL As System.Windows.Forms.Label
    Friend WithEvents txtTNC As System.Windows.Forms.TextBox
    Friend WithEvents lblTNC As System.Windows.Forms.Label
    Friend WithEvents txtT1 As System.Windows.Forms.TextBox
    Friend WithEvents txtX1 As System.Windows.Forms.TextBox
    Friend WithEvents lblT As System.Windows.Forms.Label
    Friend WithEvents lblX1Y1 As System.Windows.Forms.Label
    Friend WithEvents txtX As System.Windows.Forms.TextBox
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents txtS As System.Windows.Forms.TextBox
    Friend WithEvents lblK As System.Windows.Forms.Label
    Friend WithEvents txtM As System.Windows.Forms.TextBox
    Friend WithEvents lblM As System.Windows.Forms.Label
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents txtN As System.Windows.Forms.TextBox
    Friend WithEvents GB3 As System.Windows.Forms.GroupBox
    Friend WithEvents optT3 As System.Windows.Forms.RadioButton
    Friend WithEvents optT2 As System.Windows.Forms.RadioButton
    Friend WithEvents optT1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtGauge As System.Windows.Forms.TextBox
    Friend WithEvents lblGauge As System.Windows.Forms.Label
    Friend WithEvents lblKm As System.Windows.Forms.Label
    Friend WithEvents lblSection As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents txtKm As System.Windows.Forms.TextBox
    Friend WithEvents txtSection As System.Windows.Forms.TextBox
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
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnFI As System.Windows.Forms.Button
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents btnHide As System.Windows.Forms.Button
    Friend WithEvents lblWarning As System.Windows.Forms.Label
    Friend WithEvents txtConc As System.Windows.Forms.TextBox
    Friend WithEvents txtModK As System.Windows.Forms.TextBox
    Friend WithEvents lblModK As System.Windows.Forms.Label
    Friend WithEvents cbo1 As System.Windows.Forms.ComboBox
End Class

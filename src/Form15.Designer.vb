<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form15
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form15))
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PDG1 = New System.Windows.Forms.PrintDialog()
        Me.txtY1 = New System.Windows.Forms.TextBox()
        Me.txtD2 = New System.Windows.Forms.TextBox()
        Me.lblD1 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnCompute = New System.Windows.Forms.Button()
        Me.txtOL = New System.Windows.Forms.TextBox()
        Me.lblOL = New System.Windows.Forms.Label()
        Me.txtX2 = New System.Windows.Forms.TextBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.lblX2Y2 = New System.Windows.Forms.Label()
        Me.txtT = New System.Windows.Forms.TextBox()
        Me.txtX1 = New System.Windows.Forms.TextBox()
        Me.lblT = New System.Windows.Forms.Label()
        Me.lblX1Y1 = New System.Windows.Forms.Label()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.lblX = New System.Windows.Forms.Label()
        Me.txtS = New System.Windows.Forms.TextBox()
        Me.txtG = New System.Windows.Forms.TextBox()
        Me.lblGauge = New System.Windows.Forms.Label()
        Me.txtKm = New System.Windows.Forms.TextBox()
        Me.lblKm = New System.Windows.Forms.Label()
        Me.txtSection = New System.Windows.Forms.TextBox()
        Me.lblSection = New System.Windows.Forms.Label()
        Me.lblS = New System.Windows.Forms.Label()
        Me.txtR1 = New System.Windows.Forms.TextBox()
        Me.lblR = New System.Windows.Forms.Label()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.txtD1 = New System.Windows.Forms.TextBox()
        Me.txtY2 = New System.Windows.Forms.TextBox()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.lblRailSec = New System.Windows.Forms.Label()
        Me.cbo1 = New System.Windows.Forms.ComboBox()
        Me.lblSwitch1 = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.txtConc = New System.Windows.Forms.TextBox()
        Me.txtModK = New System.Windows.Forms.TextBox()
        Me.lblModK = New System.Windows.Forms.Label()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Blue
        Me.lblTitle.Location = New System.Drawing.Point(21, 11)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(765, 33)
        Me.lblTitle.TabIndex = 110
        Me.lblTitle.Text = "Cross overs in double Junction Layouts in multiple Tracks"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'PDG1
        '
        Me.PDG1.AllowCurrentPage = True
        Me.PDG1.AllowSelection = True
        Me.PDG1.UseEXDialog = True
        '
        'txtY1
        '
        Me.txtY1.BackColor = System.Drawing.Color.Gainsboro
        Me.txtY1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtY1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY1.Location = New System.Drawing.Point(908, 674)
        Me.txtY1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtY1.Name = "txtY1"
        Me.txtY1.ReadOnly = True
        Me.txtY1.Size = New System.Drawing.Size(93, 26)
        Me.txtY1.TabIndex = 139
        Me.txtY1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD2
        '
        Me.txtD2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD2.Location = New System.Drawing.Point(908, 490)
        Me.txtD2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtD2.Name = "txtD2"
        Me.txtD2.Size = New System.Drawing.Size(93, 26)
        Me.txtD2.TabIndex = 4
        Me.txtD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblD1
        '
        Me.lblD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD1.Location = New System.Drawing.Point(419, 482)
        Me.lblD1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblD1.Name = "lblD1"
        Me.lblD1.Size = New System.Drawing.Size(385, 42)
        Me.lblD1.TabIndex = 137
        Me.lblD1.Text = "Track centre D1 between Line no 1 and 2 and D2 between Line no 2 and 3 ?"
        Me.lblD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(475, 770)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(120, 43)
        Me.btnClose.TabIndex = 136
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(328, 770)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(120, 43)
        Me.btnPrint.TabIndex = 135
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(179, 770)
        Me.btnReset.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(120, 43)
        Me.btnReset.TabIndex = 134
        Me.btnReset.Text = "&Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnCompute
        '
        Me.btnCompute.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompute.Location = New System.Drawing.Point(45, 770)
        Me.btnCompute.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(120, 43)
        Me.btnCompute.TabIndex = 133
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'txtOL
        '
        Me.txtOL.BackColor = System.Drawing.Color.Gainsboro
        Me.txtOL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOL.Location = New System.Drawing.Point(913, 778)
        Me.txtOL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtOL.Name = "txtOL"
        Me.txtOL.ReadOnly = True
        Me.txtOL.Size = New System.Drawing.Size(93, 26)
        Me.txtOL.TabIndex = 132
        Me.txtOL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblOL
        '
        Me.lblOL.AutoSize = True
        Me.lblOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOL.Location = New System.Drawing.Point(676, 782)
        Me.lblOL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblOL.Name = "lblOL"
        Me.lblOL.Size = New System.Drawing.Size(215, 20)
        Me.lblOL.TabIndex = 131
        Me.lblOL.Text = "Overall length  in mms ?"
        '
        'txtX2
        '
        Me.txtX2.BackColor = System.Drawing.Color.Gainsboro
        Me.txtX2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX2.Location = New System.Drawing.Point(812, 729)
        Me.txtX2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtX2.Name = "txtX2"
        Me.txtX2.ReadOnly = True
        Me.txtX2.Size = New System.Drawing.Size(93, 26)
        Me.txtX2.TabIndex = 130
        Me.txtX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrintDocument1
        '
        '
        'lblX2Y2
        '
        Me.lblX2Y2.AutoSize = True
        Me.lblX2Y2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX2Y2.Location = New System.Drawing.Point(439, 732)
        Me.lblX2Y2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblX2Y2.Name = "lblX2Y2"
        Me.lblX2Y2.Size = New System.Drawing.Size(341, 20)
        Me.lblX2Y2.TabIndex = 129
        Me.lblX2Y2.Text = "Coordinates X2 and Y2 to the Point M ?"
        '
        'txtT
        '
        Me.txtT.BackColor = System.Drawing.Color.Gainsboro
        Me.txtT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT.Location = New System.Drawing.Point(901, 533)
        Me.txtT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtT.Name = "txtT"
        Me.txtT.ReadOnly = True
        Me.txtT.Size = New System.Drawing.Size(93, 26)
        Me.txtT.TabIndex = 128
        Me.txtT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtX1
        '
        Me.txtX1.BackColor = System.Drawing.Color.Gainsboro
        Me.txtX1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX1.Location = New System.Drawing.Point(807, 678)
        Me.txtX1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtX1.Name = "txtX1"
        Me.txtX1.ReadOnly = True
        Me.txtX1.Size = New System.Drawing.Size(93, 26)
        Me.txtX1.TabIndex = 126
        Me.txtX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT
        '
        Me.lblT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT.Location = New System.Drawing.Point(500, 537)
        Me.lblT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblT.Name = "lblT"
        Me.lblT.Size = New System.Drawing.Size(381, 20)
        Me.lblT.TabIndex = 127
        Me.lblT.Text = "Tangent Length to connecting curve ?"
        Me.lblT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblX1Y1
        '
        Me.lblX1Y1.AutoSize = True
        Me.lblX1Y1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX1Y1.Location = New System.Drawing.Point(439, 682)
        Me.lblX1Y1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblX1Y1.Name = "lblX1Y1"
        Me.lblX1Y1.Size = New System.Drawing.Size(336, 20)
        Me.lblX1Y1.TabIndex = 125
        Me.lblX1Y1.Text = "Coordinates X1 and Y1 for the point L?"
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.Gainsboro
        Me.txtX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX.Location = New System.Drawing.Point(908, 640)
        Me.txtX.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtX.Name = "txtX"
        Me.txtX.ReadOnly = True
        Me.txtX.Size = New System.Drawing.Size(93, 26)
        Me.txtX.TabIndex = 124
        Me.txtX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblX
        '
        Me.lblX.AutoSize = True
        Me.lblX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX.Location = New System.Drawing.Point(768, 647)
        Me.lblX.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(118, 20)
        Me.lblX.TabIndex = 123
        Me.lblX.Text = "Distance X ?"
        '
        'txtS
        '
        Me.txtS.BackColor = System.Drawing.Color.Gainsboro
        Me.txtS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS.Location = New System.Drawing.Point(901, 567)
        Me.txtS.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtS.Name = "txtS"
        Me.txtS.ReadOnly = True
        Me.txtS.Size = New System.Drawing.Size(93, 26)
        Me.txtS.TabIndex = 122
        Me.txtS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG
        '
        Me.txtG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtG.Location = New System.Drawing.Point(240, 401)
        Me.txtG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtG.Name = "txtG"
        Me.txtG.ReadOnly = True
        Me.txtG.Size = New System.Drawing.Size(141, 26)
        Me.txtG.TabIndex = 118
        Me.txtG.Text = "Broad Gauge"
        Me.txtG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblGauge
        '
        Me.lblGauge.AutoSize = True
        Me.lblGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGauge.Location = New System.Drawing.Point(148, 400)
        Me.lblGauge.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblGauge.Name = "lblGauge"
        Me.lblGauge.Size = New System.Drawing.Size(76, 20)
        Me.lblGauge.TabIndex = 117
        Me.lblGauge.Text = "Gauge -"
        Me.lblGauge.Visible = False
        '
        'txtKm
        '
        Me.txtKm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKm.Location = New System.Drawing.Point(248, 343)
        Me.txtKm.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtKm.Name = "txtKm"
        Me.txtKm.Size = New System.Drawing.Size(133, 26)
        Me.txtKm.TabIndex = 1
        Me.txtKm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblKm
        '
        Me.lblKm.AutoSize = True
        Me.lblKm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKm.Location = New System.Drawing.Point(25, 343)
        Me.lblKm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblKm.Name = "lblKm"
        Me.lblKm.Size = New System.Drawing.Size(198, 20)
        Me.lblKm.TabIndex = 116
        Me.lblKm.Text = "Km and TP Numbers ?"
        '
        'txtSection
        '
        Me.txtSection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSection.Location = New System.Drawing.Point(248, 294)
        Me.txtSection.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtSection.Name = "txtSection"
        Me.txtSection.Size = New System.Drawing.Size(133, 26)
        Me.txtSection.TabIndex = 0
        Me.txtSection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSection
        '
        Me.lblSection.AutoSize = True
        Me.lblSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSection.Location = New System.Drawing.Point(132, 298)
        Me.lblSection.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSection.Name = "lblSection"
        Me.lblSection.Size = New System.Drawing.Size(88, 20)
        Me.lblSection.TabIndex = 115
        Me.lblSection.Text = "Section ?"
        '
        'lblS
        '
        Me.lblS.AutoSize = True
        Me.lblS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS.Location = New System.Drawing.Point(503, 575)
        Me.lblS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblS.Name = "lblS"
        Me.lblS.Size = New System.Drawing.Size(362, 20)
        Me.lblS.TabIndex = 121
        Me.lblS.Text = "Length of Straight for laying the diamond?"
        '
        'txtR1
        '
        Me.txtR1.BackColor = System.Drawing.Color.Gainsboro
        Me.txtR1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtR1.Location = New System.Drawing.Point(903, 607)
        Me.txtR1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtR1.Name = "txtR1"
        Me.txtR1.ReadOnly = True
        Me.txtR1.Size = New System.Drawing.Size(93, 26)
        Me.txtR1.TabIndex = 120
        Me.txtR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblR
        '
        Me.lblR.AutoSize = True
        Me.lblR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR.Location = New System.Drawing.Point(675, 607)
        Me.lblR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblR.Name = "lblR"
        Me.lblR.Size = New System.Drawing.Size(192, 20)
        Me.lblR.TabIndex = 119
        Me.lblR.Text = "Radius of the Curve ?"
        Me.lblR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PB1
        '
        Me.PB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB1.Image = CType(resources.GetObject("PB1.Image"), System.Drawing.Image)
        Me.PB1.Location = New System.Drawing.Point(473, 63)
        Me.PB1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(531, 401)
        Me.PB1.TabIndex = 141
        Me.PB1.TabStop = False
        '
        'txtD1
        '
        Me.txtD1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtD1.Location = New System.Drawing.Point(807, 490)
        Me.txtD1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtD1.Name = "txtD1"
        Me.txtD1.Size = New System.Drawing.Size(93, 26)
        Me.txtD1.TabIndex = 3
        Me.txtD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtY2
        '
        Me.txtY2.BackColor = System.Drawing.Color.Gainsboro
        Me.txtY2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtY2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY2.Location = New System.Drawing.Point(913, 729)
        Me.txtY2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtY2.Name = "txtY2"
        Me.txtY2.ReadOnly = True
        Me.txtY2.Size = New System.Drawing.Size(93, 26)
        Me.txtY2.TabIndex = 143
        Me.txtY2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNotes
        '
        Me.lblNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes.ForeColor = System.Drawing.Color.Red
        Me.lblNotes.Location = New System.Drawing.Point(16, 106)
        Me.lblNotes.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(444, 185)
        Me.lblNotes.TabIndex = 144
        Me.lblNotes.Text = resources.GetString("lblNotes.Text")
        '
        'lblRailSec
        '
        Me.lblRailSec.AutoSize = True
        Me.lblRailSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRailSec.Location = New System.Drawing.Point(51, 447)
        Me.lblRailSec.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRailSec.Name = "lblRailSec"
        Me.lblRailSec.Size = New System.Drawing.Size(229, 20)
        Me.lblRailSec.TabIndex = 145
        Me.lblRailSec.Text = "Rail Section  60Kg/52Kg ?"
        '
        'cbo1
        '
        Me.cbo1.AutoCompleteCustomSource.AddRange(New String() {"52 Kg", "60 Kg"})
        Me.cbo1.BackColor = System.Drawing.SystemColors.Control
        Me.cbo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo1.FormattingEnabled = True
        Me.cbo1.Items.AddRange(New Object() {"52Kg", "60Kg"})
        Me.cbo1.Location = New System.Drawing.Point(305, 443)
        Me.cbo1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbo1.Name = "cbo1"
        Me.cbo1.Size = New System.Drawing.Size(93, 28)
        Me.cbo1.TabIndex = 2
        Me.cbo1.Text = "60Kg"
        '
        'lblSwitch1
        '
        Me.lblSwitch1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSwitch1.ForeColor = System.Drawing.Color.Blue
        Me.lblSwitch1.Location = New System.Drawing.Point(41, 494)
        Me.lblSwitch1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSwitch1.Name = "lblSwitch1"
        Me.lblSwitch1.Size = New System.Drawing.Size(341, 66)
        Me.lblSwitch1.TabIndex = 147
        Me.lblSwitch1.Text = "Switch Type-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 in 12 curved switch on concrete sleeper Layout with CMS Crossings"
        '
        'lblTime
        '
        Me.lblTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTime.Location = New System.Drawing.Point(872, 9)
        Me.lblTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(133, 43)
        Me.lblTime.TabIndex = 271
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtConc
        '
        Me.txtConc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.RecentlyUsedList
        Me.txtConc.BackColor = System.Drawing.Color.Gainsboro
        Me.txtConc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtConc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConc.ForeColor = System.Drawing.Color.Blue
        Me.txtConc.Location = New System.Drawing.Point(100, 652)
        Me.txtConc.Margin = New System.Windows.Forms.Padding(4)
        Me.txtConc.Name = "txtConc"
        Me.txtConc.ReadOnly = True
        Me.txtConc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtConc.Size = New System.Drawing.Size(434, 26)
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
        Me.txtModK.Location = New System.Drawing.Point(463, 605)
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
        Me.lblModK.Location = New System.Drawing.Point(179, 596)
        Me.lblModK.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblModK.Name = "lblModK"
        Me.lblModK.Size = New System.Drawing.Size(276, 42)
        Me.lblModK.TabIndex = 278
        Me.lblModK.Text = "For the specied numbers of Sleeper removal Value of B"
        Me.lblModK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblModK.Visible = False
        '
        'Form15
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
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblSwitch1)
        Me.Controls.Add(Me.cbo1)
        Me.Controls.Add(Me.lblRailSec)
        Me.Controls.Add(Me.lblNotes)
        Me.Controls.Add(Me.txtY2)
        Me.Controls.Add(Me.txtD1)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.txtY1)
        Me.Controls.Add(Me.txtD2)
        Me.Controls.Add(Me.lblD1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.txtOL)
        Me.Controls.Add(Me.lblOL)
        Me.Controls.Add(Me.txtX2)
        Me.Controls.Add(Me.lblX2Y2)
        Me.Controls.Add(Me.txtT)
        Me.Controls.Add(Me.txtX1)
        Me.Controls.Add(Me.lblT)
        Me.Controls.Add(Me.lblX1Y1)
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.lblX)
        Me.Controls.Add(Me.txtS)
        Me.Controls.Add(Me.txtG)
        Me.Controls.Add(Me.lblGauge)
        Me.Controls.Add(Me.txtKm)
        Me.Controls.Add(Me.lblKm)
        Me.Controls.Add(Me.txtSection)
        Me.Controls.Add(Me.lblSection)
        Me.Controls.Add(Me.lblS)
        Me.Controls.Add(Me.txtR1)
        Me.Controls.Add(Me.lblR)
        Me.Controls.Add(Me.lblTitle)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Form15"
        Me.Text = "Double Junction Layouts on Suburban Tracks ( All dimensions are in mms )"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PDG1 As System.Windows.Forms.PrintDialog
    Friend WithEvents txtY1 As System.Windows.Forms.TextBox
    Friend WithEvents txtD2 As System.Windows.Forms.TextBox
    Friend WithEvents lblD1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents txtOL As System.Windows.Forms.TextBox
    Friend WithEvents lblOL As System.Windows.Forms.Label
    Friend WithEvents txtX2 As System.Windows.Forms.TextBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents lblX2Y2 As System.Windows.Forms.Label
    Friend WithEvents txtT As System.Windows.Forms.TextBox
    Friend WithEvents txtX1 As System.Windows.Forms.TextBox
    Friend WithEvents lblT As System.Windows.Forms.Label
    Friend WithEvents lblX1Y1 As System.Windows.Forms.Label
    Friend WithEvents txtX As System.Windows.Forms.TextBox
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents txtS As System.Windows.Forms.TextBox
    Friend WithEvents txtG As System.Windows.Forms.TextBox
    Friend WithEvents lblGauge As System.Windows.Forms.Label
    Friend WithEvents txtKm As System.Windows.Forms.TextBox
    Friend WithEvents lblKm As System.Windows.Forms.Label
    Friend WithEvents txtSection As System.Windows.Forms.TextBox
    Friend WithEvents lblSection As System.Windows.Forms.Label
    Friend WithEvents lblS As System.Windows.Forms.Label
    Friend WithEvents txtR1 As System.Windows.Forms.TextBox
    Friend WithEvents lblR As System.Windows.Forms.Label
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtD1 As System.Windows.Forms.TextBox
    Friend WithEvents txtY2 As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents lblRailSec As System.Windows.Forms.Label
    Friend WithEvents cbo1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSwitch1 As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents txtConc As System.Windows.Forms.TextBox
    Friend WithEvents txtModK As System.Windows.Forms.TextBox
    Friend WithEvents lblModK As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.GB1 = New System.Windows.Forms.GroupBox()
        Me.opt6 = New System.Windows.Forms.RadioButton()
        Me.opt5 = New System.Windows.Forms.RadioButton()
        Me.opt4 = New System.Windows.Forms.RadioButton()
        Me.opt3 = New System.Windows.Forms.RadioButton()
        Me.opt2 = New System.Windows.Forms.RadioButton()
        Me.opt1 = New System.Windows.Forms.RadioButton()
        Me.btnProceed = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.GB1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.opt6)
        Me.GB1.Controls.Add(Me.opt5)
        Me.GB1.Controls.Add(Me.opt4)
        Me.GB1.Controls.Add(Me.opt3)
        Me.GB1.Controls.Add(Me.opt2)
        Me.GB1.Controls.Add(Me.opt1)
        Me.GB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB1.Location = New System.Drawing.Point(16, 16)
        Me.GB1.Margin = New System.Windows.Forms.Padding(4)
        Me.GB1.Name = "GB1"
        Me.GB1.Padding = New System.Windows.Forms.Padding(4)
        Me.GB1.Size = New System.Drawing.Size(1000, 149)
        Me.GB1.TabIndex = 0
        Me.GB1.TabStop = False
        Me.GB1.Text = "Layout Type"
        '
        'opt6
        '
        Me.opt6.AutoSize = True
        Me.opt6.Location = New System.Drawing.Point(8, 107)
        Me.opt6.Margin = New System.Windows.Forms.Padding(4)
        Me.opt6.Name = "opt6"
        Me.opt6.Size = New System.Drawing.Size(154, 29)
        Me.opt6.TabIndex = 5
        Me.opt6.TabStop = True
        Me.opt6.Text = "Double Junction Layouts on Suburban Tracks"
        Me.opt6.UseVisualStyleBackColor = True
        '
        'opt5
        '
        Me.opt5.AutoSize = True
        Me.opt5.Location = New System.Drawing.Point(8, 69)
        Me.opt5.Margin = New System.Windows.Forms.Padding(4)
        Me.opt5.Name = "opt5"
        Me.opt5.Size = New System.Drawing.Size(154, 29)
        Me.opt5.TabIndex = 4
        Me.opt5.TabStop = True
        Me.opt5.Text = "Crossovers betweencurved Parallel tracks"
        Me.opt5.UseVisualStyleBackColor = True
        '
        'opt4
        '
        Me.opt4.AutoSize = True
        Me.opt4.Location = New System.Drawing.Point(8, 31)
        Me.opt4.Margin = New System.Windows.Forms.Padding(4)
        Me.opt4.Name = "opt4"
        Me.opt4.Size = New System.Drawing.Size(154, 29)
        Me.opt4.TabIndex = 3
        Me.opt4.TabStop = True
        Me.opt4.UseVisualStyleBackColor = True
        Me.opt4.Visible = False
        '
        'opt3
        '
        Me.opt3.AutoSize = True
        Me.opt3.Location = New System.Drawing.Point(8, 31)
        Me.opt3.Margin = New System.Windows.Forms.Padding(4)
        Me.opt3.Name = "opt3"
        Me.opt3.Size = New System.Drawing.Size(154, 29)
        Me.opt3.TabIndex = 2
        Me.opt3.TabStop = True
        Me.opt3.UseVisualStyleBackColor = True
        Me.opt3.Visible = False
        '
        'opt2
        '
        Me.opt2.AutoSize = True
        Me.opt2.Location = New System.Drawing.Point(8, 31)
        Me.opt2.Margin = New System.Windows.Forms.Padding(4)
        Me.opt2.Name = "opt2"
        Me.opt2.Size = New System.Drawing.Size(154, 29)
        Me.opt2.TabIndex = 1
        Me.opt2.TabStop = True
        Me.opt2.UseVisualStyleBackColor = True
        Me.opt2.Visible = False
        '
        'opt1
        '
        Me.opt1.AutoSize = True
        Me.opt1.Location = New System.Drawing.Point(8, 31)
        Me.opt1.Margin = New System.Windows.Forms.Padding(4)
        Me.opt1.Name = "opt1"
        Me.opt1.Size = New System.Drawing.Size(154, 29)
        Me.opt1.TabIndex = 0
        Me.opt1.TabStop = True
        Me.opt1.Text = "CrossOvers between Straight Parallel Tracks"
        Me.opt1.UseVisualStyleBackColor = True
        '
        'btnProceed
        '
        Me.btnProceed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProceed.Location = New System.Drawing.Point(370, 189)
        Me.btnProceed.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProceed.Name = "btnProceed"
        Me.btnProceed.Size = New System.Drawing.Size(100, 28)
        Me.btnProceed.TabIndex = 1
        Me.btnProceed.Text = "Proceed"
        Me.btnProceed.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(514, 189)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 28)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AcceptButton = Me.btnProceed
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1032, 241)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnProceed)
        Me.Controls.Add(Me.GB1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form3"
        Me.Text = "Cross Overs"
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GB1 As System.Windows.Forms.GroupBox
    Friend WithEvents opt1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt2 As System.Windows.Forms.RadioButton
    Friend WithEvents opt3 As System.Windows.Forms.RadioButton
    Friend WithEvents opt4 As System.Windows.Forms.RadioButton
    Friend WithEvents opt5 As System.Windows.Forms.RadioButton
    Friend WithEvents opt6 As System.Windows.Forms.RadioButton
    Friend WithEvents btnProceed As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class

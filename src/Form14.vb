''' <summary>
''' Works out turnout geometry between two tracks on a curve from a gauge, a track centre, a main
''' radius and turnout data, and prints an image of the form. The gauge options set sngG and pick
''' which combo box supplies the turnout type. The compute button takes the turnout values either
''' from the typed fields (for "other type") or from Form1 after calling Form1.Turn_out_details. It
''' then locks the inputs until reset. Printing uses a bitmap copied from the screen, which
''' CaptureScreen must fill before PrintDocument1 raises its PrintPage event.
''' </summary>
Public Class Form14
    Public sngN As Single
    Public sngM As Single
    Public sngK As Single
    Public sngA As Single
    Public sngB As Single
    Public sngG As Single
    Public strGauge As String
    Public strTO As String
    Dim sngX As Single
    Dim sngD As Single
    Dim sngF As Single
    Dim sngOL As Single
    Dim sngRM As Single
    Dim sngRC As Single
    Dim sngX2 As Single
    Dim sngPHI As Single
    Dim sngT As Single
    Dim sngS As Single
    Dim sngF1 As Single
    Dim sngF2 As Single
    Dim sngO1A1 As Single
    Dim sngO2A1 As Single
    Dim sngO1O2 As Single
    Dim sngK3 As Single
    Dim sngO1A2 As Single
    Dim sngO2A2 As Single
    Dim sngOA As Single
    Dim sngO1A As Single
    Dim sngS1 As Single
    Dim sngA1O1O2 As Single
    Dim sngA2O1O2 As Single
    Dim sngA1O2O1 As Single
    Dim sngA2O2O1 As Single
    Dim sngK4 As Single
    Dim sngTHETA As Single
    Dim sngS2 As Single
    Dim strG As String
    ''' <summary>
    ''' Slots 1 to 5 hold MsgBox results. Slot 5 also acts as a flag, so the negative-length warning
    ''' is shown only while it is still 0.
    ''' </summary>
    Dim intP(5) As Integer
    Dim intI As Integer
    Dim intY As Integer

    ''' <summary>
    ''' Screen copy of the form. CaptureScreen replaces it and printDocument1_PrintPage draws it.
    ''' </summary>
    Private Memoryimage As Bitmap
    ''' <summary>
    ''' Checks the inputs in order (gauge, track centre, radius, turnout type) and exits at the
    ''' first failure. It then iterates the geometry until the arc length between crossings is no
    ''' longer negative, shows the results and locks the inputs.
    ''' </summary>
    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        lblOther.Visible = False
        ' Cleared so an "other type" run never keeps the Form1 value from an earlier computation.
        intY = 0
        If txtGauge.Text = "" Then
            intP(1) = MsgBox("Select Gauge !", , "Gauge not selected")
            Exit Sub
        Else
            ' strTO comes from whichever combo box the chosen gauge made visible.
            If txtGauge.Text = "Broad Gauge" Then strTO = cbo1.Text
            If txtGauge.Text = "Meter Gauge" Then strTO = cbo2.Text
        End If
        If txtTrcent.Text = "" Then
            intP(2) = MsgBox("Enter Value of Track Centre !", , "Track centre value not entered")
            Exit Sub
        Else
            sngD = Val(txtTrcent.Text)
            ' Val returns 0 for unreadable text, so such input also fails these minimum checks.
            If optG1.Checked And sngD < 4265 Then
                MsgBox("Change the Value of Track centre?", , "Infringement to SOD (Minimum Track centre to be > 4265 mm!)")
                txtTrcent.Text = ""
                Exit Sub
            End If
            If optG2.Checked And sngD < 3660 Then
                MsgBox("Change the Value of Track centre?", , "Infringement to SOD (Minimum Track centre to be > 3660 mm!)")
                txtTrcent.Text = ""
                Exit Sub
            End If

            If txtRm.Text = "" Then
                intP(3) = MsgBox("Select Value of Curve Radius !", , "Radius value not selected")
                Exit Sub
            Else
                If strTO = "Rail and Type of Crossing" Then
                    intP(4) = MsgBox("Select Type of crossing !", , "Type of Crossing not selected")
                    Exit Sub
                End If
                ' For a typed turnout, sngG and sngB are not read here: sngG keeps the value set
                ' by the gauge option handler, and sngB is recomputed in the loop.
                If strTO = "other type" Then
                    sngA = Val(txtA.Text)
                    sngM = Val(txtM.Text)
                    sngK = Val(txtK.Text)
                    sngN = Val(Me.txtN.Text)
                Else
                    ' Form1 must fill its public fields for the current selection before they are
                    ' copied.
                    Form1.Turn_out_details()
                    sngA = Form1.sngA
                    sngM = Form1.sngM
                    sngK = Form1.sngK
                    sngB = Form1.sngB
                    sngG = Form1.sngG
                    sngN = Form1.sngN
                    intY = Form1.intY
                End If
                sngRM = Val(txtRm.Text)
                ' Starting below zero forces at least one pass through the loop.
                sngS = -50
                While sngS < 0
                    ' Overwrites any sngB taken from Form1 with sngM + sngK.
                    sngB = sngM + sngK
                    ' The crossing angle in radians is derived from sngN. For example, sngN = 12
                    ' gives sngF ≈ 0.0831, sngF1 = tan(sngF/2) ≈ 0.0416 and sngF2 = cos(sngF) ≈
                    ' 0.9966.
                    sngF = Math.Atan(1 / sngN)
                    sngF1 = Math.Tan(sngF / 2)
                    sngF2 = Math.Cos(sngF)
                    ' Closed-form value of sngRC for the current sngD. The denominator on the next
                    ' line divides by zero if sngD·cos(sngF) equals (sngG + 2·sngK·sngF1)(1 +
                    ' cos(sngF)).
                    sngRC = (2 * sngRM + sngD - sngG) * (sngD - sngG - 2 * sngK * sngF1) - sngG * (sngG + 2 * sngK * sngF1) - 2 * sngF2 * ((2 * sngRM + sngD) * sngK * sngF1 + sngRM * sngG)
                    sngRC = sngRC / (2 * (sngD * sngF2 - (sngG + 2 * sngK * sngF1) * (1 + sngF2)))
                    sngO1A1 = sngRM + sngK * sngF1
                    sngO2A1 = sngRC - sngG - sngK * sngF1
                    ' Law of cosines: sngO1O2 is the side opposite the angle sngF between sides
                    ' sngO1A1 and sngO2A1.
                    sngO1O2 = Math.Sqrt(sngO1A1 ^ 2 + sngO2A1 ^ 2 - 2 * sngO1A1 * sngO2A1 * sngF2)
                    sngS1 = (0.5 * (sngO1A1 + sngO2A1 + sngO1O2))
                    ' Half-angle formula cos(A/2) = √(s(s−a)/(bc)). Doubling the Acos gives the
                    ' angle at O1, opposite side sngO2A1.
                    sngK3 = Math.Sqrt((sngS1 * (sngS1 - sngO2A1)) / (sngO1A1 * sngO1O2))
                    sngA1O1O2 = Math.Acos(sngK3) * 2.0
                    ' The angles of triangle O1-A1-O2 sum to π, written as 3.14159, so the angle
                    ' at O2 is what remains after the angle at O1 and sngF. The same three steps
                    ' are repeated below for the second triangle, which uses points A2.
                    sngA1O2O1 = 3.14159 - (sngA1O1O2 + sngF)
                    sngO1A2 = sngRM + sngD - sngG - sngK * sngF1
                    sngO2A2 = sngRC + sngK * sngF1
                    sngS2 = (0.5 * (sngO1A2 + sngO2A2 + sngO1O2))
                    sngK4 = Math.Sqrt((sngS2 * (sngS2 - sngO2A2)) / (sngO1A2 * sngO1O2))
                    sngA2O1O2 = Math.Acos(sngK4) * 2.0
                    sngA2O2O1 = 3.14159 - (sngA2O1O2 + sngF)
                    ' Differences of the two triangles' angles at O1 and at O2 give the arc angles
                    ' used for sngX (on sngRM) and for sngS (on sngRC).
                    sngTHETA = sngA1O1O2 - sngA2O1O2
                    sngPHI = sngA2O2O1 - sngA1O2O1
                    sngX = sngRM * sngTHETA + 2 * sngK - sngK * sngD / sngRM
                    sngS = sngRC * sngPHI
                    ' sngOL adds 2·(sngA + sngM) to sngX.
                    sngOL = sngX + 2 * (sngA + sngM)
                    If sngS < 0 Then
                        ' After the first warning, intP(5) holds the nonzero button result, so
                        ' later negative passes only widen the track centre.
                        If intP(5) = 0 Then
                            intP(5) = MsgBox("The Track centre has to be increased", MsgBoxStyle.Critical, "Calculated length  between the back of crossings is negative")
                        End If

                        ' Widens the track centre in 5 mm steps and recomputes. The field and the
                        ' red label show the value finally used.
                        sngD = sngD + 5

                        txtTrcent.Text = Format(sngD, "####")
                        lblTrcent.ForeColor = Color.Red
                    End If
                End While
                ' The "#" patterns round to whole numbers for display.
                txtTNC.Text = Format(sngX, "########")
                txtRC.Text = Format(sngRC, "########")
                txtOL.Text = Format(sngOL, "########")
                txtS.Text = Format(sngS, "########")
                ' Locking these controls keeps the shown inputs matched to the results until
                ' btnReset_Click unlocks them.
                txtSection.ReadOnly = True
                txtKm.ReadOnly = True
                If txtGauge.Text = "Broad Gauge" Then
                    optG2.Enabled = False
                Else
                    optG1.Enabled = False
                End If
                ' The B value and the Form1.strConc note are shown only when Form1 set intY to
                ' vbYes or vbNo for this turnout; an other type leaves intY at 0.
                If intY = vbYes Or intY = vbNo Then
                    txtModK.Visible = True
                    lblModK.Visible = True
                    txtConc.Visible = True
                    Me.txtModK.Text = Form1.sngM + Form1.sngK
                    Me.txtConc.Text = Form1.strConc
                End If
                cbo1.Enabled = False
                cbo2.Enabled = False
                btnCompute.Enabled = False
                btnPrint.Enabled = True
                Me.txtTrcent.ReadOnly = True
                txtRm.ReadOnly = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Sets sngG and shows cbo1, the combo box that btnCompute_Click reads for this gauge. optG2
    ''' does the same with cbo2.
    ''' </summary>
    Private Sub optG1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optG1.CheckedChanged
        Me.lblGauge.Visible = True
        Me.txtGauge.Visible = True
        Me.txtGauge.Text = "Broad Gauge"
        strGauge = "Broad Gauge"
        ' This value of sngG is what the formulas use for an "other type" turnout. Form1.sngG
        ' replaces it for listed turnouts.
        sngG = 1676.0
        Me.cbo1.Visible = True
        Me.cbo2.Visible = False
        Me.GB2.Visible = True
    End Sub
    Private Sub optG2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optG2.CheckedChanged
        Me.lblGauge.Visible = True
        Me.txtGauge.Visible = True
        Me.txtGauge.Text = "Meter Gauge"
        strGauge = "Meter Gauge"
        sngG = 1000.0
        Me.cbo2.Visible = True
        Me.cbo1.Visible = False
        Me.GB2.Visible = True
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' The capture must come before Print, because PrintPage only draws the stored bitmap.
        CaptureScreen()
        PDG1.PrinterSettings = PrintDocument1.PrinterSettings
        ' display the Print dialog
        If PDG1.ShowDialog() = DialogResult.OK Then

            PrintDocument1.PrinterSettings = PDG1.PrinterSettings

            '  print the document.
            PrintDocument1.Print()
        End If
    End Sub
    ''' <summary>
    ''' Copies the screen area at the form's location and size into Memoryimage, disposing of the
    ''' previous bitmap first. Anything overlapping the form at that moment is copied too.
    ''' </summary>
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        If Memoryimage IsNot Nothing Then Memoryimage.Dispose()
        Memoryimage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(Memoryimage)
        ' Screen coordinates come from Me.Location, so the copy covers the whole window, including
        ' its border.
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub
    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws the bitmap at the page origin with no scaling, on a single page.
        e.Graphics.DrawImage(Memoryimage, 0, 0)
    End Sub

    
    ''' <summary>
    ''' Marks the visible gauge's combo box as "other type". This is the value btnCompute_Click
    ''' checks to read txtN, txtA, txtM and txtK instead of Form1.
    ''' </summary>
    Private Sub lblOther_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOther.Click
        If optG1.Checked Then
            cbo1.Text = "other type"
        End If
        If optG2.Checked Then
            cbo2.Text = "other type"
        End If
        ' The fields are shown only when a gauge option is checked, because otherwise neither
        ' combo box was set.
        If cbo1.Text = "other type" Or cbo2.Text = "other type" Then
            lblType.Visible = True
            lblA.Visible = True
            lblM.Visible = True
            lblK.Visible = True
            lblOther.Visible = False
            txtType.Visible = True
            txtN.Visible = True
            txtA.Visible = True
            txtM.Visible = True
            txtK.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Returns the form to its starting state and re-enables the controls that btnCompute_Click
    ''' disabled.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        optG1.Checked = False
        optG2.Checked = False
        optG1.Enabled = True
        optG2.Enabled = True
        txtOL.Text = ""
        txtTNC.Text = ""
        txtTrcent.Text = ""
        txtRm.Text = ""
        txtS.Text = ""
        txtRC.Text = ""
        txtGauge.Text = ""
        cbo1.Visible = False
        cbo2.Visible = False
        GB2.Visible = False
        cbo1.Enabled = True
        cbo2.Enabled = True
        lblOther.Visible = True
        lblType.Visible = False
        lblA.Visible = False
        lblM.Visible = False
        lblK.Visible = False
        txtN.Visible = False
        txtA.Visible = False
        txtM.Visible = False
        txtK.Visible = False
        txtType.Visible = False
        txtN.Text = ""
        txtA.Text = ""
        txtM.Text = ""
        txtK.Text = ""
        txtType.Text = ""
        ' This placeholder text is the value that btnCompute_Click rejects as "type not selected".
        cbo1.Text = "Rail and Type of Crossing"
        cbo2.Text = "Rail and Type of Crossing"
        txtSection.ReadOnly = False
        txtKm.ReadOnly = False
        btnCompute.Enabled = True
        btnPrint.Enabled = False
        Me.txtTrcent.ReadOnly = False
        lblTrcent.ForeColor = Color.Black
        txtRm.ReadOnly = False
        txtSection.Focus()
        lblModK.Visible = False
        txtModK.Visible = False
        txtConc.Visible = False
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblTime.Text = Date.Now
    End Sub

    Private Sub txtTrcent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTrcent.KeyPress
        ' IsNumeric on a single character accepts only digits. The decimal point and the minus
        ' sign are blocked, and backspace is allowed through so the user can still edit.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back Then

            e.Handled = True
            MsgBox(" Track Centre has to be a positive integer", MsgBoxStyle.OkCancel, "Re-enter the Value of Track centre")
        End If
    End Sub

    Private Sub txtRm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRm.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back Then

            e.Handled = True
            MsgBox(" Radius has to be a positive integer", MsgBoxStyle.OkCancel, "Re-enter the Value of Radius")
        End If
    End Sub
End Class

''' <summary>
''' Works out the geometry of a connection from a turnout on a main-line curve to a parallel siding,
''' for three connection layouts, and shows the resulting radii and lengths. The gauge options set
''' the gauge and show the matching crossing list, and the connection-type options show a diagram
''' and lock the other layouts. btnCompute checks the inputs and takes the turnout data either from
''' the manual boxes or from Form1. It then calls Lead_Curve and Con_Curve, which store message-box
''' answers in intP that btnCompute reads back to decide whether to stop. A successful run fills the
''' result boxes, locks the inputs until btnReset, and enables btnPrint, which prints a screenshot
''' taken by CaptureScreen.
''' </summary>
Public Class Form6

    ''' <summary>
    ''' Lengths and radii are in mm. sngG is the gauge (1676 or 1000 from the gauge options, or
    ''' copied from Form1), sngRT is the turnout radius and sngRL the resulting lead-curve radius.
    ''' </summary>
    Public sngN, sngM, sngK, sngA, sngB, sngG, sngRT, sngRL As Single
    Public strGauge, strTO As String

    Dim sngR1, sngT, sngX, sngS, sngOL, sngF1, sngF, sngTNC, sngPHI, sngPHI1, sngPSI, sngY As Single
    Dim sngMin, sngSec, sngRm As Single
    ''' <summary>
    ''' Each slot holds a MsgBox return value. btnCompute clears all ten slots before every run, and
    ''' only slots 8 and 9 are read back to decide whether to abandon the calculation.
    ''' </summary>
    Dim intP(9) As Integer
    Dim intI, intY, intK, intFI, intDeg, intMin, intG As Integer
    Dim sngD, sngA1, sngX1, sngY1, sngT1, sngK1, sngK2 As Single
    Dim intP5, intP6, intP1, intP2, intP3, intP4 As Integer
    Dim sngA2, sngA3, sngQ, sngALPHA, sngRC, sngRC1, sngRC2, sngRC3 As Single


    ''' <summary>
    ''' Holds the screenshot that CaptureScreen makes and PrintPage draws. Any earlier bitmap is
    ''' disposed before it is replaced.
    ''' </summary>
    Private Memoryimage As System.Drawing.Bitmap

    ''' <summary>
    ''' On the Form1 path of btnCompute, sngG is overwritten by Form1.sngG. The 1676 set here
    ''' survives only for the "other type" entry.
    ''' </summary>
    Private Sub optG1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optG1.CheckedChanged
        lblGauge.Visible = True
        txtGauge.Visible = True
        txtGauge.Text = "Broad Gauge"
        strGauge = "Broad Gauge"
        sngG = 1676
        cbo1.Visible = True
        cbo2.Visible = False
        GB2.Visible = True
    End Sub

    ''' <summary>
    ''' Disables the other two layouts, so a layout cannot be changed until btnReset re-enables
    ''' them. The S box is cleared and hidden because only layout 2 reads it.
    ''' </summary>
    Private Sub optT1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optT1.CheckedChanged
        PB1.Visible = True
        PB2.Visible = False
        PB3.Visible = False
        optT2.Enabled = False
        optT3.Enabled = False
        txtS.ReadOnly = False
        txtS.Text = ""
        txtS.Visible = False
        lblS.Visible = False
    End Sub

    ''' <summary>
    ''' Layout 2 is the only one that uses S, the extra distance that feeds sngRC1 and sngA2.
    ''' </summary>
    Private Sub optT2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optT2.CheckedChanged
        PB1.Visible = False
        PB2.Visible = True
        PB3.Visible = False
        optT1.Enabled = False
        optT3.Enabled = False
        lblS.Visible = True
        txtS.Visible = True
    End Sub

    Private Sub optT3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optT3.CheckedChanged
        PB1.Visible = False
        PB2.Visible = False
        PB3.Visible = True
        optT2.Enabled = False
        optT1.Enabled = False
        txtS.ReadOnly = False
        txtS.Text = ""
        txtS.Visible = False
        lblS.Visible = False
        ' Layout 3 measures the overall length along the inner rail, and btnReset puts back the
        ' outer-rail wording.
        lblOL.Text = "Over all length from SRJ to Tangent Point (along inner rail of the main line curve) in mms ? "
    End Sub

    Private Sub optG2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optG2.CheckedChanged
        lblGauge.Visible = True
        txtGauge.Visible = True
        txtGauge.Text = "Meter Gauge"
        strGauge = "Meter Gauge"
        sngG = 1000

        cbo2.Visible = True
        cbo1.Visible = False
        GB2.Visible = True

    End Sub

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        lblOther.Visible = False
        intY = 0
        For intI = 0 To 9
            intP(intI) = 0
        Next


        ' The checks run in order, and only the first failure shows a message. Nothing is computed
        ' or locked in that case.
        If txtGauge.Text = "" Then
            intP(1) = MsgBox("Select Gauge !", , "Gauge not selected")
        ElseIf txtTrcent.Text = "" Then
            intP(2) = MsgBox("Enter Value of Track Centre !", , "Track centre value not entered")
        Else
            sngD = Val(txtTrcent.Text)
            ' A track centre below the gauge's minimum is rejected, and the box is cleared so a
            ' new value must be typed.
            If optG1.Checked And sngD < 4265 Then
                intG = MsgBox("Change the Value of Track centre?", , "Infringement to SOD (Minimum Track centre to be > 4265 mm!)")
                txtTrcent.Text = ""
            ElseIf optG2.Checked And sngD < 3660 Then
                intG = MsgBox("Change the Value of Track centre?", , "Infringement to SOD (Minimum Track centre to be > 3660 mm!)")
                txtTrcent.Text = ""
            ElseIf txtRm.Text = "" Then
                intP(3) = MsgBox("Enter Value of Turn in curve Radius !", , "Radius value not entered")
            ElseIf (txtGauge.Text = "Broad Gauge" And cbo1.Text = "Rail and Type of Crossing") Or (txtGauge.Text = "Meter Gauge" And cbo2.Text = "Rail and Type of Crossing") Then
                intP(4) = MsgBox("Select Type of crossing !", , "Type of Crossing not selected")
            ElseIf optT1.Checked = False And optT2.Checked = False And optT3.Checked = False Then
                intP(5) = MsgBox("Select connection Type !", , "Connection Type not selected")
            Else

                If txtGauge.Text = "Broad Gauge" Then
                    strTO = cbo1.Text
                ElseIf txtGauge.Text = "Meter Gauge" Then
                    strTO = cbo2.Text
                End If
                lblRc.ForeColor = Color.Black
                lblRL.ForeColor = Color.Black

                ' For "other type", N, A, M and K come from the text boxes, where Val gives 0 for
                ' blank or non-numeric text, while sngB and sngG keep their earlier values.
                ' Otherwise all of them are copied from Form1 after Turn_out_details fills them.
                If strTO = "other type" Then
                    sngA = Val(txtA.Text)
                    sngM = Val(txtM.Text)
                    sngK = Val(txtK.Text)
                    sngN = Val(txtN.Text)
                Else
                    Form1.Turn_out_details()
                    sngA = Form1.sngA
                    sngM = Form1.sngM
                    sngK = Form1.sngK
                    sngB = Form1.sngB
                    sngG = Form1.sngG
                    sngN = Form1.sngN
                    intY = Form1.intY

                End If

                ' sngRT is set only for N of 12, 8.5, 16 or 20 on Broad Gauge and 12, 8.5 or 16 on
                ' Meter Gauge. For any other N it stays 0 and the computation stops.
                sngRT = 0
                If strGauge = "Broad Gauge" Then
                    If sngN = 12 Then sngRT = 441360
                    If sngN = 8.5 Then sngRT = 232260
                    If sngN = 16 Then sngRT = 784993
                    If sngN = 20 Then sngRT = 1283100
                End If
                If strGauge = "Meter Gauge" Then
                    If sngN = 12 Then sngRT = 258310
                    If sngN = 8.5 Then sngRT = 130205
                    If sngN = 16 Then sngRT = 462400
                End If
                If sngRT = 0 Then
                    intP(4) = MsgBox("Turnout Radius is known only for the listed Crossing numbers !", , "Turnout Radius not known")
                    Exit Sub
                End If
                sngRm = Val(txtRm.Text)

                sngF1 = sngN
                ' sngF is the crossing angle in radians. For N = 12 it is atan(1/12) ≈ 0.0831 rad.
                sngF = Math.Atan(1 / sngF1)

                If optT1.Checked Then

                    ' Combines the turnout radius with the main-line radius. For BG, N = 12 and Rm
                    ' = 1000000: 441360·1000000/558640 ≈ 790062 mm, which is above 350000, so
                    ' Lead_Curve asks nothing. When Rm < RT the result is negative, which is why
                    ' the checks and the display use Math.Abs.
                    sngRL = (sngRT * sngRm) / (sngRm - sngRT)
                    Lead_Curve()
                    ' An OK on the "not feasible" box or a No on the "continue?" box stops the
                    ' calculation.
                    If intP(8) = vbOK Or intP(8) = vbNo Then Exit Sub

                    ' sngA1 is the tangent of half of PHI, so 2·Atan recovers PHI. The arc Rm·PHI
                    ' then forms part of sngX below.
                    sngA1 = (sngD - sngG - 2 * sngK * Math.Tan(sngF / 2)) / ((2 * sngRm + sngD - sngG) * Math.Tan(sngF / 2))

                    sngPHI = 2 * Math.Atan(sngA1)

                    sngRC = (((sngRm + sngK * Math.Tan(sngF / 2)) * Math.Sin(sngPHI)) / Math.Sin(sngPHI + sngF)) + sngG + (sngK * Math.Tan(sngF / 2))
                    Con_Curve()
                    If intP(9) = vbNo Then Exit Sub

                    ' X is the main-line arc of angle PHI plus K. The overall length adds the
                    ' turnout lengths A and M.
                    sngX = sngRm * sngPHI + sngK
                    sngOL = sngX + sngA + sngM
                End If

                If optT2.Checked Then
                    sngRL = (sngRT * sngRm) / (sngRm - sngRT)
                    Lead_Curve()
                    If intP(8) = vbOK Or intP(8) = vbNo Then Exit Sub

                    ' A blank S box gives 0 through Val.
                    sngS = Val(txtS.Text)

                    ' The connecting radius is split into three parts and solved as RC = (RC1 −
                    ' RC3) / RC2.
                    sngRC1 = (sngRm + sngD) ^ 2 - ((((sngRm + (sngK * Math.Tan(sngF / 2))) * Math.Sin(sngF)) + sngS) ^ 2)
                    sngRC2 = 2 * (sngRm + sngD - ((sngRm + (sngK * Math.Tan(sngF / 2))) * Math.Cos(sngF)) - sngG - (sngK * Math.Tan(sngF / 2)))
                    sngRC3 = ((sngRm + (sngK * Math.Tan(sngF / 2))) * Math.Cos(sngF) + sngG + (sngK * Math.Tan(sngF / 2))) ^ 2

                    sngRC = (sngRC1 - sngRC3) / sngRC2

                    Con_Curve()
                    If intP(9) = vbNo Then Exit Sub

                    sngA2 = (((sngRm + (sngK * Math.Tan(sngF / 2))) * Math.Sin(sngF)) + sngS) / (sngRm + sngD - sngRC)

                    ' For 0 < sngA2 ≤ 1, Atan(Sqrt(1 − a²)/a) equals Acos(a), so PHI is the angle
                    ' whose cosine is sngA2. If |sngA2| > 1, Math.Sqrt returns NaN and so does
                    ' PHI.
                    sngPHI = Math.Atan((Math.Sqrt(1 - (sngA2 ^ 2))) / sngA2)

                    ' 1.570796 approximates π/2, so Q is the right angle less F and PHI.
                    sngQ = 1.570796 - (sngF + sngPHI)

                    sngX = (sngRm * sngQ) + sngK
                    sngOL = sngX + sngA + sngM
                    ' S is locked once a layout 2 result exists, and btnReset unlocks it.
                    txtS.ReadOnly = True
                End If
                If optT3.Checked Then
                    ' Here the radii add, so sngRL is smaller than both. For BG, N = 12 and Rm =
                    ' 1000000 it is ≈ 306211 mm, which falls between 220000 and 350000 and
                    ' triggers the Yes/No prompt in Lead_Curve.
                    sngRL = (sngRT * sngRm) / (sngRm + sngRT)
                    Lead_Curve()
                    If intP(8) = vbOK Or intP(8) = vbNo Then Exit Sub

                    ' Same form as layout 1, except that the denominator uses 2·Rm − D − G.
                    sngA3 = (sngD - sngG - 2 * sngK * Math.Tan(sngF / 2)) / ((2 * sngRm - sngD - sngG) * Math.Tan(sngF / 2))

                    sngPHI = 2 * Math.Atan(sngA3)

                    sngALPHA = sngPHI - sngF

                    sngRC = ((sngRm - sngG - sngK * Math.Tan(sngF / 2)) * Math.Sin(sngPHI)) / Math.Sin(sngALPHA) - sngK * Math.Tan(sngF / 2)
                    Con_Curve()
                    If intP(9) = vbNo Then Exit Sub

                    sngX = (sngRm - sngG) * sngPHI + sngK
                    ' When PHI < F, ALPHA is negative and so is sngRC. That case is flagged as a
                    ' reverse curve, and the results are still shown.
                    If sngPHI < sngF Then
                        intP(5) = MsgBox("Reverse Curve Required in the Connection to siding", vbExclamation, "Reverse curve in the Connection")
                        lblRc.Text = "Connecting Curve is a Reverse Curve !"
                        lblRc.ForeColor = Color.Red
                    End If
                    sngOL = sngX + sngA + sngM
                End If
                ' The "####" format rounds to whole mm with no decimals. Only sngRL is shown as an
                ' absolute value, so a negative sngRC appears with its minus sign.
                txtX.Text = Format(sngX, "####")
                txtOL.Text = Format(sngOL, "####")
                txtRc.Text = Format(sngRC, "####")
                txtRL.Text = Format(Math.Abs(sngRL), "####")
                txtX.Text = Format(sngX, "####")
                txtOL.Text = Format(sngOL, "####")
                txtRc.Text = Format(sngRC, "####")

                ' Con_Curve asks nothing below the lower limit, so these are the only reports of a
                ' radius that is too sharp. They warn only: the results stay on screen and the
                ' form is still locked.
                If optG1.Checked Then
                    If Math.Abs(sngRC) < 220000 Then
                        intP(6) = MsgBox("Radius of curvature too sharp", vbCritical, "connection not feasible")
                    End If
                End If
                If optG2.Checked Then
                    If Math.Abs(sngRC) < 120000 Then
                        intP(7) = MsgBox("Radius of curvature too sharp", vbCritical, "connection not feasible")
                    End If
                End If

                ' Inputs are locked and btnCompute is disabled, so another calculation needs
                ' btnReset first.
                txtSection.ReadOnly = True
                txtKm.ReadOnly = True
                txtTrcent.ReadOnly = True
                If txtGauge.Text = "Broad Gauge" Then
                    optG2.Enabled = False
                Else
                    optG1.Enabled = False
                End If
                cbo1.Enabled = False
                cbo2.Enabled = False
                btnCompute.Enabled = False
                txtRm.ReadOnly = True
                btnPrint.Enabled = True
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets the visible combo to "other type", which btnCompute tests to read N, A, M and K from
    ''' the boxes this shows.
    ''' </summary>
    Private Sub lblOther_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOther.Click
        If txtGauge.Text = "Broad Gauge" Then
            cbo1.Text = "other type"
        End If
        If txtGauge.Text = "Meter Gauge" Then
            cbo2.Text = "other type"
        End If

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
    ''' Returns every control to its starting state. txtK and txtType are set to a single space,
    ''' which Val reads as 0.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        optG2.Enabled = True
        optG2.Checked = False
        optG1.Enabled = True
        optG1.Checked = False
        optT1.Checked = False
        optT2.Checked = False
        optT3.Checked = False
        optT1.Enabled = True
        optT2.Enabled = True
        optT3.Enabled = True
        PB1.Visible = False
        PB2.Visible = False
        PB3.Visible = False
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
        txtK.Text = " "
        txtType.Text = " "
        lblRc.ForeColor = Color.Black
        lblRL.ForeColor = Color.Black
        cbo1.Text = "Rail and Type of Crossing"
        cbo2.Text = "Rail and Type of Crossing"
        txtSection.ReadOnly = False
        txtKm.ReadOnly = False
        txtTrcent.ReadOnly = False
        txtS.ReadOnly = False
        txtRm.ReadOnly = False
        txtS.Text = ""
        txtS.Visible = False
        lblS.Visible = False
        lblRc.ForeColor = Color.Black
        cbo1.Enabled = True
        cbo1.Visible = False
        cbo2.Visible = False
        GB2.Visible = False
        cbo2.Enabled = True
        btnCompute.Enabled = True
        btnPrint.Enabled = False
        txtTrcent.Text = ""
        txtRm.Text = ""
        txtRc.Text = ""
        txtOL.Text = ""
        txtX.Text = ""
        txtGauge.Text = ""
        txtRL.Text = ""
        lblRc.Text = "Radius of outer Rail of Connecting curve in mms ?"
        lblOL.Text = "Over all length from SRJ to Tangent Point (along outer rail of the main line curve) in mms ?"
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The capture runs before the print dialog opens, so the dialog is not in the image.
        CaptureScreen()
        PDG1.PrinterSettings = PrintDocument1.PrinterSettings
        If PDG1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrinterSettings = PDG1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub CaptureScreen()
        ' CopyFromScreen copies the screen pixels at the form's position, so any window
        ' overlapping the form is captured as well.
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        If Memoryimage IsNot Nothing Then Memoryimage.Dispose()
        Memoryimage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(Memoryimage)
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub printDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws the screenshot at the page origin. HasMorePages is never set, so only one page is
        ' printed.
        e.Graphics.DrawImage(Memoryimage, 0, 0)
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Shows the current date and time, converted to text by VB.
        lblTime.Text = DateTime.Now
    End Sub

    Private Sub txtTrcent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTrcent.KeyPress
        ' Only digits and backspace are accepted, so decimal points and minus signs are rejected.
        ' The answer to the OK/Cancel box is ignored.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
            MsgBox(" Track Centre has to be a positive integer", MsgBoxStyle.OkCancel, "Re-enter the Value of Track centre")
        End If
    End Sub
    Private Sub txtRm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRm.KeyPress
        ' Uses the same digit-only filter as the track centre box.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
            MsgBox(" Radius has to be a positive integer", MsgBoxStyle.OkCancel, "Re-enter the Value of Radius")
        End If
    End Sub
    ''' <summary>
    ''' Asks only when the radius lies between the two limits. A "No" in intP(9) stops the
    ''' calculation. Sharper radii are reported after the results are shown.
    ''' </summary>
    Private Sub Con_Curve()
        ' BG limits are 350000 and 220000 mm. A radius exactly on either limit falls in neither
        ' range. When no prompt appears, intP(9) keeps the 0 that btnCompute set.
        If strGauge = "Broad Gauge" Then
            If Math.Abs(sngRC) < 350000 And Math.Abs(sngRC) > 220000 Then
                intP(9) = MsgBox("The Resulting connecting curve is sharper than 350m ", vbYesNo, "Do you want to continue?")
                lblRc.ForeColor = Color.Red
            End If
        End If
        If strGauge = "Meter Gauge" Then
            If Math.Abs(sngRC) < 220000 And Math.Abs(sngRC) > 120000 Then
                intP(9) = MsgBox("The Resulting connecting Curve  is sharper than 220m ", vbYesNo, "Do you want to continue?")
                lblRc.ForeColor = Color.Red
            End If
        End If
    End Sub
    ''' <summary>
    ''' Radii are in mm, so 220000 means 220 m. Below the lower limit the OK-only box sets intP(8)
    ''' to vbOK. Between the limits a "No" sets it to vbNo.
    ''' </summary>
    Private Sub Lead_Curve()

        ' An OK-only box returns vbOK, which btnCompute treats as a stop. A radius exactly 220000
        ' (BG) or 120000 (MG) matches neither test, and intP(8) stays 0.
        If strGauge = "Broad Gauge" Then

            If Math.Abs(sngRL) < 220000 Then
                intP(8) = MsgBox("The Resulting Lead Curve of the turnout is sharper than 220m the permissible Value as per IRPWM ", , "Connection not Feasible !")
            End If
            If Math.Abs(sngRL) < 350000 And Math.Abs(sngRL) > 220000 Then
                intP(8) = MsgBox("The Resulting Lead Curve of the turnout is sharper than 350m ", vbYesNo, "Do you want to continue?")
                lblRL.ForeColor = Color.Red
            End If
        End If
        If strGauge = "Meter Gauge" Then
            If Math.Abs(sngRL) < 120000 Then
                intP(8) = MsgBox("The Resulting Lead Curve of the turnout is sharper than 120m the permissible Value as per IRPWM ", , "Connection not Feasible !")
            End If
            ' The MG limits are 220000 and 120000 mm, and the lead-radius label turns red to mark
            ' a radius between them.
            If Math.Abs(sngRL) < 220000 And Math.Abs(sngRL) > 120000 Then
                intP(8) = MsgBox("The Resulting Lead Curve of the turnout is sharper than 220m ", vbYesNo, "Do you want to continue?")
                lblRL.ForeColor = Color.Red
            End If
        End If
    End Sub
End Class

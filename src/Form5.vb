' Designs the connection between two parallel tracks that leaves through a turnout, and offers
' three layouts: a straight link at normal spacing, a single reverse curve, or a curve with a
' given straight at larger spacing. btnCompute_Click checks the inputs, takes the turnout
' dimensions either from the user or from Form1, solves the geometry and then locks the inputs.
' btnFI_Click can then log the result as a numbered trial in Grid1 and reopen the inputs for
' another trial, until btnReset_Click clears everything. The form's fields carry the values from
' compute to logging and printing, so compute must run before either.
Imports System.Drawing.Printing
Public Class Form5
    ''' <summary>
    ''' These public turnout parameters are filled either from the "other type" text boxes or from
    ''' Form1 when Compute runs, and sngG is first set by the gauge option buttons.
    ''' </summary>
    Public sngN, sngM, sngK, sngA, sngB, sngG As Single
    Private sngR1, sngT, sngX, sngS, sngOL, sngF1, sngF, sngTNC, sngPHI, sngPHI1, sngPSI, sngY, sngMin, sngSec As Single
    Public strGauge, strTO, strY1 As String
    ''' <summary>
    ''' Slots 1 to 7 receive MsgBox results; slot 7 also works as a flag, so the "track centre
    ''' increased" warning is shown only once until Reset sets it back to zero.
    ''' </summary>
    Dim intP(0 To 7) As Integer
    ''' <summary>
    ''' intK is the trial number written to Grid1, and intY receives a MsgBoxResult-style value from
    ''' Form1.
    ''' </summary>
    Dim intI, intY, intK, intFI, intDeg, intMin, intG As Integer
    Dim sngD, sngA1, sngX1, sngY1, sngT1, sngK1, sngK2 As Single
    ''' <summary>
    ''' Holds the last screen capture; CaptureScreen disposes the old bitmap before making a new
    ''' one, and the print handler draws it.
    ''' </summary>
    Private Memoryimage As Bitmap

    ''' <summary>
    ''' Picking a gauge stores its name and sngG and shows only the turnout combo box for that
    ''' gauge; btnCompute later uses txtGauge.Text to decide which combo box to read.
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
    ''' Choosing a connection type disables the other two options, so the type stays fixed until
    ''' Reset; intK = 1 restarts trial numbering. Here the straight is an output, so txtS is
    ''' read-only.
    ''' </summary>
    Private Sub optT1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optT1.CheckedChanged
        PB1.Visible = True
        PB2.Visible = False
        PB3.Visible = False
        optT2.Enabled = False
        optT3.Enabled = False
        txtS.ReadOnly = True
        Grid1.Visible = False
        intK = 1
    End Sub

    ''' <summary>
    ''' A reverse-curve connection has no straight, so the straight field is hidden.
    ''' </summary>
    Private Sub optT2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optT2.CheckedChanged
        PB1.Visible = False
        PB2.Visible = True
        PB3.Visible = False
        optT1.Enabled = False
        optT3.Enabled = False
        lblS.Visible = False
        txtS.Visible = False
        Grid1.Visible = False
        intK = 1
    End Sub

    ''' <summary>
    ''' For this type the straight is an input that the user must type before Compute.
    ''' </summary>
    Private Sub optT3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optT3.CheckedChanged
        PB1.Visible = False
        PB2.Visible = False
        PB3.Visible = True
        optT2.Enabled = False
        optT1.Enabled = False
        txtS.ReadOnly = False
        lblS.Visible = True
        txtS.Visible = True
        txtS.BackColor = Color.White
        Grid1.Visible = False
        intK = 1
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

    ''' <summary>
    ''' The checks run in a fixed order: gauge, track centre and its minimum, radius, crossing type,
    ''' connection type, and then the straight for the third type. The first failure shows a message
    ''' and exits without computing.
    ''' </summary>
    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        lblOther.Visible = False
        ' Clearing intY stops a value left over from an earlier Form1 lookup from showing the
        ' modified K fields when the "other type" path is taken.
        intY = 0

        If txtGauge.Text = "" Then 'Checking for the gauge
            intP(1) = MsgBox("Select Gauge !", MsgBoxStyle.OkOnly, "Gauge not selected")
            Exit Sub
        End If

        If txtTrcent.Text = "" Then ' Checking for the track centre
            intP(2) = MsgBox("Enter Value of Track Centre !", MsgBoxStyle.OkOnly, "Track centre value not entered")
            Exit Sub
        Else
            ' Val reads the leading number of the text; the KeyPress filter allows only digits, so
            ' this is a whole number.
            sngD = Val(txtTrcent.Text)
            'Filtering minimum track centre

            If optG1.Checked = True And sngD < 4265 Then
                intG = MsgBox("Change the Value of Track centre?", MsgBoxStyle.OkOnly, "Infringement to SOD (Minimum Track centre to be > 4265 mm!)")
                txtTrcent.Text = ""
                Exit Sub
            Else
                If optG2.Checked = True And sngD < 3660 Then
                    intG = MsgBox("Change the Value of Track centre?", MsgBoxStyle.OkOnly, "Infringement to SOD (Minimum Track centre to be > 3660 mm!)")
                    txtTrcent.Text = ""
                    Exit Sub
                End If
            End If
        End If
        If txtRadius.Text = "" Then 'Checking for the radius
            intP(3) = MsgBox("Enter Value of Turn in curve Radius !", MsgBoxStyle.OkOnly, "Radius value not entered")
            Exit Sub
        End If

        ' The combo box still shows its placeholder text, which means no crossing has been chosen.
        If (txtGauge.Text = "Broad Gauge" And cbo1.Text = "Rail and Type of Crossing") Or (txtGauge.Text = "Meter Gauge" And cbo2.Text = "Rail and Type of Crossing") Then 'Checking for the rail and type of crossing
            intP(4) = MsgBox("Select Type of crossing !", MsgBoxStyle.OkOnly, "Type of Crossing not selected")
            Exit Sub
        End If
        If optT1.Checked = False And optT2.Checked = False And optT3.Checked = False Then 'Checking for connection type
            intP(5) = MsgBox("Select connection Type !", MsgBoxStyle.OkOnly, "Connection Type not selected")
            Exit Sub
        End If
        ' Val of an empty box is 0, so a blank straight and a zero straight are both rejected.
        If optT3.Checked = True And Val(txtS.Text) = 0 Then 'Giving a value for straight when required
            intP(6) = MsgBox("Give value of Straight !", MsgBoxStyle.OkOnly, "Value of straight not given")
            Exit Sub
        End If
        If txtGauge.Text = "Broad Gauge" Then
            strTO = cbo1.Text
        ElseIf txtGauge.Text = "Meter Gauge" Then
            strTO = cbo2.Text
        End If
        ' The "other type" path reads A, M, K and N from the manual boxes; every other path asks
        ' Form1 to load the selected turnout and copies its values, including sngG.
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
        sngR1 = Val(txtRadius.Text)
        If optT1.Checked Then 'Processing for calculating straight at normal spacing
            ' Starting at -50 makes the loop body run at least once.
            sngS = -50
            ' F is the crossing angle whose tangent is 1/N. The straight S is the distance along
            ' the diverging line between the tracks (D/sinF) minus B = M+K and the tangent T =
            ' R·tan(F/2). For example, with N = 12, D = 4265, R = 100000 and B = 20000: D/sinF ≈
            ' 51357 and T ≈ 4159, so S ≈ 27198 and the loop runs once.
            While (sngS < 0) 'Processing to increase track centre if minimum track centre to be greater than A+M+K+S
                sngF1 = sngN
                sngF = Math.Atan(1 / sngF1)
                sngB = sngM + sngK
                sngT = sngR1 * Math.Tan(sngF / 2)
                sngX = sngD / Math.Tan(sngF) + sngT
                sngS = (sngD / Math.Sin(sngF)) - (sngB + sngT)
                sngOL = sngX + sngA
                sngTNC = sngX - sngM

                ' When S is negative, D grows in 5 mm steps and the box is turned red to show the
                ' change. Each step adds 5/sinF to S, about 60 mm when N = 12, so for positive N
                ' the loop ends once S reaches zero.
                If sngS < 0 Then 'Increasing track centre
                    If intP(7) = 0 Then
                        intP(7) = MsgBox("The Track centre has to be incresed", MsgBoxStyle.Critical, "Calculated Straight is negative")
                    End If
                    sngD = sngD + 5
                    txtTrcent.Text = Format(sngD, "####")
                    lblTrcent.ForeColor = Color.Red
                End If
            End While
            txtS.Text = Format(sngS, "####")
        End If
        ' The reverse curve is found by taking sngA1 as the cosine of the total turning angle PHI.
        ' The expression atan(sqrt(1−a²)/a) equals arccos(a) for a in (0,1]; outside that range
        ' Sqrt of a negative number gives NaN, and that carries into every later result.
        If optT2.Checked Then 'Processing for calculation of curved shape connection and assigning values 
            sngF1 = sngN
            sngF = Math.Atan(1 / sngF1)
            sngB = sngM + sngK
            sngA1 = ((sngR1 * (Math.Cos(sngF)) + (sngB * (Math.Sin(sngF))) + (sngR1 - sngD)) / (2 * sngR1))
            sngPHI = Math.Atan(Math.Sqrt(1 - (sngA1 ^ 2)) / sngA1)
            ' PHI is converted to degrees, minutes and seconds by splitting off the whole part
            ' twice. For example, 12.3456° gives 12°, then 20.736 gives 20′, then 44.2″.
            sngPHI1 = sngPHI * 180 / (Math.PI)
            intDeg = Int(sngPHI1)
            sngMin = 60 * (sngPHI1 - intDeg)
            intMin = Int(sngMin)
            sngSec = 60 * (sngMin - intMin)
            ' T is the tangent of the curve that turns the rest of the way after the crossing
            ' angle (PHI−F), and T1 is the tangent of the full-angle curve. X adds the projections
            ' along the track, and X1 and Y1 are the offsets of the intersection point measured
            ' along and across the track.
            sngT = sngR1 * Math.Tan((sngPHI - sngF) / 2)
            sngT1 = sngR1 * Math.Tan(sngPHI / 2)
            sngX = ((sngB + sngT) * Math.Sin(sngPHI - sngF) / (Math.Sin(sngPHI))) + (sngD / Math.Tan(sngPHI)) + sngT1
            sngX1 = ((sngB + sngT) * Math.Cos(sngF)) + (sngT * Math.Cos(sngPHI))
            sngY1 = ((sngB + sngT) * Math.Sin(sngF)) + (sngT * Math.Sin(sngPHI))
            sngTNC = sngX - sngM
            sngOL = sngX + sngA
            txtT2.Visible = True
            lblT.Text = "Tangent Lengths T and T1 in mms"
            lblPhi.Visible = True
            txtDeg.Visible = True
            txtMin.Visible = True
            txtSec.Visible = True
            txtT2.Text = Format(sngT1, "####")
            lblX1Y1.Visible = True
            txtX1.Visible = True
            txtY1.Visible = True
            txtX1.Text = Format(sngX1, "####")
            txtY1.Text = Format(sngY1, "####")
            txtTNC.Text = Format(sngTNC, "####")
            txtDeg.Text = Format(intDeg, "##")
            txtMin.Text = Format(intMin, "##")
            txtSec.Text = Format(sngSec, "##.#")
        End If

        ' With a given straight S, PSI = atan(S/2R) accounts for the straight between the curves.
        ' The same numerator as the reverse-curve case, scaled by sinPSI/S, gives a cosine, and
        ' PHI is its arccosine minus PSI. The tangents, X, X1 and Y1 then follow the same formulas
        ' as the reverse curve.
        If optT3.Checked Then 'processing for calculation of straight and assigning values at large spacing with straight
            sngS = Val(txtS.Text)
            sngF1 = sngN
            sngF = Math.Atan(1 / sngF1)
            sngB = sngM + sngK
            sngK1 = sngS / (2 * sngR1)
            sngPSI = Math.Atan(sngK1)
            sngK2 = ((((sngR1 * (Math.Cos(sngF)) + (sngB * (Math.Sin(sngF))) + (sngR1 - sngD))) * (Math.Sin(sngPSI))) / (sngS))
            sngPHI = Math.Atan(Math.Sqrt(1 - (sngK2 ^ 2)) / sngK2) - sngPSI
            sngT = sngR1 * Math.Tan((sngPHI - sngF) / 2)
            sngT1 = sngR1 * Math.Tan(sngPHI / 2)
            sngX = ((sngB + sngT) * Math.Sin(sngPHI - sngF) / (Math.Sin(sngPHI))) + (sngD / Math.Tan(sngPHI)) + sngT1
            sngX1 = ((sngB + sngT) * Math.Cos(sngF)) + (sngT * Math.Cos(sngPHI))
            sngY1 = ((sngB + sngT) * Math.Sin(sngF)) + (sngT * Math.Sin(sngPHI))
            sngTNC = sngX - sngM
            sngPHI1 = sngPHI * 180 / (Math.PI)
            intDeg = Int(sngPHI1)
            sngMin = 60 * (sngPHI1 - intDeg)
            intMin = Int(sngMin)
            sngSec = 60 * (sngMin - intMin)
            sngOL = sngX + sngA
            ' The typed straight is locked once it has been used.
            txtS.ReadOnly = True
            txtT2.Visible = True
            lblT.Text = "Tangent Lengths T and T1 in mms"
            txtT2.Text = Format(sngT1, "####")
            lblX1Y1.Visible = True
            txtX1.Visible = True
            txtY1.Visible = True
            txtX1.Text = Format(sngX1, "####")
            txtY1.Text = Format(sngY1, "####")
            lblPhi.Visible = True
            txtDeg.Visible = True
            txtMin.Visible = True
            txtSec.Visible = True
            txtDeg.Text = Format(intDeg, "##")
            txtMin.Text = Format(intMin, "##")
            txtSec.Text = Format(sngSec, "##.#")
        End If
        ' These four results are shared by all three connection types. OL is X plus A and TNC is X
        ' minus M, so both depend on the turnout values loaded above.
        txtX.Text = Format(sngX, "####") 'Displaying the calculated value of X in the textbox
        txtOL.Text = Format(sngOL, "####") 'Displaying the calculated value of OL in the textbox
        txtT1.Text = Format(sngT, "####") 'Displaying the calculated value of T in the textbox
        txtTNC.Text = Format(sngTNC, "####") 'Displaying the calculated value of TNC in the textbox
        ' Locking the inputs and disabling Compute makes the shown results match the values that
        ' btnFI_Click will log and that printing will capture.
        txtSection.ReadOnly = True 'Setting restriction for changing decription of a particular scan
        txtKm.ReadOnly = True
        txtTrcent.ReadOnly = True
        cbo1.Enabled = False
        cbo2.Enabled = False
        btnCompute.Enabled = False
        btnPrint.Enabled = True
        txtRadius.ReadOnly = True
        btnFI.Visible = True

        ' intY is copied from Form1 only for a listed turnout; the "other type" path leaves it 0.
        If intY = vbYes Or intY = vbNo Then ' Displaying Values K and M for  50 and 52 kg 12 Sleeper
            txtModK.Visible = True
            lblModK.Visible = True
            txtConc.Visible = True
            btnFI.Visible = False
            txtModK.Text = Form1.sngM + Form1.sngK
            txtConc.Text = Form1.strConc
        End If

    End Sub

    ''' <summary>
    ''' Clicking this label swaps the current gauge's combo box to "other type" and shows the manual
    ''' entry boxes that btnCompute reads for that choice.
    ''' </summary>
    Private Sub lblOther_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOther.Click
        If txtGauge.Text = "Broad Gauge" Then cbo1.Text = "other type"
        If txtGauge.Text = "Meter Gauge" Then cbo2.Text = "other type"
        If cbo1.Text = "other type" Or (cbo2.Text = "other type") Then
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

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The form is captured before the print dialog opens, so the dialog does not appear in the
    ''' printed image.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        CaptureScreen()
        PDG1.PrinterSettings = PrintDocument1.PrinterSettings
        If PDG1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrinterSettings = PDG1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub
    ''' <summary>
    ''' The bitmap is sized to the form and filled by copying the screen area at the form's
    ''' location, so anything covering the form at that moment is captured as well.
    ''' </summary>
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        If Me.Memoryimage IsNot Nothing Then Me.Memoryimage.Dispose()
        Me.Memoryimage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(Me.Memoryimage)
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub
    ''' <summary>
    ''' The captured bitmap is drawn at the page's top-left corner with no scaling, so a form larger
    ''' than the printable area is cropped.
    ''' </summary>
    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        'printDocument1.PrintPage delegate that prints the screen.
        e.Graphics.DrawImage(Memoryimage, 0, 0)
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblTime.Text = Date.Now 'Showing current date and time
    End Sub

    ''' <summary>
    ''' Clearing intP and intG lets the once-only warnings appear again. Grid1 is emptied and set
    ''' back to its starting size, and every input is unlocked.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click 'Clearing all entries
        For intI = 1 To 7
            intP(intI) = Nothing
        Next intI
        intG = Nothing
        optG1.Checked = False
        optG2.Checked = False
        optT1.Checked = False
        optT2.Checked = False
        optT3.Checked = False
        optT1.Enabled = True
        optT2.Enabled = True
        optT3.Enabled = True

        PB1.Visible = False
        PB2.Visible = False
        PB3.Visible = False

        txtModK.Visible = False
        txtTrcent.Text = ""
        lblTrcent.ForeColor = Color.Black
        txtRadius.Text = ""
        txtT1.Text = ""
        txtT2.Text = ""
        txtX.Text = ""
        lblGauge.Visible = False
        txtGauge.Visible = False
        txtGauge.Text = ""
        txtT2.Visible = False
        lblT.Text = "Tangent Length in mms ?"
        lblS.Visible = True
        txtS.Visible = True
        txtS.Text = ""
        txtS.ReadOnly = False
        txtOL.Text = ""
        txtTNC.Text = ""
        cbo1.Visible = False
        cbo2.Visible = False
        GB2.Visible = False
        lblOther.Visible = True
        lblType.Visible = False

        lblModK.Visible = False
        txtModK.Visible = False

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
        ' txtK and txtType get a single space instead of empty text; Val(" ") still reads as 0.
        txtK.Text = " "
        txtType.Text = " "

        cbo1.Text = "Rail and Type of Crossing"
        cbo2.Text = "Rail and Type of Crossing"
        txtSection.ReadOnly = False
        txtKm.ReadOnly = False
        txtTrcent.ReadOnly = False
        lblPhi.Visible = False
        txtDeg.Visible = False
        txtMin.Visible = False
        txtSec.Visible = False

        txtConc.Visible = False
        lblX1Y1.Visible = False
        txtX1.Visible = False
        txtY1.Visible = False
        txtDeg.Text = ""
        txtMin.Text = ""
        txtSec.Text = ""
        txtX1.Text = ""
        txtY1.Text = ""

        optG1.Enabled = True
        optG2.Enabled = True
        cbo1.Enabled = True
        cbo2.Enabled = True
        btnCompute.Enabled = True
        btnPrint.Enabled = False
        btnFI.Visible = False
        btnShow.Visible = False
        btnHide.Visible = False
        txtRadius.ReadOnly = False

        ' Column5 may have been hidden by a reverse-curve trial, so it is shown again here.
        Grid1.Columns.Item("Column5").Visible = True
        Grid1.Visible = False
        Grid1.RowCount = 0
        Grid1.Height = 47
        Grid1.Width = 541
        txtModK.Text = ""
        txtConc.Text = ""
        txtSection.Focus()
        btnFI.Visible = False
    End Sub

    ''' <summary>
    ''' Logs the current result as row intK: type, track centre, radius, straight and OL. For a
    ''' reverse-curve trial, Column5 is hidden and the grid narrowed, and the grid grows 22 pixels
    ''' for each row added.
    ''' </summary>
    Private Sub btnFI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFI.Click
        Dim strGauge0, strType0 As String
        If txtGauge.Text = "Broad Gauge" Then
            strGauge0 = "B.G."
            strType0 = cbo1.Text
        Else
            strGauge0 = "M.G."
            strType0 = cbo2.Text
        End If
        If optT1.Checked Or optT3.Checked Then
            Grid1.Rows.Add(intK, strTO, sngD, sngR1, Format(sngS, "######"), Format(sngOL, "#####"))
            Grid1.Columns.Item("Column5").Visible = True
        Else
            Grid1.Rows.Add(intK, strTO, sngD, sngR1, Format(sngS, "######"), Format(sngOL, "#####"))
            Grid1.Columns.Item("Column5").Visible = False
            Grid1.Width = 471
        End If
        intFI = MsgBox("Continue?", MsgBoxStyle.YesNo, "Next Trial")
        Grid1.Height = Grid1.Height + 22
        ' Continuing raises the trial number and clears the inputs and outputs, but keeps the
        ' gauge and connection type. The straight stays read-only only for the first type, where
        ' it is computed.
        If intFI = MsgBoxResult.Yes Then
            intK = intK + 1
            txtSection.ReadOnly = False
            txtKm.ReadOnly = False
            txtTrcent.ReadOnly = False
            If optT1.Checked Then
                txtS.ReadOnly = True
            Else
                txtS.ReadOnly = False
            End If
            optG1.Enabled = True
            optG2.Enabled = True
            cbo1.Enabled = True
            cbo2.Enabled = True
            btnCompute.Enabled = True
            txtRadius.ReadOnly = False
            btnReset.Enabled = False
            txtDeg.Text = ""
            txtMin.Text = ""
            txtSec.Text = ""
            txtX.Text = ""
            txtS.Text = ""
            txtOL.Text = ""
            txtTNC.Text = ""
            txtTrcent.Text = ""
            txtRadius.Text = ""
            txtT1.Text = ""
            txtT2.Text = ""
            txtX1.Text = ""
            txtY1.Text = ""
            txtTrcent.Focus()
        Else
            btnShow.Visible = True
            btnHide.Visible = False
        End If
        btnFI.Visible = False
        ' Reset is disabled while a trial is being set up and enabled again here, so both paths
        ' leave it usable.
        btnReset.Enabled = True
    End Sub

    ''' <summary>
    ''' The grid starts at the same size that Reset restores, and strY1 is copied once from Form1
    ''' when the form loads.
    ''' </summary>
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Grid1.Width = 541
        Grid1.Height = 47
        strY1 = Form1.strY1
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        Grid1.Visible = True
        btnHide.Visible = True
        btnFI.Visible = False
        btnShow.Visible = False
    End Sub

    Private Sub btnHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHide.Click
        Grid1.Visible = False
        btnShow.Visible = True
        btnHide.Visible = False
    End Sub

    ''' <summary>
    ''' Only digit keys and control keys such as Backspace are let through, so decimals and minus
    ''' signs are rejected as they are typed.
    ''' </summary>
    Private Sub txtTrcent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTrcent.KeyPress
        If Not (IsNumeric(e.KeyChar)) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
            MsgBox(" Track Centre has to be a positive integer", MsgBoxStyle.OkCancel, "Re-enter the Value of Track centre")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Uses the same keystroke filter as the track centre box, so the radius is also entered as a
    ''' whole number.
    ''' </summary>
    Private Sub txtRadius_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRadius.KeyPress
        If Not (IsNumeric(e.KeyChar)) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
            MsgBox(" Radius has to be a positive integer", MsgBoxStyle.OkCancel, "Re-enter the Value of Radius")
            Exit Sub
        End If
    End Sub

End Class

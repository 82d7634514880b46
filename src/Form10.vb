''' <summary>
''' Works out crossover dimensions between two parallel tracks for a chosen gauge, turnout and
''' connection type, and collects successive trials in a summary grid. The gauge and type radio
''' handlers only arrange which inputs are shown and set the gauge width and the trial counter.
''' btnCompute_Click reads the track centre and the turnout values, which are either typed in or
''' copied from Form1 after Form1.Turn_out_details runs, and computes the lengths by one of three
''' geometric methods. After a computation most inputs stay locked until btnFI_Click files the
''' result into Grid1 and optionally reopens them, or btnReset_Click restores the starting layout.
''' The module fields carry values between handlers, so a grid row records whatever the last
''' computation left in sngD, sngR1, sngS and sngOL.
''' </summary>
Public Class Form10
#Region "Variable Declarations"
    ''' <summary>
    ''' In btnCompute_Click, N sets the angle F = Atan(1/N), B is rebuilt as M + K, and A is added
    ''' twice to the crossover length to give the overall length.
    ''' </summary>
    Public sngN As Single
    Public sngM As Single
    Public sngK As Single
    Public sngA As Single
    Public sngB As Single
    ''' <summary>
    ''' Set to 1676 or 1000 by the gauge handlers and overwritten by Form1.sngG for a listed
    ''' turnout; the formulas in this form do not read it.
    ''' </summary>
    Public sngG As Single
    Public strGauge As String
    Public strTO As String
    ''' <summary>
    ''' Holds MsgBox results. Only intP(5) is read back, as a flag that shows the negative-straight
    ''' message once per form instance.
    ''' </summary>
    Dim intP(8) As Integer
    Dim sngR1, sngT, sngX, sngS, sngOL, sngF1, sngF, sngTNC, sngPHI, sngPHI1, sngPSI As Single
    Dim sngY, sngDeg, sngMin, sngSec As Single
    ''' <summary>
    ''' intK is the trial number written into each grid row, intY is the answer copied from Form1,
    ''' and intFI is the reply to the Continue prompt.
    ''' </summary>
    Dim intI, intY, intK, intFI, intDeg, intMin, intG As Integer
    Dim sngD As Single
    Dim sngA1, sngX1, sngY1 As Single
    Dim sngT1 As Single
    Dim sngK1, sngK2 As Single
    ''' <summary>
    ''' Snapshot taken by CaptureScreen and drawn by the PrintPage handler. Each print replaces it
    ''' and disposes the previous bitmap.
    ''' </summary>
    Private Memoryimage As Bitmap
#End Region
#Region " Gauge Selection"
    ''' <summary>
    ''' CheckedChanged also fires when the button is unchecked, so this runs again when
    ''' btnReset_Click clears it. btnReset_Click then blanks txtGauge and hides GB2 afterwards.
    ''' </summary>
    Private Sub optG1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optG1.CheckedChanged
        lblGauge.Visible = True
        txtGauge.Visible = True
        txtGauge.Text = "Broad Gauge"
        strGauge = "Broad Gauge"
        sngG = 1676.0#
        ' btnCompute_Click takes strTO from whichever combo matches txtGauge, so only the combo
        ' for the chosen gauge is shown.
        cbo1.Visible = True
        cbo2.Visible = False
        GB2.Visible = True
    End Sub

#End Region
#Region "Type of Turnout Selection"
    ''' <summary>
    ''' With this type the straight S is computed rather than entered, so txtS is greyed and
    ''' read-only. The other two types are disabled until reset, and intK restarts the trial
    ''' numbering at 1.
    ''' </summary>
    Private Sub optT1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optT1.CheckedChanged
        PB1.Visible = True
        PB2.Visible = False
        PB3.Visible = False
        optT2.Enabled = False
        optT3.Enabled = False
        txtS.ReadOnly = True
        txtTrcent.ReadOnly = False
        txtS.BackColor = Color.Gainsboro
        txtS.Visible = True
        lblS.Visible = True
        intK = 1
    End Sub
    ''' <summary>
    ''' The connecting-curve type needs a radius but no straight, so txtS is hidden and txtRadius is
    ''' opened.
    ''' </summary>
    Private Sub optT2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optT2.CheckedChanged
        PB1.Visible = False
        PB2.Visible = True
        PB3.Visible = False
        optT1.Enabled = False
        optT3.Enabled = False
        lblS.Visible = False
        txtS.Visible = False
        txtTrcent.ReadOnly = False
        txtRadius.ReadOnly = False
        lblRadius.Visible = True
        txtRadius.Visible = True
        intK = 1
    End Sub

    ''' <summary>
    ''' The reverse-curve type needs both a radius and a straight, so both inputs are opened.
    ''' </summary>
    Private Sub optT3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optT3.CheckedChanged
        PB1.Visible = False
        PB2.Visible = False
        PB3.Visible = True
        optT2.Enabled = False
        optT1.Enabled = False
        txtS.ReadOnly = False
        txtTrcent.ReadOnly = False
        txtRadius.ReadOnly = False
        lblRadius.Visible = True
        txtRadius.Visible = True
        lblS.Visible = True
        txtS.Visible = True
        intK = 1
    End Sub

#End Region
#Region " Other type of Tunout  Selection"

    Private Sub optG2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optG2.CheckedChanged
        lblGauge.Visible = True
        txtGauge.Visible = True
        txtGauge.Text = "Meter Gauge"
        strGauge = "Meter Gauge"
        sngG = 1000.0#
        cbo2.Visible = True
        cbo1.Visible = False
        GB2.Visible = True
    End Sub
#End Region
#Region "To find length of Cross over and Overall length"
    ''' <summary>
    ''' Checks the inputs in a fixed order and stops at the first missing or rejected one with a
    ''' message. It then loads the turnout values, computes X, S, OL and TNC for the selected type,
    ''' and locks the inputs so the displayed result matches the fields btnFI_Click files.
    ''' </summary>
    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        lblOther.Visible = False
        intY = 0
        ' Only the gauge handlers fill txtGauge, so an empty box means no gauge was chosen.
        If txtGauge.Text = "" Then
            intP(1) = MsgBox("Select Gauge !", MsgBoxStyle.OkOnly, "Gauge not selected")
        Else
            If txtGauge.Text = "Broad Gauge" Then
                strTO = cbo1.Text
            ElseIf txtGauge.Text = "Meter Gauge" Then
                strTO = cbo2.Text
            End If
            If txtTrcent.Text = "" Then
                intP(2) = MsgBox("Enter Value of Track Centre !", MsgBoxStyle.OkOnly, "Track centre value not entered")
            Else
                sngD = Val(txtTrcent.Text)
                ' The minimum track centre depends on the gauge. A smaller value is cleared and
                ' the computation stops before any geometry runs.
                If optG1.Checked And sngD < 4265.0# Then
                    intG = MsgBox("Change the Value of Track centre?", MsgBoxStyle.OkOnly, "Infringement to SOD (Minimum Track centre to be > 4265 mm!)")
                    txtTrcent.Text = ""
                    Exit Sub
                ElseIf optG2.Checked And sngD < 3660.0# Then
                    intG = MsgBox("Change the Value of Track centre?", MsgBoxStyle.OkOnly, "Infringement to SOD (Minimum Track centre to be > 3660 mm!)")
                    txtTrcent.Text = ""
                    Exit Sub
                End If
                ' This is the placeholder text that btnReset_Click writes into both combos.
                If strTO = "Rail and Type of Crossing" Then
                    intP(3) = MsgBox("Select Type of crossing !", MsgBoxStyle.OkOnly, "Type of Crossing not selected")
                Else
                    If optT1.Checked = False And optT2.Checked = False And optT3.Checked = False Then
                        intP(4) = MsgBox("Select Connection Type !", MsgBoxStyle.OkOnly, "Type of connection not selected")
                    Else
                        ' lblOther_Click writes "other type" and shows the manual boxes. Otherwise
                        ' Form1.Turn_out_details must run first so that the Form1 fields copied
                        ' below are current.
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
                        sngD = Val(txtTrcent.Text)
                        ' B is always rebuilt from M and K here, replacing the value copied from
                        ' Form1.sngB.
                        sngB = sngM + sngK
                        ' F is in radians. For example, N = 12 gives tan F = 1/12 and F ≈ 0.0831
                        ' rad (about 4.76 degrees).
                        sngF = Math.Atan(1 / sngN)

                        ' X = D/tan F and S = D/sin F − 2B, and D grows in 5 mm steps until S is
                        ' not negative. For example, with N = 12 and B = 26000, D = 4265 gives
                        ' D/sin F ≈ 51357 and S ≈ −643. D then rises to 4320, where D/sin F ≈
                        ' 52020 and S ≈ 20.
                        If optT1.Checked Then
                            sngS = -50
                            ' Starting S at −50 forces the loop body to run at least once.
                            Do While sngS < 0
                                sngX = sngD / Math.Tan(sngF)
                                sngS = sngD / Math.Sin(sngF) - 2 * sngB
                                sngOL = sngX + 2 * sngA
                                If sngS < 0 Then
                                    ' After the first display, intP(5) holds the non-zero MsgBox
                                    ' result and is never cleared, so later trials on this form
                                    ' skip the message.
                                    If intP(5) = 0 Then
                                        intP(5) = MsgBox("The Track centre has to be incresed", MsgBoxStyle.Critical, "Calculated Straight is negative")
                                    End If
                                    sngD = sngD + 5
                                    ' The raised track centre is written back in red so the user
                                    ' sees that the entered value was replaced.
                                    txtTrcent.Text = Format(sngD, "#####")
                                    txtTrcent.ForeColor = Color.Red
                                    lblTrcent.ForeColor = Color.Red
                                    optT2.Enabled = False
                                    optT3.Enabled = False
                                End If
                            Loop
                        End If

                        If optT2.Checked Then
                            sngR1 = Val(txtRadius.Text)
                            If txtRadius.Text = "" Then
                                intP(6) = MsgBox("Enter Value of connecting curve Radius !", MsgBoxStyle.OkOnly, "Radius value not entered")
                                Exit Sub
                            Else
                                ' A1 is the cosine of PHI and has to lie between -1 and 1 for Acos
                                ' to return a real angle. Outside it PHI is taken as 0, so T comes
                                ' out negative and the check below refuses it.
                                sngA1 = (sngR1 * Math.Cos(sngF) + sngB * Math.Sin(sngF) - 0.5 * sngD) / sngR1
                                sngPHI = Math.Acos(sngA1)
                                If Single.IsNaN(sngPHI) Then sngPHI = 0
                                sngPHI1 = sngPHI * 180 / Math.PI
                                ' Splits the angle into whole degrees, minutes and seconds with
                                ' Int. For example, 10.2575 degrees gives 10 degrees, 15.45
                                ' minutes, so 15 minutes and 27 seconds.
                                intDeg = Int(sngPHI1)
                                sngMin = 60 * (sngPHI1 - intDeg)
                                intMin = Int(sngMin)
                                sngSec = 60 * (sngMin - intMin)
                                ' Tangent length of the connecting curve. It is negative whenever
                                ' PHI is smaller than F, including the PHI = 0 fallback.
                                sngT = sngR1 * Math.Tan((sngPHI - sngF) / 2)
                                If sngT < 0 Then
                                    MsgBox("Solution not feasible with given Track centre and Connecting curve Radius", MsgBoxStyle.Exclamation, "Tangent length negative !")
                                    txtTrcent.Focus()
                                    txtRadius.Text = ""
                                    Exit Sub
                                End If
                                ' Sums the projections of two B+T legs at angle F and two T legs
                                ' at angle PHI to get the crossover length X.
                                sngX = 2 * (sngB + sngT) * Math.Cos(sngF) + 2 * sngT * Math.Cos(sngPHI)
                                sngOL = sngX + 2 * sngA
                                txtDeg.Text = Format(intDeg, "##")
                                txtMin.Text = Format(intMin, "##")
                                txtSec.Text = Format(sngSec, "##.#")
                                txtX.Text = Format(sngX, "###")
                                txtT1.Text = Format(sngT, "###")
                                txtOL.Text = Format(sngOL, "###")
                                ' TNC is X less 2M. The shared block after the three types writes
                                ' the same figure again.
                                txtTNC.Text = Format(sngX - 2 * sngM, "###")
                                txtRadius.ReadOnly = True
                                txtT1.Visible = True
                                lblT.Visible = True
                                lblPhi.Visible = True
                                txtDeg.Visible = True
                                txtMin.Visible = True
                                txtSec.Visible = True
                                optT1.Enabled = False
                                optT3.Enabled = False
                                ' Below 8000 mm only a warning is raised, and the computed result
                                ' is still kept and shown.
                                If sngD < 8000.0# Then
                                    intP(8) = MsgBox("For significant reduction in overall length under this option minimum Tr centre should be 8000mm !", MsgBoxStyle.OkOnly, "Desirable to change Track centre !")
                                    lblWarning.Visible = True
                                End If
                            End If
                        End If

                        If optT3.Checked Then
                            sngR1 = Val(txtRadius.Text)
                            If txtRadius.Text = "" Then
                                intP(6) = MsgBox("Enter Value of connecting curve Radius !", MsgBoxStyle.OkOnly, "Radius value not entered")
                                Exit Sub
                            Else
                                sngS = Val(txtS.Text)
                            End If
                            If txtS.Text = "" Then
                                intP(7) = MsgBox("Enter Value of Straight between Reverse curves !", MsgBoxStyle.OkOnly, "Value of required straight not entered")
                                Exit Sub
                            Else
                                ' PSI is the angle whose tangent is S/(2R). For example, S = 100
                                ' and R = 500 give K1 = 0.1 and PSI ≈ 0.0997 rad.
                                sngK1 = sngS / (2 * sngR1)
                                sngPSI = Math.Atan(sngK1)
                                sngK2 = (2 * (sngR1 * Math.Cos(sngF) + sngB * Math.Sin(sngF)) - sngD) * Math.Sin(sngPSI) / sngS
                                ' K2 must lie between -1 and 1 for Acos to return a real angle, and a
                                ' zero straight makes it 0/0. With no angle PHI is taken as 0, so T
                                ' comes out negative and the check below refuses it.
                                sngPHI = Math.Acos(sngK2) - sngPSI
                                If Single.IsNaN(sngPHI) Then sngPHI = 0
                                sngPHI1 = sngPHI * 180 / Math.PI
                                intDeg = Int(sngPHI1)
                                sngMin = 60 * (sngPHI1 - intDeg)
                                intMin = Int(sngMin)
                                sngSec = 60 * (sngMin - intMin)
                                ' Same tangent formula as the connecting-curve case, using the PHI
                                ' reduced by PSI.
                                sngT = sngR1 * Math.Tan((sngPHI - sngF) / 2)
                                If sngT < 0 Then
                                    MsgBox("Tangent Length is negative", MsgBoxStyle.Exclamation, "Solution not possible!")
                                    txtTrcent.Focus()
                                    txtTrcent.Text = ""
                                    Exit Sub
                                Else
                                    ' Like the connecting-curve case, but the legs along PHI also
                                    ' include the straight, so they total 2T + S.
                                    sngX = 2 * (sngB + sngT) * Math.Cos(sngF) + (2 * sngT + sngS) * Math.Cos(sngPHI)
                                    ' X1 and Y1 are the horizontal and vertical projections of one
                                    ' B+T leg at angle F plus one T leg at angle PHI. They are
                                    ' shown as the offsets in txtX1 and txtY1.
                                    sngX1 = (sngB + sngT) * Math.Cos(sngF) + sngT * Math.Cos(sngPHI)
                                    sngY1 = (sngB + sngT) * Math.Sin(sngF) + sngT * Math.Sin(sngPHI)
                                    sngOL = sngX + 2 * sngA
                                    txtT1.Text = Format(sngT, "####")
                                    txtX1.Text = Format(sngX1, "####")
                                    txtY1.Text = Format(sngY1, "####")
                                    txtDeg.Text = Format(intDeg, "##")
                                    txtMin.Text = Format(intMin, "##")
                                    txtSec.Text = Format(sngSec, "##.#")
                                    txtRadius.ReadOnly = True
                                    txtS.ReadOnly = True
                                    txtT1.Visible = True
                                    lblT.Visible = True
                                    lblPhi.Visible = True
                                    txtDeg.Visible = True
                                    txtMin.Visible = True
                                    txtSec.Visible = True
                                    lblX1Y1.Visible = True
                                    txtX1.Visible = True
                                    txtY1.Visible = True
                                    optT2.Enabled = False
                                    optT1.Enabled = False
                                    If sngD < 8000.0# Then
                                        intP(8) = MsgBox("For significant reduction in overall length under this option minimum Tr centre should be 8000mm !", MsgBoxStyle.OkOnly, "Desirable to change Track centre !")
                                        lblWarning.Visible = True
                                    End If
                                End If
                            End If
                        End If

                        ' Shared output for all three types; for the curve types it rewrites the
                        ' same X, OL and TNC. For the connecting curve, txtS is hidden, so the
                        ' sngS written there is not seen.
                        txtX.Text = Format(sngX, "###")
                        txtS.Text = Format(sngS, "###")
                        txtOL.Text = Format(sngOL, "###")
                        txtTNC.Text = Format(sngX - 2 * sngM, "###")
                        txtSection.ReadOnly = True
                        txtKm.ReadOnly = True
                        txtTrcent.ReadOnly = True
                        ' Only the other gauge is disabled, so the chosen gauge stays selected for
                        ' the next trial.
                        If txtGauge.Text = "Broad Gauge" Then
                            optG2.Enabled = False
                        Else
                            optG1.Enabled = False
                        End If
                        cbo1.Enabled = False
                        cbo2.Enabled = False
                        ' Compute stays off until btnFI_Click continues with another trial or
                        ' btnReset_Click runs.
                        btnCompute.Enabled = False
                        btnPrint.Enabled = True
                        btnFI.Visible = True
                        ' intY is copied from Form1 only for a listed turnout. For these two answers
                        ' the Transfer button is hidden, so the trial cannot go into the summary.
                        ' The value shown is M + K, the same sum as B.
                        If intY = vbYes Or intY = vbNo Then
                            txtModK.Visible = True
                            lblModK.Visible = True
                            txtConc.Visible = True
                            txtModK.Text = Form1.sngM + Form1.sngK
                            txtConc.Text = Form1.strConc
                            btnFI.Visible = False
                        End If
                    End If
                End If
            End If
        End If
    End Sub
#End Region
#Region "To Close the Form"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
#End Region
#Region "To Reset the screen"
    ''' <summary>
    ''' Restores the starting layout. Unchecking the radio buttons fires their CheckedChanged
    ''' handlers, which show text, disable options and reset intK. The lines after the unchecks
    ''' therefore undo those effects, and later lines win where a property is set twice.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        optG1.Checked = False
        optG2.Checked = False
        optT1.Checked = False
        optT2.Checked = False
        optT3.Checked = False
        ' optT1_CheckedChanged and the others disable their sibling buttons when they fire on
        ' uncheck, so they are re-enabled afterwards.
        optT2.Enabled = True
        optT3.Enabled = True
        optT1.Enabled = True
        lblSection.Enabled = True
        txtSection.ReadOnly = False
        txtSection.Text = ""
        ' Clears the gauge text that optG1_CheckedChanged or optG2_CheckedChanged wrote while
        ' being unchecked.
        txtGauge.Text = ""
        lblKm.Enabled = True
        txtKm.ReadOnly = False
        txtKm.Text = ""
        txtRadius.Text = ""
        txtRadius.ReadOnly = False
        lblRadius.Visible = False
        txtRadius.Visible = False
        lblS.Visible = True
        txtS.Visible = True
        txtS.ReadOnly = False
        txtS.Text = ""
        optG1.Enabled = True
        optG2.Enabled = True
        optT1.Enabled = True
        optT2.Enabled = True
        optT3.Enabled = True
        cbo1.Enabled = True
        cbo2.Enabled = True
        lblPhi.Visible = False
        txtDeg.Visible = False
        txtMin.Visible = False
        txtSec.Visible = False
        txtT1.Visible = False
        lblT.Visible = False
        lblPhi.Visible = False
        txtDeg.Visible = False
        txtMin.Visible = False
        txtSec.Visible = False
        lblX1Y1.Visible = False
        txtX1.Visible = False
        txtY1.Visible = False
        txtTrcent.ForeColor = Color.Black
        lblTrcent.ForeColor = Color.Black
        txtTrcent.ReadOnly = False
        txtTrcent.Text = ""
        txtX.Text = ""
        txtTNC.Text = ""
        txtOL.Text = ""
        lblOther.Visible = True
        lblType.Visible = False
        GB2.Visible = False
        lblA.Visible = False
        lblM.Visible = False
        lblK.Visible = False
        lblWarning.Visible = False
        txtN.Visible = False
        txtA.Visible = False
        txtM.Visible = False
        txtK.Visible = False
        lblS.Visible = False
        txtS.Visible = False
        txtType.Visible = False
        txtN.Text = ""
        txtA.Text = ""
        txtM.Text = ""
        ' The track centre ends read-only after reset. Each type handler sets txtTrcent.ReadOnly
        ' back to False, so a type must be chosen before a value can be typed.
        txtTrcent.ReadOnly = True
        txtS.ReadOnly = True
        txtS.ReadOnly = True
        txtK.Text = " "
        txtType.Text = " "
        cbo1.Visible = False
        cbo2.Visible = False
        ' btnCompute_Click treats this exact text as no turnout chosen.
        cbo1.Text = "Rail and Type of Crossing"
        cbo2.Text = "Rail and Type of Crossing"
        ' btnFI_Click hides one of these columns for the first two types, so both are shown again
        ' here.
        Grid1.Columns("Column4").Visible = True
        Grid1.Columns("Column5").Visible = True
        Grid1.Visible = False
        lblModK.Visible = False
        txtModK.Visible = False
        txtConc.Visible = False
        ' Empties the summary and returns Grid1 to the size set in Form10_Load.
        Grid1.RowCount = 0
        Grid1.Height = 23 * 2 + 1
        Grid1.Width = 541
        btnPrint.Enabled = False
        btnFI.Visible = False
        btnShow.Visible = False
        btnHide.Visible = False
        btnCompute.Enabled = True
        txtS.BackColor = Color.White
    End Sub
#End Region
#Region "To Print the solution"
    ''' <summary>
    ''' The form is captured before the print dialog opens, so the dialog does not appear in the
    ''' printed image.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        CaptureScreen()
        PDG1.PrinterSettings = PrintDocument1.PrinterSettings
        If (PDG1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            PrintDocument1.PrinterSettings = PDG1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub
    ''' <summary>
    ''' Copies the screen pixels within the form's bounds into a form-sized bitmap, so anything
    ''' drawn over the form at that moment is captured too.
    ''' </summary>
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        If Memoryimage IsNot Nothing Then Memoryimage.Dispose()
        Memoryimage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(Memoryimage)
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the captured bitmap at the page origin at its pixel size, on one page.
    ''' </summary>
    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(Memoryimage, 0, 0)
    End Sub
#End Region
#Region "To show Date and time"
    ''' <summary>
    ''' Refreshes the clock label with the current date and time on each timer tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblTime.Text = Date.Now
    End Sub
#End Region
#Region "Other type Selection of Turnout"
    ''' <summary>
    ''' Marks the combo of the chosen gauge as "other type" and reveals the boxes for typing the
    ''' turnout values. If no gauge is chosen, neither combo changes, and the boxes appear only if a
    ''' combo already reads "other type".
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
#End Region
#Region "Resize of Grid"
    ''' <summary>
    ''' Height 23 * 2 + 1 = 47, the same size btnReset_Click restores. btnFI_Click adds 22 to the
    ''' height for each trial.
    ''' </summary>
    Private Sub Form10_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Grid1.Width = 541
        Grid1.Height = 23 * 2 + 1
    End Sub
#End Region
#Region " Insert Row in the Grid"
    ''' <summary>
    ''' Files the current result as a grid row, then asks whether to run another trial. The row
    ''' values come from the module fields set by the last btnCompute_Click.
    ''' </summary>
    Private Sub btnFI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFI.Click
        Dim strGn, strTurnout As String
        If txtGauge.Text = "Broad Gauge" Then
            strGn = "B.G."
            strTurnout = cbo1.Text
        Else
            strGn = "M.G."
            strTurnout = cbo2.Text
        End If
        ' All three types add the same row. The first two types each hide one column and narrow
        ' the grid from 541 to 471, and the column stays hidden until btnReset_Click shows it
        ' again.
        If optT1.Checked Then
            Grid1.Rows.Add(intK, strTO, sngD, sngR1, Format(sngS, "######"), Format(sngOL, "#####"))
            Grid1.Columns("Column4").Visible = False
            Grid1.Width = 471
        End If
        If optT2.Checked Then
            Grid1.Rows.Add(intK, strTO, sngD, sngR1, Format(sngS, "######"), Format(sngOL, "#####"))
            Grid1.Columns("Column5").Visible = False
            Grid1.Width = 471
        End If
        If optT3.Checked Then
            Grid1.Rows.Add(intK, strTO, sngD, sngR1, Format(sngS, "######"), Format(sngOL, "#####"))
        End If
        intFI = MsgBox("Continue?", MsgBoxStyle.YesNo, "Next Trial")
        ' The height grows by 22 on each call, whether or not the user continues.
        Grid1.Height = Grid1.Height + 22
        ' Yes reopens the inputs and advances the trial number. The type options stay disabled, so
        ' every row in the grid uses the same connection type.
        If intFI = vbYes Then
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
            txtX1.Text = ""
            txtY1.Text = ""
            txtTrcent.Focus()
        Else
            btnShow.Visible = True
            btnHide.Visible = False
        End If
        ' Hidden until the next computation, so one result cannot be filed twice.
        btnFI.Visible = False
        btnReset.Enabled = True
    End Sub
#End Region
#Region "To hide Summary"
    Private Sub btnHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHide.Click
        Grid1.Visible = False
        btnShow.Visible = True
        btnHide.Visible = False
    End Sub
#End Region
#Region "To show the Summary"
    ''' <summary>
    ''' Shows the summary grid and swaps the Show and Hide buttons. btnFI is hidden so no row can be
    ''' added while the summary is open.
    ''' </summary>
    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        Grid1.Visible = True
        btnHide.Visible = True
        btnFI.Visible = False
        btnShow.Visible = False
    End Sub
#End Region
#Region "Validation of Data- Track Centre"
    ''' <summary>
    ''' Swallows each typed character that IsNumeric rejects, except control keys such as Backspace,
    ''' and explains why. The radius box applies the same rule.
    ''' </summary>
    Private Sub txtTrcent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTrcent.KeyPress
        If IsNumeric(e.KeyChar) = False AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
            MsgBox(" Track Centre has to be a positive integer", MsgBoxStyle.OkCancel, "Re-enter the Value of Track centre")
        End If
    End Sub
#End Region
#Region "Validation of Data- Radius"
    Private Sub txtRadius_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRadius.KeyPress
        If IsNumeric(e.KeyChar) = False AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
            MsgBox(" Radius has to be a positive integer", MsgBoxStyle.OkCancel, "Re-enter the Value of Radius")
        End If
    End Sub
#End Region


End Class

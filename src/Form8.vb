' Lays out a railway yard with several parallel sidings, each reached by a turnout that takes off
' from the previous siding. The user picks a gauge and turnout, enters the siding count, then each
' track-centre distance, then the radius of the last siding's connecting curve. The compute
' handler fetches the turnout dimensions from Form1 and walks the sidings cumulatively. It fills
' one grid row per siding with point, joint and crossing coordinates and the leftover straight
' length, then enables printing of a screen capture of the form.
Imports System.Drawing.Printing
Public Class Form8
    ''' <summary>
    ''' Turnout dimensions copied from Form1 at compute time; the gauge handlers also write sngG,
    ''' but that value is replaced during compute.
    ''' </summary>
    Public sngN As Single
    Public sngM As Single
    Public sngK As Single
    Public sngA As Single
    Public sngB As Single
    Public sngG As Single
    Public strGauge As String
    Public strTO As String
    ''' <summary>
    ''' Per-siding labels and values indexed by siding number; index 0 is the main line, so at most
    ''' 20 sidings fit, which btnGO_Click enforces.
    ''' </summary>
    Private strD(20) As String
    Private strP(20) As String
    Private strHC(20) As String
    Private strSJ(20) As String
    Private strS(20) As String
    ''' <summary>
    ''' Number of the siding whose distance is entered next; after the last entry it equals the
    ''' siding count and marks the final row.
    ''' </summary>
    Private intN As Integer
    Private intI As Integer
    Private intP1 As Integer
    Private intP2 As Integer
    Private intP3 As Integer
    Private intY As Integer
    ''' <summary>
    ''' Siding count fixed by btnGO_Click; btnD_Click compares intN against it to detect the last
    ''' entry.
    ''' </summary>
    Private intNS As Integer
    Private sngD(20) As Single
    Private sngF As Single
    Private sngF1 As Single
    Private sngTC(20) As Single
    Private sngHCX(20) As Single
    Private sngHCY(20) As Single
    Private sngPX(20) As Single
    Private sngPY(20) As Single
    Private sngSJX(20) As Single
    Private sngSJY(20) As Single
    Private sngST(20) As Single
    ''' <summary>
    ''' Running total of track-centre distances, which is the y offset of each siding from the main
    ''' line.
    ''' </summary>
    Private sngDM As Single
    Private sngTP1X As Single
    Private sngTP1Y As Single
    Private sngTP2X As Single
    Private sngTP2Y As Single
    ''' <summary>
    ''' Tangent length of the connecting curve of the last siding, derived from sngR and the
    ''' crossing angle.
    ''' </summary>
    Private sngT As Single
    Private sngR As Single
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub
    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        ' Checks run in order: gauge, then turnout type, then radius; only when all pass is
        ' anything computed.
        If txtGauge.Text = "" Then
            intP1 = MsgBox("Select Gauge !", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Gauge not selected")
        Else
            If optG1.Checked = True Then
                strTO = cbo1.Text
            Else
                If optG2.Checked = True Then strTO = cbo2.Text
            End If
            ' The chosen gauge's combo box still showing its placeholder text means no turnout
            ' has been chosen.
            If (txtGauge.Text = "Broad Gauge" And cbo1.Text = "Rail and Type of Crossing") Or (txtGauge.Text = "Meter Gauge" And cbo2.Text = "Rail and Type of Crossing") Then
                intP2 = MsgBox("Select Type of crossing !", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Type of Crossing not selected")
            Else
                If txtR.Text = "" Then
                    intP3 = MsgBox("Select Radius of turn in curve for last loop !", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Radius of turnin curve not given")
                Else
                    ' Form1 must fill its turnout fields first, so the copies below read current
                    ' values.
                    Form1.Turn_out_details()
                    sngA = Form1.sngA
                    sngM = Form1.sngM
                    sngK = Form1.sngK
                    sngB = Form1.sngB
                    sngG = Form1.sngG
                    sngN = Form1.sngN
                    intY = Form1.intY
                    ' B is recomputed as M plus K, overriding the value just read from Form1.
                    sngB = sngM + sngK
                    ' Angle whose tangent is 1/N; for N = 12 this is about 0.0831 rad.
                    sngF = Math.Atan(1 / sngN)
                    sngSJX(0) = 0
                    sngSJY(0) = 0
                    strD(0) = "M.L."
                    sngPX(0) = sngA
                    sngPY(0) = 0
                    strS(0) = "-"
                    sngSJX(0) = 0
                    sngSJY(0) = 0
                    strSJ(0) = "SJm"
                    sngHCX(0) = sngA + sngB
                    sngHCY(0) = 0
                    strHC(0) = "HCm"
                    sngDM = 0
                    sngTC(0) = 0
                    ' Each intermediate siding's points sit N units along the main line per unit
                    ' of offset, so y = sngDM and x = A + sngDM·N.
                    For intI = 1 To intN - 1
                        sngDM = sngDM + sngTC(intI)
                        sngPX(intI) = sngA + (sngDM * sngN)
                        sngPY(intI) = sngDM
                        ' The joint lies distance A back from the point along the turnout
                        ' direction.
                        sngSJX(intI) = sngPX(intI) - sngA * Math.Cos(sngF)
                        sngSJY(intI) = sngPY(intI) - sngA * Math.Sin(sngF)
                        ' Straight length is the slant run between sidings minus the turnout
                        ' length A+B; for TC = 5000 and N = 12, 5000/sin F ≈ 60,200 before that
                        ' subtraction.
                        sngST(intI) = sngTC(intI) / Math.Sin(sngF) - (sngA + sngB)
                        ' A negative straight means the turnouts overlap, so input is reset to the
                        ' first siding and the grid back to its main-line row.
                        If sngST(intI) < 0 Then
                            MsgBox("Straight is becoming Negative!", MsgBoxStyle.Exclamation, "Change Track centre?")
                            txtD1.Text = "D1"
                            txtR.Text = ""
                            txtD.Focus()
                            txtD.ReadOnly = False
                            btnD.Enabled = True
                            btnCompute.Enabled = False
                            intN = 1
                            Grid1.RowCount = 0
                            Grid1.Rows.Add("M.L.", "", "SJm", "0", "0", "P", "", "0", "HCm", "", "0", "---", "---")
                            Grid1.Height = 53
                            Exit Sub
                        End If
                        sngHCX(intI) = sngPX(intI) + sngB
                        sngHCY(intI) = sngPY(intI)
                    Next
                    ' The last siding ends in a curve instead of a turnout, so it is handled
                    ' outside the loop with tangent points.
                    sngDM = sngDM + sngTC(intN)
                    sngPX(intN) = sngA + (sngDM * sngN)
                    sngPY(intN) = sngDM
                    sngR = Val(txtR.Text)
                    ' For R = 100000 and N = 12, T ≈ 100000 × tan(0.0416) ≈ 4160.
                    sngT = sngR * Math.Tan(sngF / 2)
                    ' TP1 lies T back from the intersection along the diverging direction and TP2
                    ' lies T forward along the straight.
                    sngTP1X = sngPX(intN) - sngT * Math.Cos(sngF)
                    sngTP1Y = sngPY(intN) - sngT * Math.Sin(sngF)
                    sngTP2X = sngPX(intN) + sngT
                    sngTP2Y = sngPY(intN)
                    ' The last straight subtracts B and T instead of A and B, since the point sits
                    ' before the curve.
                    sngST(intN) = sngTC(intN) / Math.Sin(sngF) - (sngB + sngT)
                    If sngST(intN) < 0 Then
                        MsgBox("Straight is becoming Negative!", MsgBoxStyle.Exclamation, "Change Track centre?")
                        txtD1.Text = "D1"
                        txtR.Text = ""
                        txtD.Focus()
                        txtD.ReadOnly = False
                        btnD.Enabled = True
                        btnCompute.Enabled = False
                        intN = 1
                        Grid1.RowCount = 0
                        Grid1.Rows.Add("M.L.", "", "SJm", "0", "0", "P", "", "0", "HCm", "", "0", "---", "---")
                        Grid1.Height = 53
                    Else
                        ' The grid is rebuilt from scratch; each added row grows its height by 22
                        ' above a 53 base.
                        Grid1.RowCount = 0
                        Grid1.Height = 53
                        Grid1.Rows.Add("M.L.", "0", "SJm", "0", "0", "P", sngPX(0), "0", "HCm", sngHCX(0), "0", "-", "-")
                        Grid1.Height = Grid1.Height + 22
                        For intI = 1 To intN - 1
                            Grid1.Rows.Add(strD(intI), sngD(intI), strSJ(intI), Format(sngSJX(intI), "######"), Format(sngSJY(intI), "######"), strP(intI), Format(sngPX(intI), "######"), Format(sngPY(intI), "######"), strHC(intI), Format(sngHCX(intI), "######"), Format(sngHCY(intI), "######"), strS(intI), Format(sngST(intI), "######"))
                            Grid1.Height = Grid1.Height + 22
                        Next
                        ' The final row shows TP1 and TP2 in the joint and crossing columns.
                        Grid1.Rows.Add(strD(intN), sngD(intN), strSJ(intN), Format(sngTP1X, "######"), Format(sngTP1Y, "######"), strP(intN), Format(sngPX(intN), "######"), Format(sngPY(intN), "######"), strHC(intN), Format(sngTP2X, "######"), Format(sngTP2Y, "######"), strS(intN), Format(sngST(intN), "######"))
                        txtT.Text = Format(sngT, "####")
                        ' After a successful compute, inputs are locked and only printing remains
                        ' enabled.
                        txtR.ReadOnly = True
                        txtD.ReadOnly = True
                        btnCompute.Enabled = False
                        btnPrint.Enabled = True
                        txtSection.ReadOnly = True
                        txtKm.ReadOnly = True
                        cbo1.Enabled = False
                        cbo2.Enabled = False
                        ' Only the gauge option that was not used is disabled.
                        If txtGauge.Text = "Broad Gauge" Then
                            optG2.Enabled = False
                        Else
                            optG1.Enabled = False
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub btnD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD.Click
        ' Intermediate sidings get labels and a placeholder row; coordinates are filled in by
        ' btnCompute_Click.
        If intN < intNS Then
            strD(0) = "D"
            strP(0) = "P"
            strHC(0) = "HC"
            strSJ(0) = "SJ"
            strS(0) = "S"
            strD(intN) = "D" & intN
            strP(intN) = "P" & intN
            strHC(intN) = "HC" & intN
            strS(intN) = "S" & intN
            ' Shows the label of the next distance to be entered.
            txtD1.Text = "D" & intN + 1
            strSJ(intN) = "SJ" & intN
            sngD(intN) = Val(txtD.Text)
            sngTC(intN) = sngD(intN)
            Grid1.Rows.Add(strD(intN), sngD(intN), strSJ(intN), "", "", strP(intN), "", "", strHC(intN), "", "", strS(intN), "")
            txtD.Text = ""
            Grid1.Height = Grid1.Height + 22
        End If
        ' Runs after the branch above, so the siding that reaches the count gets its own final-row
        ' labels and enables compute.
        If intN = intNS Then
            strD(intN) = "D" & intN
            strSJ(intN) = "TP1"
            strP(intN) = "P" & intN
            strHC(intN) = "TP2"
            strS(intN) = "S" & intN
            sngD(intN) = Val(txtD.Text)
            sngTC(intN) = sngD(intN)
            Grid1.Rows.Add(strD(intN), sngD(intN), strSJ(intN), "", "", strP(intN), "", "", strHC(intN), "", "", strS(intN), "")
            btnD.Enabled = False
            txtD.Text = ""
            btnD.Enabled = False
            txtR.Focus()
            Grid1.Height = Grid1.Height + 22
            btnD.Enabled = False
            txtD.ReadOnly = True
            btnCompute.Focus()
            btnCompute.Enabled = True
            MsgBox("Now Enter Radius of Connecting Curve of last siding", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Enter Radius of Connecting Curve in mms")
        Else
            ' Advancing here, after both checks, keeps each distance stored at its own index.
            intN = intN + 1
            txtD.Focus()
        End If
    End Sub
    Private Sub optG1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optG1.CheckedChanged
        lblGauge.Visible = True
        txtGauge.Visible = True
        txtGauge.Text = "Broad Gauge"
        strGauge = "Broad Gauge"
        ' Broad gauge in millimetres.
        sngG = 1676
        cbo1.Visible = True
        cbo2.Visible = False
        GB2.Visible = True
    End Sub
    Private Sub optG2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optG2.CheckedChanged
        lblGauge.Visible = True
        txtGauge.Visible = True
        txtGauge.Text = "Meter Gauge"
        strGauge = "Meter Gauge"
        ' Metre gauge in millimetres.
        sngG = 1000
        cbo2.Visible = True
        cbo1.Visible = False
        GB2.Visible = True
    End Sub
    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts the grid with the main-line row and the entry counter at the first siding.
        Grid1.Rows.Add("M.L.", "", "SJm", "0", "0", "P", "", "0", "HCm", "", "0", "---", "---")
        intN = 1
    End Sub
    Private Sub btnShow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnShow.Click
        lblNotes.Visible = True
        lblGrid1.Visible = False
        Grid1.Visible = False
        btnShow.Visible = False
        btnHide.Visible = True
    End Sub
    Private Sub btnHide_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHide.Click
        lblNotes.Visible = False
        lblGrid1.Visible = True
        Grid1.Visible = True
        btnShow.Visible = True
        btnHide.Visible = False
    End Sub
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        ' Capture happens before the print dialog opens, so the dialog is not in the image.
        CaptureScreen()
        PDG1.PrinterSettings = PrintDocument1.PrinterSettings
        If PDG1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.PrinterSettings = PDG1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub
    ''' <summary>
    ''' Copies the screen area under the form, at its location and size, into Memoryimage, disposing
    ''' any earlier capture.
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
    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Prints the last captured bitmap at the page's top-left corner.
        e.Graphics.DrawImage(Memoryimage, 0, 0)
    End Sub
    Dim Memoryimage As Bitmap
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' Clock display refreshed on each timer tick.
        lblTime.Text = Date.Now
    End Sub
    Private Sub btnGO_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGO.Click
        ' Val turns non-numeric text into 0, so only counts above 20 are rejected here.
        If Val(txtNS.Text) > 20 Then
            MsgBox("Give Number of Sidings up to 20 !", Microsoft.VisualBasic.MsgBoxStyle.OkOnly, "Number of Sidings more than 20")
            Exit Sub
        End If
        intNS = Val(txtNS.Text)
        txtNS.ReadOnly = True
        btnGO.Enabled = False
        txtD.Focus()
    End Sub
End Class

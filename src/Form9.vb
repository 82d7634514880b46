Imports System.Math
Imports Microsoft.VisualBasic.DateAndTime

Public Class Form9
    'IMPLEMENTING PUBLIC VARIABLES
    Public sngN As Single
    Public sngM As Single
    Public sngK As Single
    Public sngA As Single
    Public sngB As Single
    Public sngG As Single
    Public strGauge As String
    Public strTO As String

    'IMPLEMENTING MODULE VARIABLES
    Dim sngD As Single
    Dim sngD1 As Single
    Dim sngPHI As Single
    Dim sngPHI1 As Single
    Dim strP(20), strSJ(20), strTP(20) As String
    Dim strD1, sngX11, sngY11 As String
    Dim intN, intI As Integer
    Dim intP(5) As Integer
    Dim intN1, intDeg, intMin, intY As Integer
    Dim sngF, sngF1 As Single
    Dim sngDMin, sngMin, sngSec As Single
    Dim sngR As Single
    Dim sngPX(20), sngPY(20) As Single
    Dim sngT, sngT1 As Single
    Dim sngS As Single
    Dim sngSJX(20), sngSJY(20), sngTPX(20), sngTPY(20) As Single
    Dim Memoryimage As Bitmap  'To print the screen
    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        ' txtG is filled only by the gauge option clicks, so empty means no gauge has been chosen.
        If txtG.Text = "" Then
            intP(1) = MsgBox("Select Gauge !", , "Gauge not selected")
            Exit Sub
        End If
        ' Only the combo for the chosen gauge is visible, and only that one is checked.
        If (txtG.Text = "Broad Gauge" And cbo1.Text = "Rail and Type of Crossing") Or (txtG.Text = "Meter Gauge" And cbo2.Text = "Rail and Type of Crossing") Then
            intP(2) = MsgBox("Select Type of crossing !", , "Type of Crossing not selected")
            Exit Sub
        End If
        If txtR.Text = "" Then
            intP(3) = MsgBox("Select Radius of Connecting curve  !", , "Radius of connecting curve not given")
            Exit Sub
        End If
        If txtD.Text = "" Then
            intP(4) = MsgBox("Select Track center  !", , "Track centre not selected!")
            Exit Sub
        End If
        If txtN1.Text = "" Then
            intP(5) = MsgBox("Give Number of Lines  !", , "Number of Lines not given")
            Exit Sub
        End If
        If Val(txtN1.Text) > 20 Then
            intP(5) = MsgBox("Give Number of Lines up to 20 !", , "Number of Lines more than 20")
            Exit Sub
        End If

        intN1 = Val(txtN1.Text) 'Number of lines 
        sngD = Val(txtD.Text)
        sngR = Val(txtR.Text)   'Radius of connecting curve

        If optG1.Checked = True Then
            strTO = cbo1.Text
        ElseIf optG2.Checked = True Then
            strTO = cbo2.Text
        End If
        ' The values copied below are read from Form1 only after this call, with strTO set just
        ' above.
        Form1.Turn_out_details()    'To call subprogramm from Form1 (frmTrackLayouts)  to fill up values of sngA, sngB, sngK etc for a given 
        '                           'Turnout(strTO)
        sngA = Form1.sngA   'Take off Distance ( P0=A)
        sngM = Form1.sngM   'Heel divergence-The distance between the heels of the TC and the branch rail   (  SJ0=M)
        sngK = Form1.sngK   'Lead of the turnout(No 8.5) at an angle of 1 in 8.5
        sngB = Form1.sngB   'Throw of switch
        sngG = Form1.sngG
        sngN = Form1.sngN
        intY = Form1.intY

        ' This replaces the sngB just copied from Form1 with M + K, so it must stay after those
        ' copies.
        sngB = sngM + sngK

        sngF = Atan(1 / sngN)   'Half the angle of crossing
        ' The limiting angle satisfies sin(PHI) = D / (A + B + 6). For example, A + B + 6 = 10000
        ' and D = 5000 give PHI = 30°. If D exceeds A + B + 6, Sqrt returns NaN and every
        ' coordinate below becomes NaN.
        sngPHI = Atan(sngD / Sqrt((sngA + sngB + 6) ^ 2 - sngD ^ 2))    'Limiting angle between two adjacent ladders
        sngPHI1 = sngPHI * 180 / PI     'Limiting angle in degree
        ' This splits PHI into degrees, minutes and seconds. For example, 30.5125° gives 30°,
        ' 30.75 min, and so 30 min 45 s.
        intDeg = Int(sngPHI1)
        sngMin = 60 * (sngPHI1 - intDeg)    'minutes 
        intMin = Int(sngMin)
        sngSec = 60 * (sngMin - intMin)     'Seconds
        sngSJX(0) = 0   'Coordinate of SJ0(m) wrt SJ0(m) X-coordinate
        sngSJY(0) = 0   'Coordinate of SJ0(m) wrt SJ0(m) Y-coordinate
        sngPX(0) = sngA  'Coordinate of P0(m)  wrt SJ0(m) X-coordinate
        sngPY(0) = 0   'Coordinate of P0(m)  wrt SJ0(m) Y-coordinate
        ' The connecting curve turns through PHI - F, so T is positive only while PHI is greater
        ' than F.
        sngT = sngR * Tan((sngPHI - sngF) / 2)  'Tangent length of the smaller radius usedto join the two adjacent ladders
        sngDMin = (sngB + sngT) * (Sin(sngF) + Sin(sngPHI - sngF)) + (sngT + sngA) * Sin(sngPHI)    'Minimum Track centre
        sngPX(1) = sngPX(0) + (sngB + sngT) * Cos(sngF) + (sngT + sngA) * Cos(sngPHI)  'Coordinate of P1(m)  wrt SJ0(m) X-coordinate
        sngPY(1) = sngDMin - (sngB + sngT) * Sin(sngPHI - sngF)         'Coordinate of P1(m)  wrt SJ0(m) Y-coordinate
        sngSJX(1) = sngPX(1) - sngA * Cos(sngPHI)   'Coordinate of SJ1(m)  wrt SJ0(m) X-coordinate
        sngSJY(1) = sngPY(1) - sngA * Sin(sngPHI)   'Coordinate of SJ1(m)  wrt SJ0(m) Y-coordinate
        sngTPX(1) = sngPX(1) + (sngB + sngT) * Cos(sngPHI - sngF) + sngT          'Coordinate of TP1(m)  wrt SJ0(m) X-coordinate
        sngTPY(1) = sngDMin                     'Coordinate of TP1(m)  wrt SJ0(m) Y-coordinate
        ' intN1 is at most 20, since the arrays stop at index 20. Intermediate lines
        ' exist only when intN1 is 3 or more.
        For intI = 2 To intN1 - 1
            ' Each intermediate P moves D in Y and D / tan(PHI) in X, so all P points lie on one
            ' line at PHI. For example, D = 5000 at 30° gives an X step of 8660.
            sngPX(intI) = sngPX(intI - 1) + sngD * (1 / Tan(sngPHI))            'Coordinates of P(Intermediate Ladders) wrt SJ0 X- coordintes
            sngPY(intI) = sngPY(intI - 1) + sngD           'Coordintes of P(Intermediate lADDER) wrt SJ0 Y-coordinates
            sngSJX(intI) = sngPX(intI) - sngA * Cos(sngPHI)     'Coordinates of SJ(Intermediate Ladders) wrt SJ0 X- coordintes
            sngSJY(intI) = sngPY(intI) - sngA * Sin(sngPHI)    'Coordintes of SJ(Intermediate lADDER) wrt SJ0 Y-coordinates
            sngTPX(intI) = sngPX(intI) + (sngB + sngT) * Cos(sngPHI - sngF) + sngT       'Coordinates of TP(Intermediate Ladders) wrt SJ0 X- coordintes
            sngTPY(intI) = sngDMin + (intI - 1) * sngD                                   'Coordintes of TP(Intermediate lADDER) wrt SJ0 Y-coordinates
        Next intI
        ' The last line's P is found where the line at Y = Dmin + (intN1 - 1) * D meets the
        ' ladder.
        sngPX(intN1) = sngPX(0) + (sngB + sngT) * Cos(sngF) + ((sngDMin + (intN1 - 1) * sngD) - (sngB + sngT) * Sin(sngF)) * (1 / Tan(sngPHI))    'Coordinates of last(left side) main line P  wrt SJ0
        sngPY(intN1) = sngDMin + (intN1 - 1) * sngD  'Coordintes of last(left side) main lineP wrt SJ0 Y-coordinates
        ' The last line's curve turns through the full PHI rather than PHI - F, so its tangent
        ' length differs from sngT.
        sngT1 = sngR * Tan(sngPHI / 2)
        sngTPX(intN1) = sngPX(intN1) + sngT1                'Coordinates of last(left side) main line TP wrt SJ0 X- coordintes
        sngTPY(intN1) = sngDMin + (intN1 - 1) * sngD  'Coordintes of last(left side) main line TP wrt SJ0 Y-coordinates

        ' The "#####" format shows whole millimetres only and prints nothing for a zero value.
        txtDmin.Text = Format(sngDMin, "#####") 'Minimum Track Centre
        txtR.Text = Format(sngR, "#####")       'Radius of connecting curve
        txtT.Text = Format(sngT, "#####")       'Tangent Length (troughout the gathering lines, when P is not on a P.Way line)
        txtT1.Text = Format(sngT1, "#####")     'Tangentlenght when P is on P.way line.  sngT1 = sngR * Tan(sngPHI / 2)
        txtDeg.Text = Format(intDeg, "#####")   'Degree of limiting angle
        txtMIn.Text = Format(intMin, "#####")   'Minutes limiting angle
        txtSec.Text = Format(sngSec, "#####")   'Second of limiting angle
        txtA.Text = Format(sngA, "#####")       'Taking off Distance
        txtB.Text = Format(sngB, "#####")       'Throw or Throw pull

        'Display data in grid
        For intI = 1 To intN1 - 1
            strP(intI) = "P" & intI
            strSJ(intI) = "SJ" & intI
            strTP(intI) = "TP" & intI
        Next intI
        strP(0) = "P0"
        strSJ(0) = "SJm"
        ' Passing through Format rounds A to whole millimetres before it is stored back as a
        ' Single.
        sngPX(0) = Format(sngA, "#####")
        sngSJX(0) = 0
        Grid1.Rows.Add(strSJ(0), sngSJX(0), "0", strP(0), sngPX(0), "0", "-", "-", "-")
        ' The grid has no scrollbars, so it is made 22 taller for each row added.
        Grid1.Height = Grid1.Height + 22
        For intI = 1 To intN1 - 1
            Grid1.Rows.Add(strSJ(intI), Format(sngSJX(intI), "#####"), Format(sngSJY(intI), "#####"), strP(intI), _
                 Format(sngPX(intI), "#####"), Format(sngPY(intI), "#####"), strTP(intI), Format(sngTPX(intI), "#####"), Format(sngTPY(intI), "#####"))
            Grid1.Height = Grid1.Height + 22
        Next intI
        Grid1.Rows.Add("Line" & intN1, "", "", "P" & intN1, Format(sngPX(intN1), "#####"), Format(sngPY(intN1), "#####"), "TP" & intN1, _
            Format(sngTPX(intN1), "#####"), Format(sngTPY(intN1), "#####"))
        Grid1.Height = Grid1.Height + 22

        txtR.ReadOnly = True
        txtD.ReadOnly = True
        ' Compute is disabled so a second run cannot append another set of rows to the grid.
        btnCompute.Enabled = False
        btnPrint.Enabled = True
        txtSection.ReadOnly = True
        txtKm.ReadOnly = True
        cbo1.Enabled = False
        cbo2.Enabled = False
        lblCoord.Visible = True
        Grid1.Visible = True
        ' The other gauge is locked so the results stay tied to the turnout already used.
        If txtG.Text = "Broad Gauge" Then
            optG2.Enabled = False
        Else
            optG1.Enabled = False
        End If

        ' InputBox returns "" when cancelled, which, like a reply that is no number, skips the
        ' revision. The default offered is twice D.
        strD1 = InputBox("Give the Desired Value of Track centre for increasingDmin", "Do You want to increase the track centre to First line taking off from Main line?", 2 * sngD)
        If IsNumeric(strD1) Then
            Revise_D1()
        End If
    End Sub
    Private Sub optG1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optG1.Click
        lblGauge.Visible = True
        txtG.Visible = True
        txtG.Text = "Broad Gauge"
        strGauge = "Broad Gauge"
        sngG = 1676
        cbo1.Visible = True
        cbo2.Visible = False
        GB2.Visible = True
    End Sub
    Private Sub optG2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optG2.Click
        lblGauge.Visible = True
        txtG.Visible = True
        txtG.Text = "Meter Gauge"
        strGauge = "Meter Gauge"
        sngG = 1000
        cbo1.Visible = False
        cbo2.Visible = True
        GB2.Visible = True
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Call CaptureScreen()   'To print the  screen
        PDG1.PrinterSettings = PrintDocument1.PrinterSettings
        If PDG1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrinterSettings = PDG1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub
    Private Sub CaptureScreen()     'To print the  screen
        Dim mygraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        If Memoryimage IsNot Nothing Then Memoryimage.Dispose()
        Memoryimage = New Bitmap(s.Width, s.Height, mygraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(Memoryimage)
        ' This copies whatever is on screen over the form's area, so any window covering the form
        ' is printed too.
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        memoryGraphics.Dispose()
        mygraphics.Dispose()
    End Sub
    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Memoryimage is filled by CaptureScreen, which btnPrint_Click calls before Print.
        e.Graphics.DrawImage(Memoryimage, 0, 0)
    End Sub
    Private Sub BtnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnShow.Click
        lblNotes.Visible = True
        lblCoord.Visible = False
        Grid1.Visible = False
        BtnShow.Visible = False
        BtnHide.Visible = True
    End Sub
    Private Sub BtnHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHide.Click
        lblNotes.Visible = False
        lblCoord.Visible = True
        Grid1.Visible = True
        BtnShow.Visible = True
        BtnHide.Visible = False
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblTime.Text = Now
    End Sub
    Private Sub Revise_D1()
        lblS.Visible = True
        txtS.Visible = True
        ' Only a numeric reply gets here, so the string converts to Single.
        sngD1 = strD1
        ' This slides every line along the ladder so the first line sits D1 from the main line.
        ' For example, D1 - Dmin = 1000 at PHI = 30° gives S = 2000, a shift of 1732 in X and 1000
        ' in Y.
        sngS = (sngD1 - sngDMin) / Sin(sngPHI)
        sngX11 = sngS * Cos(sngPHI)
        sngY11 = sngS * Sin(sngPHI)

        For intI = 1 To intN1
            sngPX(intI) = sngPX(intI) + sngX11
            sngPY(intI) = sngPY(intI) + sngY11
            sngSJX(intI) = sngSJX(intI) + sngX11
            sngSJY(intI) = sngSJY(intI) + sngY11
            sngTPX(intI) = sngTPX(intI) + sngX11
            sngTPY(intI) = sngTPY(intI) + sngY11
        Next intI

        txtDmin.Text = Format(sngD1, "#####")
        txtR.Text = Format(sngR, "#####")
        txtS.Text = Format(sngS, "#####")

        'Display data in grid
        Grid1.RowCount = 1
        Grid1.Height = 40
        Grid1.Rows.Add(strSJ(0), sngSJX(0), "0", strP(0), sngPX(0), "0", "-", "-", "-")
        Grid1.Height = Grid1.Height + 22
        For intI = 1 To intN1 - 1
            Grid1.Rows.Add(strSJ(intI), Format(sngSJX(intI), "#####"), Format(sngSJY(intI), "#####"), strP(intI), _
                 Format(sngPX(intI), "#####"), Format(sngPY(intI), "#####"), strTP(intI), Format(sngTPX(intI), "#####"), Format(sngTPY(intI), "#####"))
            Grid1.Height = Grid1.Height + 22
        Next intI
        Grid1.Rows.Add("Line" & intN1, "", "", "P" & intN1, Format(sngPX(intN1), "#####"), Format(sngPY(intN1), "#####"), "TP" & intN1, _
            Format(sngTPX(intN1), "#####"), Format(sngTPY(intN1), "#####"))
        Grid1.Height = Grid1.Height + 22
        PB2.Visible = True
        PB1.Visible = False
        lblDmin.Text = "Track Centre D1"


    End Sub
End Class

' Computes the layout of a railway turnout from a chosen gauge and crossing type. For the angled
' case it also uses an intersection angle, a curve radius and a straight length. It shows the
' results and can print a screen capture of the form. The gauge and type buttons reveal the
' matching inputs and lock out the other choice. Compute validates the inputs, takes the turnout
' parameters either from typed fields or from Form1 after calling Turn_out_details, writes the
' distances, locks the inputs and enables Print, and only Reset reverses this.
Imports System.Drawing.Printing
Imports System.Math
Public Class Form4

    ''' <summary>
    ''' Turnout parameters used by the formulas. They are typed in for "other type" or copied from
    ''' Form1. The typed path leaves sngB, sngG and intY unchanged, while the copied path fills them
    ''' too.
    ''' </summary>
    Public sngN As Single
    Public sngM As Single
    Public sngK As Single
    Public sngA As Single
    Public sngB As Single
    Dim sngR1 As Single
    ''' <summary>
    ''' Working values of the angled case: sngT comes from the radius and the angle difference, sngX
    ''' and sngY are the computed distances, and sngTNC is sngX less sngM.
    ''' </summary>
    Dim sngT As Single
    Dim sngX As Single
    Dim sngS As Single
    Dim sngOL As Single
    Dim sngF1 As Single
    Dim sngF As Single
    Dim sngTNC As Single
    Dim sngPHI As Single
    Dim sngPHI1 As Single
    Dim sngY As Single
    Dim sngG As Single
    ''' <summary>
    ''' strGauge is set by the gauge buttons; strTO holds the crossing type read from the combo that
    ''' matches the gauge.
    ''' </summary>
    Public strGauge As String
    Public strTO As String
    ''' <summary>
    ''' Message box results of the validation checks; only slots 0 to 5 are written.
    ''' </summary>
    Dim intP(6) As Integer
    Dim intI, intY As Integer
    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        lblOther.Visible = False
        For intI = 0 To 5
            intP(intI) = 0
        Next intI
        If txtGauge.Text = "" Then
            ' An OK-only MsgBox returns vbOK, so every failed check leaves the sub.
            intP(0) = MsgBox("Select Gauge !", MsgBoxStyle.OkOnly, "Gauge not selected")
            If intP(0) = vbOK Then
                Exit Sub
            End If
        End If

        ' A type of intersection must be chosen before either set of formulas can run.
        If optT1.Checked = False And optT2.Checked = False Then
            intP(1) = MsgBox("Select Type of intersection angle !", MsgBoxStyle.OkOnly, "intersection angle Type not selected")
            If intP(1) = vbOK Then
                Exit Sub
            End If
        End If

        ' The angled case needs an angle, a radius and a straight length; the simple case reads
        ' none of them.
        If optT2.Checked = True And txtPhi.Text = "" Then
            intP(2) = MsgBox("Intersection angle not given !", MsgBoxStyle.OkOnly, "Give intersection angle")
            If intP(2) = vbOK Then
                Exit Sub
            End If
        End If
        If optT2.Checked = True And txtRadius.Text = "" Then
            intP(3) = MsgBox("Connecting curve Radius not given !", MsgBoxStyle.OkOnly, "Give Connecting curve Radius")
            If intP(3) = vbOK Then
                Exit Sub
            End If
        End If
        If optT2.Checked = True And txtS.Text = "" Then
            intP(4) = MsgBox("Length of Desired Straight not given !", MsgBoxStyle.OkOnly, "Give Length of desired Straight")
            If intP(4) = vbOK Then
                Exit Sub
            End If
        End If

        ' If the gauge text matches neither option, strTO keeps its previous value; the combos'
        ' placeholder text is rejected just below.
        If txtGauge.Text = "Broad Gauge" Then
            strTO = cbo1.Text
        Else
            If txtGauge.Text = "Meter Gauge" Then
                strTO = cbo2.Text
            End If
        End If
        If strTO = "Rail and Type of Crossing" Then
            intP(5) = MsgBox("Select Type of crossing !", MsgBoxStyle.OkOnly, "Type of Crossing not selected")
            If intP(5) = vbOK Then
                Exit Sub
            End If
        End If
        ' Val yields 0 for blank or non-numeric text, so empty manual fields become zero rather
        ' than raising an error.
        If strTO = "other type" Then
            sngA = Val(txtA.Text)
            sngM = Val(txtM.Text)
            sngK = Val(txtK.Text)
            sngN = Val(txtN.Text)
        Else
            ' Form1 fills its fields in Turn_out_details, so the call must come before they are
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
        If optT1.Checked = True Then
            PB1.Visible = True

            ' In the simple case X is M plus K and the overall length is A plus X; for example,
            ' A=1000, M=2000 and K=500 give X=2500 and OL=3500.
            sngX = sngM + sngK
            sngOL = sngA + sngX
            txtX.Text = Format(sngX, "####")
            txtY.Text = Format(sngA, "######")
            txtOL.Text = Format(sngOL, "####")
            cbo1.Enabled = False
            cbo2.Enabled = False
            btnCompute.Enabled = False
            btnPrint.Enabled = True

        End If

        If optT2.Checked = True Then

            ' The angle is typed in degrees and divided by 57.29578 degrees per radian. F is the
            ' angle whose tangent is 1/N, so N=12 gives about 0.0831 radians.
            sngPHI1 = Val(txtPhi.Text)
            sngPHI = sngPHI1 / (57.29578)
            sngF1 = sngN
            sngF = Atan(1 / sngF1)
            ' sngB is recomputed here as M plus K, overriding any value copied from Form1.
            sngB = sngM + sngK
            sngR1 = Val(txtRadius.Text)
            sngS = Val(txtS.Text)
            ' Only strict inequalities are tested, so an angle exactly equal to F runs neither
            ' branch and leaves the outputs as they were.
            If sngPHI > sngF Then
                PB2.Visible = True
                PB3.Visible = False
                PB1.Visible = False
                lblAngle.Text = "Intersection angle greater than F"
                lblAngle.Visible = True
                ' T is R times the tangent of half the angle difference; for example, R=200,
                ' PHI=10 degrees (0.1745 rad) and F=0.0831 give T = 200 × tan(0.0457) ≈ 9.15.
                sngT = (sngR1 * Tan((sngPHI - sngF) / 2))
                ' X and Y add the run B+T+S laid at angle F to the length T laid at angle PHI; TNC
                ' is X less M, and OL is X plus A.
                sngX = ((sngB + sngT + sngS) * Cos(sngF)) + (sngT * Cos(sngPHI))
                sngY = (sngB + sngS + sngT) * Sin(sngF) + (sngT * Sin(sngPHI))
                sngTNC = sngX - sngM

                sngOL = sngX + sngA
                txtX.Text = Format(sngX, "####")
                txtOL.Text = Format(sngOL, "####")
                txtT.Text = Format(sngT, "####")
                txtY.Text = Format(sngY, "####")
                txtTNC.Text = Format(sngTNC, "####")
                cbo1.Enabled = False
                cbo2.Enabled = False
                txtRadius.ReadOnly = True
                txtS.ReadOnly = True
                txtPhi.ReadOnly = True
                txtSection.ReadOnly = True
                txtKm.ReadOnly = True
                btnCompute.Enabled = False
                btnPrint.Enabled = True

            End If
            ' Same formulas as above, but the angle difference is reversed so the half-angle stays
            ' positive; this branch also makes the result boxes read-only.
            If sngPHI < sngF Then
                PB3.Visible = True
                PB2.Visible = False
                PB1.Visible = False
                lblAngle.Text = "Intersection angle less than F"
                lblAngle.Visible = True
                sngT = (sngR1 * Tan((sngF - sngPHI) / 2))
                sngX = ((sngB + sngT + sngS) * Cos(sngF)) + (sngT * Cos(sngPHI))
                sngY = (sngB + sngS + sngT) * Sin(sngF) + (sngT * Sin(sngPHI))
                sngTNC = sngX - sngM
                sngOL = sngX + sngA
                txtX.Text = Format(sngX, "####")
                txtOL.Text = Format(sngOL, "####")
                txtT.Text = Format(sngT, "####")
                txtY.Text = Format(sngY, "####")
                txtTNC.Text = Format(sngTNC, "####")
                txtX.ReadOnly = True
                txtOL.ReadOnly = True
                txtT.ReadOnly = True
                txtY.ReadOnly = True
                txtTNC.ReadOnly = True
                cbo1.Enabled = False
                cbo2.Enabled = False
                txtRadius.ReadOnly = True
                txtS.ReadOnly = True
                txtPhi.ReadOnly = True
                txtSection.ReadOnly = True
                txtKm.ReadOnly = True
                btnCompute.Enabled = False
                btnPrint.Enabled = True

            End If

        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the form to its start state. It clears the inputs and outputs and hides the
    ''' type-specific fields. It puts the placeholder text back in both combos, so Compute rejects
    ''' them until a type is picked. It re-enables everything the gauge, type and Compute steps
    ''' locked, and disables Print.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        txtRadius.Text = ""
        txtGauge.Text = ""
        txtT.Text = ""
        txtX.Text = ""
        txtS.Text = ""
        txtOL.Text = ""
        txtY.Text = ""
        txtGauge.Text = ""
        lblY.Visible = False
        txtY.Text = ""
        txtY.Visible = False
        txtTNC.Text = ""
        txtPhi.Text = ""
        lblPhi.Visible = False
        txtPhi.Visible = False
        PB1.Visible = False
        PB2.Visible = False
        PB3.Visible = False
        optG1.Checked = False
        optG2.Checked = False
        optT1.Checked = False
        optT2.Checked = False
        optG1.Checked = False
        optG2.Checked = False
        cbo1.Visible = False
        cbo2.Visible = False
        GB2.Visible = False
        lblAngle.Text = " "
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
        cbo1.Text = "Rail and Type of Crossing"
        cbo2.Text = "Rail and Type of Crossing"
        optG1.Enabled = True
        optG2.Enabled = True
        optT1.Enabled = True
        optT2.Enabled = True
        cbo1.Enabled = True
        cbo2.Enabled = True
        txtRadius.ReadOnly = False
        txtS.ReadOnly = False
        txtPhi.ReadOnly = False
        txtSection.ReadOnly = False
        txtKm.ReadOnly = False
        btnCompute.Enabled = True
        btnPrint.Enabled = False
        txtSection.Focus()

    End Sub

    ''' <summary>
    ''' Switches the current gauge's combo to "other type" and reveals the manual parameter fields.
    ''' With no gauge chosen neither combo changes, so the fields appear only if a combo already
    ''' holds that text.
    ''' </summary>
    Private Sub lblOther_Click1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOther.Click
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
    ''' Choosing a gauge disables the other gauge button until Reset and shows only that gauge's
    ''' combo.
    ''' </summary>
    Private Sub optG1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optG1.Click
        lblGauge.Visible = True
        txtGauge.Visible = True
        optG2.Enabled = False
        txtGauge.Text = "Broad Gauge"
        strGauge = "Broad Gauge"
        cbo1.Visible = True
        cbo2.Visible = False
        GB2.Visible = True
    End Sub

    Private Sub optG2_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optG2.Click

        lblGauge.Visible = True
        txtGauge.Visible = True
        optG1.Enabled = False
        txtGauge.Text = "Meter Gauge"
        strGauge = "Meter Gauge"
        cbo2.Visible = True
        cbo1.Visible = False
        GB2.Visible = True
    End Sub

    ''' <summary>
    ''' The simple type shows only distance A and hides the angle, radius, straight, T and TNC
    ''' fields; it also disables the angled type until Reset.
    ''' </summary>
    Private Sub optT1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optT1.Click
        PB1.Visible = True
        PB2.Visible = False
        PB3.Visible = False
        lblY.Text = "Distance A in mms"
        optT2.Enabled = False
        lblY.Visible = True
        txtY.Visible = True
        lblRadius.Visible = False
        txtRadius.Visible = False
        lblS.Visible = False
        txtS.Visible = False
        lblT.Visible = False
        lblTNC.Visible = False
        txtT.Visible = False
        txtTNC.Visible = False
        lblPhi.Visible = False
        txtPhi.Visible = False


    End Sub

    ''' <summary>
    ''' The angled type shows the angle, radius, straight and result fields, relabels the Y box and
    ''' disables the simple type until Reset.
    ''' </summary>
    Private Sub optT2_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optT2.Click
        PB1.Visible = False
        PB2.Visible = True
        PB3.Visible = False
        optT1.Enabled = False
        lblS.Visible = True
        txtS.Visible = True
        lblT.Visible = True
        lblTNC.Visible = True
        txtT.Visible = True
        txtTNC.Visible = True
        lblPhi.Visible = True
        txtPhi.Visible = True
        lblY.Text = "Distance Y in mms"
        txtY.Visible = True
        lblY.Visible = True
        lblRadius.Visible = True
        txtRadius.Visible = True
    End Sub

    ''' <summary>
    ''' Updates lblTime with the current date and time on each tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblTime.Text = Now
    End Sub

    ''' <summary>
    ''' The form is captured before the dialog opens, so the image shows the form and its results.
    ''' Settings chosen in the dialog are copied back, so later prints reuse them.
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
    ''' Copies the screen area under the form, from its top-left location at its full size, into
    ''' Memoryimage after disposing the previous bitmap; anything drawn over that area is captured
    ''' too.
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
    ''' Draws the captured bitmap at the page origin; it depends on CaptureScreen having run first,
    ''' which btnPrint_Click ensures.
    ''' </summary>
    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(Memoryimage, 0, 0)
    End Sub
    ''' <summary>
    ''' Holds the latest capture between CaptureScreen and the print event.
    ''' </summary>
    Private Memoryimage As Bitmap
End Class

' Computes the geometry of a layout in which legs at the 1 in 12 angle are joined through
' connecting curves of radius R1 to a straight at 1 in 8.5, for the track centres D1 and D2 the
' user enters. btnCompute_Click checks the inputs and picks fixed lengths for the chosen rail
' section. It can shorten K by removing long sleepers, then lowers R1 until both straight parts
' pass a minimum, and writes the results before locking the inputs. btnReset_Click unlocks them
' again, and btnPrint_Click captures the form's screen area into Memoryimage, which the PrintPage
' handler draws. All state is kept in the form's fields, which these handlers share.
Option Explicit On
Option Strict On
Public Class Form15
    ''' <summary>
    ''' Layout lengths and angles: B is M plus K, F and PHI are angles in radians, and S3 holds the
    ''' smaller of S1 and S2 as the search loop's test value.
    ''' </summary>
    Private sngA, sngB, sngM, sngK, sngX, sngD1, sngD2 As Single
    Private sngF, sngOL, sngR1, sngX1, sngY1, sngX2, sngY2 As Single
    Private sngPHI, sngT, sngS, sngF1, sngG, sngS1, sngS2, sngS3 As Single
    Private strG, strRail, strY, strY1, StrConc As String
    Private intPress, intI As Integer
    ''' <summary>
    ''' Results of the input-check message boxes, stored at indexes 1 to 4 and not read back
    ''' anywhere in this form.
    ''' </summary>
    Private intP(4) As Integer
    ''' <summary>
    ''' intY keeps the answer to the sleeper-removal question between clicks; intY1 is the number of
    ''' sleepers to remove.
    ''' </summary>
    Dim intY, intY1 As Integer
    ''' <summary>
    ''' Screenshot of the form made by CaptureScreen and drawn by the PrintPage handler.
    ''' </summary>
    Private Memoryimage As Bitmap

    Private Sub btnCompute_Click(ByVal sender As System.Object, _
          ByVal e As System.EventArgs) Handles btnCompute.Click
        ' Cleared first so that a warning from an earlier click does not hide this click's
        ' results.
        intPress = 0
        ' Each check stops at the first empty box, so the computation runs only when all four are
        ' filled; txtG is read without a check.
        If txtSection.Text = "" Then
            intP(1) = MsgBox("Enter Section Particulars !", MsgBoxStyle.OkOnly Or _
             MsgBoxStyle.DefaultButton1, "Section Particulars not given !")
        ElseIf txtKm.Text = "" Then
            intP(2) = MsgBox("Enter Location Details(Km/TP nos) !", _
             MsgBoxStyle.OkOnly Or MsgBoxStyle.DefaultButton1, _
             "Location Details not given")
        ElseIf txtD1.Text = "" Then
            intP(3) = MsgBox("Enter Track centre details D1 !", MsgBoxStyle.OkOnly Or _
             MsgBoxStyle.DefaultButton1, "D1 Dimensions not given")
        ElseIf txtD2.Text = "" Then
            intP(4) = MsgBox("Enter Track centre details D2!", MsgBoxStyle.OkOnly Or _
            MsgBoxStyle.DefaultButton1, "D2 Dimensions not given")
        Else
            strG = txtG.Text
            ' F is the 1 in 12 angle and PHI the 1 in 8.5 angle of the straight, about 0.0831 and
            ' 0.1171 radians.
            sngF = CSng(Math.Atan(1 / 12))
            sngPHI = CSng(Math.Atan(1 / 8.5))
            strRail = cbo1.Text
            sngD1 = CSng(Val(txtD1.Text))
            sngD2 = CSng(Val(txtD2.Text))
            ' Only the exact texts 60Kg and 52Kg set A, M, K and G. Any other text keeps the
            ' values from the last run, which are zero on the first run, and leaves intY as it
            ' was. The two branches differ only in K.
            If strRail = "60Kg" Then
                sngA = 16989
                sngM = 20111
                sngK = 8301
                sngG = 1673
                intY = MsgBox("Do you want to remove some or all (10) long sleepers to reduce the overall length ?", _
                     MsgBoxStyle.YesNo, "60 Kg 1 in 12 CFH (CMS-CONC) Layout")
                If intY = vbYes Then
                    strY1 = InputBox("The maximum Number of sleepers that can be removed is 10 behind the crossing due to Prepositioned inserts ", _
                                     " give number of sleepers to be removed. ?", "10")
                    intY1 = CInt(Val(strY1))
                    ' Caps the count at 10. The prompt states that no more than 10 can be removed.
                    ' Val gives 0 for a cancelled prompt or text with no number, and none is removed.
                    If intY1 > 10 Then intY1 = 10
                    If intY1 < 1 Then intY1 = 0 : StrConc = "Keep All Long Sleepers"
                    ' Each removed sleeper takes 550 off K. Removing 3 gives 8301 - 1650 = 6651,
                    ' so B becomes 20111 + 6651 = 26762.
                    sngK = sngK - (intY1 * 550)
                    If intY1 = 1 Then StrConc = " Remove 1 Sleeper Sl No 83 "
                    If intY1 = 2 Then StrConc = " Remove 2 Sleepers Sl No 83,82 "
                    If intY1 = 3 Then StrConc = " Remove 3 Sleepers Sl No 83 to 81 "
                    If intY1 = 4 Then StrConc = " Remove 4 Sleepers Sl No 83 to 80 "
                    If intY1 = 5 Then StrConc = " Remove 5 Sleepers Sl No 83 to 79 "
                    If intY1 = 6 Then StrConc = " Remove 6 Sleepers Sl No 83 to 78 "
                    If intY1 = 7 Then StrConc = " Remove 7 Sleepers Sl No 83 to 77 "
                    If intY1 = 8 Then StrConc = " Remove 8 Sleepers Sl No 83, to 76 "
                    If intY1 = 9 Then StrConc = " Remove 9 Sleepers Sl No 83 to 75 "
                    If intY1 = 10 Then StrConc = " Remove  All 10 Sleepers Sl No 83 to 74 "
                Else
                    StrConc = "Keep All Long Sleepers"
                End If
            ElseIf strRail = "52Kg" Then
                sngA = 16989
                sngM = 20111
                sngK = 8303
                sngG = 1673
                intY = MsgBox("Do you want to remove some or all (10) long sleepers to reduce the overall length ?", _
                     MsgBoxStyle.YesNo, "52 Kg 1 in 12 CFH (CMS-CONC) Layout")
                If intY = vbYes Then
                    strY1 = InputBox("The maximum Number of sleepers that can be removed is 10 behind the crossing due to Prepositioned inserts ", _
                                     " give number of sleepers to be removed. ?", "10")
                    intY1 = CInt(Val(strY1))
                    If intY1 > 10 Then intY1 = 10
                    If intY1 < 1 Then intY1 = 0 : StrConc = "Keep All Long Sleepers"
                    sngK = sngK - (intY1 * 550)
                    If intY1 = 1 Then StrConc = " Remove 1 Sleeper Sl No 83 "
                    If intY1 = 2 Then StrConc = " Remove 2 Sleepers Sl No 83,82 "
                    If intY1 = 3 Then StrConc = " Remove 3 Sleepers Sl No 83 to 81 "
                    If intY1 = 4 Then StrConc = " Remove 4 Sleepers Sl No 83 to 80 "
                    If intY1 = 5 Then StrConc = " Remove 5 Sleepers Sl No 83 to 79 "
                    If intY1 = 6 Then StrConc = " Remove 6 Sleepers Sl No 83 to 78 "
                    If intY1 = 7 Then StrConc = " Remove 7 Sleepers Sl No 83 to 77 "
                    If intY1 = 8 Then StrConc = " Remove 8 Sleepers Sl No 83, to 76 "
                    If intY1 = 9 Then StrConc = " Remove 9 Sleepers Sl No 83 to 75 "
                    If intY1 = 10 Then StrConc = " Remove  All 10 Sleepers Sl No 83 to 74 "
                Else
                    StrConc = "Keep All Long Sleepers"
                End If
            End If
            ' B is the full run along the 1 in 12 leg, M plus the possibly shortened K.
            sngB = sngM + sngK
            sngR1 = 440000
            sngS3 = 10000
            ' Searches downward from R1 = 440000 in steps of 6000. A smaller R1 gives a shorter
            ' tangent T and longer straights S1 and S2, and the loop ends once the shorter of them
            ' passes 16884.5. Because S3 starts at 10000, at least one pass runs. With R1 =
            ' 440000, T = 440000 × tan(0.01698), which is about 7474.
            Do While sngS3 <= 16884.5
                sngT = CSng(sngR1 * Math.Tan((sngPHI - sngF) / 2))
                ' S1 and S2 are what is left of D1 and D2, measured along PHI, after the leg B+T
                ' at F and the tangent T at PHI take their share of the offset.
                sngS1 = CSng((sngD1 - (sngB + sngT) * Math.Sin(sngF) - sngT * Math.Sin(sngPHI)) / Math.Sin(sngPHI))
                sngS2 = CSng((sngD2 - (sngB + sngT) * Math.Sin(sngF) - sngT * Math.Sin(sngPHI)) / Math.Sin(sngPHI))
                If sngS1 > sngS2 Then
                    sngS3 = sngS2
                Else
                    sngS3 = sngS1
                End If
                sngS = sngS1 + sngS2
                ' Rounds the total straight S to the nearest whole unit.
                sngS = CSng(Int(sngS + 0.5))
                sngR1 = sngR1 - 6000
            Loop
            ' The last pass lowered R1 below the radius that gave T and S; take it back.
            sngR1 = sngR1 + 6000
            ' X counts the leg B+T at F twice, and the two tangents plus the straight S at PHI
            ' once; OL then adds length A at each end.
            sngX = CSng(2 * (sngB + sngT) * Math.Cos(sngF) + (2 * sngT + sngS) * Math.Cos(sngPHI))
            ' X1 and Y1 locate the end of the first tangent, where the straight starts; X2 and Y2
            ' add S along PHI to reach its far end.
            sngX1 = CSng((sngB + sngT) * Math.Cos(sngF) + sngT * Math.Cos(sngPHI))
            sngY1 = CSng((sngB + sngT) * Math.Sin(sngF) + sngT * Math.Sin(sngPHI))
            sngOL = sngX + 2 * sngA
            sngX2 = CSng(sngX1 + sngS * Math.Cos(sngPHI))
            sngY2 = CSng(sngY1 + sngS * Math.Sin(sngPHI))
            ' An OK-only box returns vbOK, so intPress becomes vbOK here, and that blocks the
            ' results below.
            If sngR1 <= 218000 Then
                intPress = MsgBox(" Increas number of long sleepers for removal or Change track centres ", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Connecting Curve too Sharp")
            End If

            ' Results are shown and the inputs locked only when no sharp-curve warning was raised;
            ' otherwise the result boxes keep their earlier contents and the inputs stay editable.
            If intPress <> vbOK Then
                txtR1.Text = Format(sngR1, "####")
                txtS.Text = Format(sngS, "####")
                txtR1.Text = Format(sngR1, "####")
                txtT.Text = Format(sngT, "####")
                txtX.Text = Format(sngX, "####")
                ' X1 and X2 are shown with length A added, measured from the outer end rather than
                ' from the leg.
                txtX1.Text = Format((sngA + sngX1), "####")
                txtY1.Text = Format(sngY1, "####")
                txtX2.Text = Format((sngA + sngX2), "####")
                txtY2.Text = Format(sngY2, "####")
                txtOL.Text = Format(sngOL, "####")
                ' intY holds vbYes or vbNo once either rail branch has asked its question in this
                ' session, so these boxes show whenever a rail section was recognised now or on an
                ' earlier click.
                If intY = vbYes Or intY = vbNo Then
                    txtModK.Visible = True
                    lblModK.Visible = True
                    txtConc.Visible = True
                    ' Shows M + K, the value of B used in the search.
                    txtModK.Text = CStr(sngM + sngK)
                    txtConc.Text = StrConc
                    txtSection.ReadOnly = True
                End If
                txtKm.ReadOnly = True
                txtD1.ReadOnly = True
                txtD2.ReadOnly = True
                btnCompute.Enabled = False
                btnPrint.Enabled = True
                cbo1.Enabled = False
            End If
        End If
    End Sub
    Private Sub btnReset_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnReset.Click
        ' Clears intP entries 0 to 3; intY, intY1 and the text of txtModK and txtConc keep their
        ' values and are only hidden below.
        For intI = 0 To 3
            intP(intI) = 0
        Next
        intPress = 0
        txtD1.Text = ""
        txtD2.Text = ""
        txtR1.Text = ""
        txtOL.Text = ""
        txtX.Text = ""
        txtS.Text = ""
        txtT.Text = ""
        txtX1.Text = ""
        txtY1.Text = ""
        txtX2.Text = ""
        txtY2.Text = ""
        txtSection.Text = ""
        txtKm.Text = ""
        lblNotes.Visible = True
        txtSection.ReadOnly = False
        txtKm.ReadOnly = False
        txtD1.ReadOnly = False
        txtD2.ReadOnly = False
        btnCompute.Enabled = True
        btnPrint.Enabled = False
        cbo1.Enabled = True
        txtSection.Focus()
        lblModK.Visible = False
        txtModK.Visible = False
        txtConc.Visible = False

    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As _
        System.EventArgs) Handles btnPrint.Click
        ' The capture runs before the print dialog opens, so the dialog does not appear in the
        ' image.
        CaptureScreen()
        PDG1.PrinterSettings = PrintDocument1.PrinterSettings
        If PDG1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrinterSettings = PDG1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub
    ''' <summary>
    ''' Copies the screen rectangle at the form's location and size into a new bitmap, disposing the
    ''' previous one first; anything covering the form on screen is copied as well.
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
    Private Sub printDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws the capture unscaled at the page's top-left corner; HasMorePages is left false, so
        ' one page prints.
        e.Graphics.DrawImage(Memoryimage, 0, 0)
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Shows the current date and time on each tick, in the system's date format.
        lblTime.Text = CStr(Date.Now)
    End Sub
End Class

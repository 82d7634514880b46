Imports Layout_Calculations
Imports Layout_Calculations.My

' Form8: ladder track at angle F.
Public Class Form8Tests
    Private ReadOnly f As Form8

    Public Sub New()
        Ui.Reset()
        Ui.Open(1, 5)
        f = MyProject.Forms.Form8
    End Sub

    ''' <summary>
    ''' Sidings enters the siding count and clicks btnGO. It then types each track centre and clicks
    ''' btnD with the reply OK.
    ''' </summary>
    Private Sub Sidings(ParamArray centres() As String)
        f.txtNS.Text = CStr(centres.Length)
        f.btnGO.PerformClick()
        For Each d In centres
            f.txtD.Text = d
            Ui.Click(f.btnD, "OK")
        Next
    End Sub

    <Fact>
    Public Sub LadderGivesEverySidingItsPoints()
        f.optG1.PerformClick()
        f.cbo1.Text = "60 Kg 1 in 12 CFH (ORDY-W)"
        Sidings("4725", "4725")
        ' Before Compute, the last row shows D2 with its centre and empty points.
        Assert.Equal("D2 4725 TP1   P2   TP2   S2 ", Ui.Rows(f.Grid1).Last())
        f.txtR.Text = "400000"
        Ui.Click(f.btnCompute)
        ' T is 16638, the same tangent Form5 gives for 4725 and 400000.
        Assert.Equal("16638", f.txtT.Text)
        ' The main line P and HCm are 16959 and 40937, Form4's figures. Siding offsets step by one
        ' track centre: 4725, then 9450.
        Assert.Equal({
            "M.L. 0 SJm 0 0 P 16959 0 HCm 40937 0 - -",
            "D1 4725 SJ1 56759 3317 P1 73659 4725 HC1 97637 4725 S1 15960",
            "D2 4725 TP1 113779 8068 P2 130359 9450 TP2 146997 9450 S2 16281"}, Ui.Rows(f.Grid1))
    End Sub

    <Fact>
    Public Sub MetreGaugeLadderTakesTheMetreGaugeTurnout()
        f.optG2.PerformClick()
        ' The gauge box reads Meter Gauge once optG2 is clicked.
        Assert.Equal("Meter Gauge", f.txtGauge.Text)
        f.cbo2.Text = "75 R 1 in 12 SFH/CFH (ORDY-W)"
        Sidings("4725")
        f.txtR.Text = "400000"
        Assert.Empty(Ui.Click(f.btnCompute))
        ' The main line row uses the metre gauge turnout, with P 11287 and HCm 26453 as Form4
        ' gives.
        Assert.StartsWith("M.L. 0 SJm 0 0 P 11287 0 HCm 26453 ", Ui.Rows(f.Grid1)(0))
    End Sub

    <Fact>
    Public Sub NegativeStraightRestartsTheInput()
        f.optG1.PerformClick()
        f.cbo1.Text = "60 Kg 1 in 12 CFH (ORDY-W)"
        ' First an inner siding too close for two turnouts, then the last one too close for its curve.
        Sidings("3000", "4725")
        ' Both radii fail: 400000 at the inner siding and 800000 at the last one.
        For Each r In {"400000", "800000"}
            f.txtR.Text = r
            Assert.Equal({"Change Track centre?"}, Ui.Click(f.btnCompute))
            ' After the question the grid is back to one blank main line row. txtD is editable,
            ' Compute is off and the label is back at D1, so every centre must be typed again.
            Assert.Equal({"M.L.  SJm 0 0 P  0 HCm  0 --- ---"}, Ui.Rows(f.Grid1))
            Assert.False(f.txtD.ReadOnly)
            Assert.False(f.btnCompute.Enabled)
            Assert.Equal("D1", f.txtD1.Text)
            For Each d In {"4725", "4725"}
                f.txtD.Text = d
                Ui.Click(f.btnD, "OK")
            Next
        Next
        f.txtR.Text = "400000"
        Ui.Click(f.btnCompute)
        ' With both centres at 4725, the last row matches LadderGivesEverySidingItsPoints.
        Assert.Equal("D2 4725 TP1 113779 8068 P2 130359 9450 TP2 146997 9450 S2 16281", Ui.Rows(f.Grid1).Last())
    End Sub
End Class

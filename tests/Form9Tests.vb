Imports Layout_Calculations
Imports Layout_Calculations.My

' Form9: gathering lines at the limiting angle.
Public Class Form9Tests
    Private ReadOnly f As Form9

    ''' <summary>
    ''' The constructor fills a complete case: 60 Kg ORDY-W, radius 400000, track centre 4725 and
    ''' three lines.
    ''' </summary>
    Public Sub New()
        Ui.Reset()
        Ui.Open(1, 6)
        f = MyProject.Forms.Form9
        f.optG1.PerformClick()
        f.cbo1.Text = "60 Kg 1 in 12 CFH (ORDY-W)"
        f.txtR.Text = "400000" : f.txtD.Text = "4725" : f.txtN1.Text = "3"
    End Sub

    <Fact>
    Public Sub GatheringLinesAtTheLimitingAngle()
        ' Cancel on the revised track centre question keeps the computed minimum of 6230.
        Assert.Single(Ui.Click(f.btnCompute, "Cancel"))
        Assert.Equal({"6230", "6505", "23158", "6", "37", "16959", "23978"}, {f.txtDmin.Text, f.txtT.Text, f.txtT1.Text, f.txtDeg.Text, f.txtMIn.Text, f.txtA.Text, f.txtB.Text})
        Dim rows = Ui.Rows(f.Grid1)
        ' Three lines give four rows.
        Assert.Equal(4, rows.Count)
        Assert.EndsWith("P1 70643 5239 TP1 107615 6230", rows(1))
        ' Line3's offset is Dmin plus two track centres: 6230 + 2 * 4725 = 15680.
        Assert.StartsWith("Line3   P3 160513 15680 ", rows(3))
        ' The straight box shows only when a revised track centre is taken.
        Assert.False(f.txtS.Visible)
        Assert.False(Ui.Prints(f.btnPrint, f.PrintDocument1, "Cancel"))
    End Sub

    <Fact>
    Public Sub RevisedFirstTrackCentreShiftsTheLines()
        ' A revised 9450 becomes Dmin and shows straight 27898. P1's offset rises by 9450 - 6230 =
        ' 3220, from 5239 to 8459.
        Ui.Click(f.btnCompute, "9450|OK")
        Assert.Equal({"9450", "27898"}, {f.txtDmin.Text, f.txtS.Text})
        Dim rows = Ui.Rows(f.Grid1)
        Assert.Equal(4, rows.Count)
        Assert.Contains("P1 98355 8459", rows(1))
    End Sub

    <Fact>
    Public Sub RevisedTrackCentreThatIsNoNumberLeavesTheLines()
        ' A reply that is not a number leaves Dmin, the straight and the rows as computed.
        Ui.Click(f.btnCompute, "abc|OK")
        Assert.Equal("6230", f.txtDmin.Text)
        Assert.False(f.txtS.Visible)
        Assert.EndsWith("P1 70643 5239 TP1 107615 6230", Ui.Rows(f.Grid1)(1))
    End Sub

    <Fact>
    Public Sub MissingInputGivesItsMessage()
        ' Fields are emptied in reverse order of the checks, so each click reports the newly
        ' emptied one. The checks run turnout first, then radius, track centre and number of
        ' lines.
        f.txtN1.Text = ""
        Assert.Equal({"Number of Lines not given"}, Ui.Click(f.btnCompute))
        f.txtD.Text = ""
        Assert.Equal({"Track centre not selected!"}, Ui.Click(f.btnCompute))
        f.txtR.Text = ""
        Assert.Equal({"Radius of connecting curve not given"}, Ui.Click(f.btnCompute))
        f.cbo1.Text = "Rail and Type of Crossing"
        Assert.Equal({"Type of Crossing not selected"}, Ui.Click(f.btnCompute))
        ' A turnout picked for the other gauge is no selection.
        f.cbo2.Text = "75 R 1 in 12 SFH/CFH (ORDY-W)"
        Assert.Equal({"Type of Crossing not selected"}, Ui.Click(f.btnCompute))
        ' No rows are drawn while input is missing.
        Assert.Empty(Ui.Rows(f.Grid1))
    End Sub
End Class

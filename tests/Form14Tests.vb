Imports Layout_Calculations
Imports Layout_Calculations.My

' Form14: crossovers between curved parallel tracks.
Public Class Form14Tests
    Private ReadOnly f As Form14

    ''' <summary>
    ''' Each test starts from Form14 with broad gauge and a main line radius of 500000 already set.
    ''' </summary>
    Public Sub New()
        Ui.Reset()
        Ui.Open(2, 5)
        f = MyProject.Forms.Form14
        f.optG1.Checked = True
        f.txtRm.Text = "500000"
    End Sub

    <Fact>
    Public Sub CrossoverOnCurvedTracks()
        f.cbo1.Text = "60 Kg 1 in 12 CFH (ORDY-W)"
        f.txtTrcent.Text = "5300"
        Assert.Empty(Ui.Click(f.btnCompute))
        ' These are TNC, RC, S and OL for 60 Kg ORDY-W at 5300 mm. An ordinary turnout shows no
        ' modified length.
        Assert.Equal({"23208", "509721", "15890", "97420"}, {f.txtTNC.Text, f.txtRC.Text, f.txtS.Text, f.txtOL.Text})
        Assert.False(f.txtModK.Visible)
    End Sub

    <Fact>
    Public Sub ConcreteTurnoutShowsTheShortenedLengthAndAdvice()
        f.cbo1.Text = "60 Kg 1 in 12 CFH (CMS-CONC)"
        f.txtTrcent.Text = "5300"
        ' Yes followed by 10 with OK removes ten sleepers, 83 down to 74. The modified length is
        ' 22912, the same as the capped Form4 case.
        Ui.Click(f.btnCompute, "Yes", "10|OK")
        Assert.Equal({"23283", "97483", "22912", " Remove  All 10 Sleepers Sl No 83 to 74 "}, {f.txtTNC.Text, f.txtOL.Text, f.txtModK.Text, f.txtConc.Text})
        Assert.True(f.txtConc.Visible)
    End Sub

    <Fact>
    Public Sub OtherTypeAfterAConcreteTurnoutShowsNoModifiedLength()
        f.cbo1.Text = "60 Kg 1 in 12 CFH (CMS-CONC)"
        f.txtTrcent.Text = "5300"
        Ui.Click(f.btnCompute, "No")
        f.btnReset.PerformClick()
        f.optG1.Checked = True
        Ui.ClickLabel(f.lblOther)
        ' The typed figures equal those of 60 Kg 1 in 12 ORDY-W, so OL comes out as the 97420 of
        ' CrossoverOnCurvedTracks.
        f.txtN.Text = "12" : f.txtA.Text = "16959" : f.txtM.Text = "20147" : f.txtK.Text = "3831"
        ' After Reset the main line radius is typed again along with the track centre.
        f.txtTrcent.Text = "5300" : f.txtRm.Text = "500000"
        Assert.Empty(Ui.Click(f.btnCompute))
        Assert.Equal("97420", f.txtOL.Text)
        Assert.False(f.txtModK.Visible Or f.txtConc.Visible)
    End Sub

    <Fact>
    Public Sub TrackCentreBelowTheMinimumIsRefused()
        f.cbo1.Text = "60 Kg 1 in 12 CFH (ORDY-W)"
        f.txtTrcent.Text = "4000"
        Assert.Equal({"Infringement to SOD (Minimum Track centre to be > 4265 mm!)"}, Ui.Click(f.btnCompute))
        ' Both the refused track centre and TNC stay empty.
        Assert.Equal({"", ""}, {f.txtTrcent.Text, f.txtTNC.Text})
    End Sub
End Class

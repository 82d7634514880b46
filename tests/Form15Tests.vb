Imports Layout_Calculations
Imports Layout_Calculations.My

' Form15: double junction layouts on suburban tracks.
Public Class Form15Tests
    Private ReadOnly f As Form15

    ''' <summary>
    ''' Section, location and 60Kg rail are set up front, so MissingInputGivesItsMessage can empty
    ''' them one at a time.
    ''' </summary>
    Public Sub New()
        Ui.Reset()
        Ui.Open(2, 6)
        f = MyProject.Forms.Form15
        f.txtSection.Text = "A-B" : f.txtKm.Text = "12/4-6"
        f.cbo1.Text = "60Kg"
    End Sub

    <Fact>
    Public Sub DoubleJunctionKeepingTheLongSleepers()
        f.txtD1.Text = "5300" : f.txtD2.Text = "6000"
        ' Assert.Single expects exactly one entry back from the click answered No.
        Assert.Single(Ui.Click(f.btnCompute, "No"))
        ' OL is X plus two turnout lengths of 16989: 115371 + 33978 = 149349.
        Assert.Equal({"4824", "39820", "115371", "149349"}, {f.txtT.Text, f.txtS.Text, f.txtX.Text, f.txtOL.Text})
        ' With no sleeper removed, the modified length is the full M + K. That is the same 28412
        ' that Form4 gives for 60 Kg CMS-CONC on No.
        Assert.Equal({"Keep All Long Sleepers", "28412"}, {f.txtConc.Text, f.txtModK.Text})
        Assert.True(f.txtConc.Visible)
        Assert.False(Ui.Prints(f.btnPrint, f.PrintDocument1, "Cancel"))
    End Sub

    ' Cancelling the count asked after Yes removes no sleeper.
    <Theory>
    <InlineData("60Kg", "28412")>
    <InlineData("52Kg", "28414")>
    Public Sub CancelledSleeperCountRemovesNone(rail As String, modifiedK As String)
        f.cbo1.Text = rail
        f.txtD1.Text = "5300" : f.txtD2.Text = "6000"
        ' For 52Kg the length is 28414, two more than for 60Kg, matching Form4's 52 Kg CMS-CONC
        ' figure.
        Ui.Click(f.btnCompute, "Yes", "|Cancel")
        Assert.Equal({"Keep All Long Sleepers", modifiedK}, {f.txtConc.Text, f.txtModK.Text})
    End Sub

    <Fact>
    Public Sub RadiusShownIsTheOneThatGaveTheTangent()
        f.txtD1.Text = "6000" : f.txtD2.Text = "6000"
        Ui.Click(f.btnCompute, "No")
        ' With both track centres at 6000, the radius shown is 440000, the one that gave the
        ' tangent 7474.
        Assert.Equal({"7474", "440000"}, {f.txtT.Text, f.txtR1.Text})
    End Sub

    <Fact>
    Public Sub TooSharpACurveGivesNoResults()
        f.txtD1.Text = "5000" : f.txtD2.Text = "5000"
        ' With 5000 and 5000 the sharp-curve message follows the layout title. No X or radius is
        ' filled, and Compute stays enabled for another try.
        Assert.Equal({"60 Kg 1 in 12 CFH (CMS-CONC) Layout", "Connecting Curve too Sharp"}, Ui.Click(f.btnCompute, "No"))
        Assert.Equal({"", ""}, {f.txtX.Text, f.txtR1.Text})
        Assert.True(f.btnCompute.Enabled)
    End Sub

    <Fact>
    Public Sub MissingInputGivesItsMessage()
        ' The checks run Section, location, D1, then D2. Each emptied field stops the later
        ' checks, which is why the messages appear in this order.
        Assert.Equal({"D1 Dimensions not given"}, Ui.Click(f.btnCompute))
        f.txtD1.Text = "5300"
        Assert.Equal({"D2 Dimensions not given"}, Ui.Click(f.btnCompute))
        f.txtKm.Text = ""
        Assert.Equal({"Location Details not given"}, Ui.Click(f.btnCompute))
        f.txtSection.Text = ""
        Assert.Equal({"Section Particulars not given !"}, Ui.Click(f.btnCompute))
        Assert.Equal("", f.txtX.Text)
    End Sub
End Class

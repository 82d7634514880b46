Imports Layout_Calculations
Imports Layout_Calculations.My

' Form4 (connections to diverging tracks), and through it Form1's turnout table.
Public Class Form4Tests
    Private ReadOnly f As Form4

    Public Sub New()
        Ui.Reset()
        Ui.Open(1, 1)
        f = MyProject.Forms.Form4
    End Sub

    ''' <summary>
    ''' AngleF clicks the gauge and sets the turnout in that gauge's combo (cbo1 for broad, cbo2 for
    ''' metre). It chooses intersection at angle F, clicks Compute with the given replies, and
    ''' returns X, Y and OL joined by spaces.
    ''' </summary>
    Private Function AngleF(gauge As RadioButton, turnout As String, ParamArray replies() As String) As String
        gauge.PerformClick()
        If gauge Is f.optG1 Then f.cbo1.Text = turnout Else f.cbo2.Text = turnout
        f.optT1.PerformClick()
        Ui.Click(f.btnCompute, replies)
        Return f.txtX.Text & " " & f.txtY.Text & " " & f.txtOL.Text
    End Function

    <Fact>
    Public Sub AngleEqualToFAddsTheTurnoutLengths()
        ' OL is X plus Y: 23978 + 16959 = 40937. X is M + K = 20147 + 3831.
        Assert.Equal("23978 16959 40937", AngleF(f.optG1, "60 Kg 1 in 12 CFH (ORDY-W)"))
        ' Once there is a result, Print is enabled and Compute is disabled until Reset.
        Assert.True(f.btnPrint.Enabled)
        Assert.False(f.btnCompute.Enabled)
    End Sub

    <Fact>
    Public Sub ConcreteTurnoutKeepsOrRemovesLongSleepers()
        ' No keeps the long sleepers, giving X = 28412 and OL = 28412 + 16989 = 45401.
        ' Form1.strConc holds the advice text.
        Assert.Equal("28412 16989 45401", AngleF(f.optG1, "60 Kg 1 in 12 CFH (CMS-CONC)", "No"))
        Assert.Equal("Keep All Long Sleepers", MyProject.Forms.Form1.strConc)
        f.btnReset.PerformClick()
        ' Four sleepers at 550 each take 2200 off K: 28412 - 2200 = 26212. The advice names
        ' sleepers 83 to 80.
        Assert.Equal("26212 16989 43201", AngleF(f.optG1, "60 Kg 1 in 12 CFH (CMS-CONC)", "Yes", "4|OK"))
        Assert.Equal(" Remove 4 Sleepers Sl No 83 to 80 ", MyProject.Forms.Form1.strConc)
        f.btnReset.PerformClick()
        ' More than the cap removes only the cap: K = 8301 - 10 * 550.
        Assert.Equal("22912 16989 39901", AngleF(f.optG1, "60 Kg 1 in 12 CFH (CMS-CONC)", "Yes", "12|OK"))
    End Sub

    ' Cancelling the count asked after Yes removes no sleeper.
    <Theory>
    <InlineData("60 Kg 1 in 12 CFH (CMS-CONC)", "28412 16989 45401", "Keep All Long Sleepers")>
    <InlineData("52 Kg 1 in 12 CFH (CMS-CONC)", "28414 16989 45403", "Keep All Long Sleepers")>
    <InlineData("60 Kg/52 Kg/90 R 1 in 8.5 CFH (CMS-CONC)", "19786 12025 31811", "Keep all long Concrete sleepers")>
    <InlineData("60 Kg 1 in 16 CFH (CMS-CONC)", "39558 20970 60528", "Keep  All long Concerte Sleepers")>
    <InlineData("60 Kg 1 in 20 CFH (CMS-CONC)", "47181 25850 73031", "Keep  All long Concerte Sleepers")>
    Public Sub CancelledSleeperCountRemovesNone(turnout As String, expected As String, advice As String)
        ' Each case's OL is X plus its Y, e.g. 19786 + 12025 = 31811. The advice wording differs
        ' by turnout exactly as listed.
        Assert.Equal(expected, AngleF(f.optG1, turnout, "Yes", "|Cancel"))
        Assert.Equal(advice, MyProject.Forms.Form1.strConc)
    End Sub

    <Fact>
    Public Sub DedicatedFreightTurnoutTakesTheEnhancedLengthOnYes()
        ' X = M + K: 20147 + 8496 with Yes, 20147 + 4896 with No.
        Assert.Equal("28643 17624 46267", AngleF(f.optG1, "WDFC 60kg 1 in 12 LdCurRad 460000", "Yes"))
        f.btnReset.PerformClick()
        ' Only X changes with the answer. Y stays 17624, and OL follows X.
        Assert.Equal("25043 17624 42667", AngleF(f.optG1, "WDFC 60kg 1 in 12 LdCurRad 460000", "No"))
    End Sub

    <Fact>
    Public Sub MetreGaugeTurnoutTakesTheMetreGaugeFigures()
        ' Broad gauge first, so stale BG figures would show if MG were not read.
        AngleF(f.optG1, "60 Kg 1 in 12 CFH (ORDY-W)")
        f.btnReset.PerformClick()
        ' For metre gauge, 15166 + 11287 = 26453.
        Assert.Equal("15166 11287 26453", AngleF(f.optG2, "75 R 1 in 12 SFH/CFH (ORDY-W)"))
    End Sub

    <Theory>
    <InlineData("90 R in 1 in 8.5 SLH/CFH (CMS-W)", "16260 12000 28260")>
    <InlineData("90R 1 in 20 CFH (CMS-W)", "38118 24664 62782")>
    Public Sub EveryListedTurnoutHasItsFigures(turnout As String, expected As String)
        ' Each expected OL is X + Y: 16260 + 12000 = 28260, and 38118 + 24664 = 62782.
        Assert.Equal(expected, AngleF(f.optG1, turnout))
    End Sub

    <Fact>
    Public Sub AngleOtherThanFComputesTheConnectingCurve()
        ' optT2 takes an angle PHI in txtPhi, a connecting curve radius and a straight length
        ' instead of using angle F.
        f.optG1.PerformClick()
        f.cbo1.Text = "52 Kg 1 in 12 SFH/CFH (ORDY-W)"
        f.optT2.PerformClick()
        f.txtPhi.Text = "10" : f.txtRadius.Text = "400000" : f.txtS.Text = "10000"
        Ui.Click(f.btnCompute)
        ' PHI 10 gives the greater-than-F label and fills T, X, Y, TNC and OL. PHI 3 below gives
        ' the less-than-F case.
        Assert.Equal("Intersection angle greater than F", f.lblAngle.Text)
        Assert.Equal({"18291", "70105", "7517", "49958", "87058"}, {f.txtT.Text, f.txtX.Text, f.txtY.Text, f.txtTNC.Text, f.txtOL.Text})

        f.btnReset.PerformClick()
        f.optG1.PerformClick()
        f.cbo1.Text = "52 Kg 1 in 12 SFH/CFH (ORDY-W)"
        f.optT2.PerformClick()
        f.txtPhi.Text = "3" : f.txtRadius.Text = "400000" : f.txtS.Text = "5000"
        Ui.Click(f.btnCompute)
        Assert.Equal("Intersection angle less than F", f.lblAngle.Text)
        Assert.Equal({"6157", "41165", "58118"}, {f.txtT.Text, f.txtX.Text, f.txtOL.Text})
    End Sub

    <Fact>
    Public Sub OtherTypeTakesTheTypedFigures()
        f.optG1.PerformClick()
        ' Clicking lblOther shows the boxes for typed figures (txtN, txtA, txtM, txtK).
        Ui.ClickLabel(f.lblOther)
        Assert.True(f.txtN.Visible)
        f.txtN.Text = "12" : f.txtA.Text = "16959" : f.txtM.Text = "20147" : f.txtK.Text = "3831"
        f.optT1.PerformClick()
        Ui.Click(f.btnCompute)
        ' The typed figures are those of 60 Kg 1 in 12 ORDY-W, so X and OL match
        ' AngleEqualToFAddsTheTurnoutLengths.
        Assert.Equal({"23978", "40937"}, {f.txtX.Text, f.txtOL.Text})
    End Sub

    <Fact>
    Public Sub ResetRestoresTheEmptyForm()
        AngleF(f.optG1, "60 Kg 1 in 12 CFH (ORDY-W)")
        f.btnReset.PerformClick()
        ' Reset empties the results and gauge and puts the placeholder text back in cbo1.
        Assert.Equal({"", "", "", "Rail and Type of Crossing"}, {f.txtX.Text, f.txtOL.Text, f.txtGauge.Text, f.cbo1.Text})
        Assert.True(f.btnCompute.Enabled And f.cbo1.Enabled And f.optT1.Enabled And f.optT2.Enabled)
        Assert.False(f.btnPrint.Enabled)
    End Sub

    <Fact>
    Public Sub MissingInputGivesItsMessageAndNoResult()
        ' Each step supplies one missing item, so the messages show the order of the checks:
        ' gauge, angle type, angle, radius, straight, then crossing type.
        Assert.Equal({"Gauge not selected"}, Ui.Click(f.btnCompute))
        f.optG1.PerformClick()
        Assert.Equal({"intersection angle Type not selected"}, Ui.Click(f.btnCompute))
        f.optT2.PerformClick()
        Assert.Equal({"Give intersection angle"}, Ui.Click(f.btnCompute))
        f.txtPhi.Text = "10"
        Assert.Equal({"Give Connecting curve Radius"}, Ui.Click(f.btnCompute))
        f.txtRadius.Text = "400000"
        Assert.Equal({"Give Length of desired Straight"}, Ui.Click(f.btnCompute))
        f.txtS.Text = "10000"
        Assert.Equal({"Type of Crossing not selected"}, Ui.Click(f.btnCompute))
        ' No result is filled while any check fails.
        Assert.Equal("", f.txtX.Text)
    End Sub
End Class

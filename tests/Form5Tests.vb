Imports Layout_Calculations
Imports Layout_Calculations.My

' Form5: connections to parallel straight tracks, and its summary of trials.
Public Class Form5Tests
    Private ReadOnly f As Form5

    Public Sub New()
        Ui.Reset()
        Ui.Open(1, 2)
        f = MyProject.Forms.Form5
    End Sub

    ''' <summary>
    ''' Compute clicks broad gauge and sets the turnout, type, track centre and radius. It adds the
    ''' straight only for types that take one, and returns what the click gives.
    ''' </summary>
    Private Function Compute(type As RadioButton, turnout As String, d As String, r As String, Optional s As String = "") As List(Of String)
        f.optG1.PerformClick()
        f.cbo1.Text = turnout
        type.Checked = True
        f.txtTrcent.Text = d : f.txtRadius.Text = r
        If s <> "" Then f.txtS.Text = s
        Return Ui.Click(f.btnCompute)
    End Function

    <Fact>
    Public Sub NormalSpacingComputesTheStraight()
        Assert.Empty(Compute(f.optT1, "60 Kg 1 in 12 CFH (ORDY-W)", "4725", "400000"))
        ' OL = X + A: 73338 + 16959 = 90297.
        Assert.Equal({"16281", "73338", "16638", "53191", "90297"}, {f.txtS.Text, f.txtX.Text, f.txtT1.Text, f.txtTNC.Text, f.txtOL.Text})
    End Sub

    <Fact>
    Public Sub NegativeStraightRaisesTheTrackCentreWithOneWarning()
        ' At 4265 with radius 800000 the straight comes out negative. A single warning is given
        ' and the track centre is raised to 4755.
        Assert.Equal({"Calculated Straight is negative"}, Compute(f.optT1, "60 Kg 1 in 12 CFH (ORDY-W)", "4265", "800000"))
        Assert.Equal("4755", f.txtTrcent.Text)
    End Sub

    <Fact>
    Public Sub LargeSpacingWithAndWithoutAGivenStraight()
        Compute(f.optT2, "52 Kg 1 in 12 SFH/CFH (ORDY-W)", "15000", "400000")
        ' optT2 works out the angle of 10 degrees 53 minutes and two tangents from spacing 15000
        ' and radius 400000.
        Assert.Equal({"10", "53", "21384", "38106", "141734", "158687"}, {f.txtDeg.Text, f.txtMin.Text, f.txtT1.Text, f.txtT2.Text, f.txtX.Text, f.txtOL.Text})
        f.btnReset.PerformClick()
        ' optT3 takes the straight of 10000 as given. This shortens T1 from 21384 to 18959 and
        ' lengthens X and OL by 330 each.
        Compute(f.optT3, "52 Kg 1 in 12 SFH/CFH (ORDY-W)", "15000", "400000", "10000")
        Assert.Equal({"18959", "142064", "159017"}, {f.txtT1.Text, f.txtX.Text, f.txtOL.Text})
    End Sub

    <Fact>
    Public Sub TrackCentreBelowTheMinimumIsRefused()
        ' A refused track centre is cleared and no result is shown.
        Assert.Equal({"Infringement to SOD (Minimum Track centre to be > 4265 mm!)"}, Compute(f.optT1, "60 Kg 1 in 12 CFH (ORDY-W)", "4000", "400000"))
        Assert.Equal("", f.txtTrcent.Text)
        Assert.Equal("", f.txtX.Text)
    End Sub

    <Fact>
    Public Sub TurnoutOfTheOtherGaugeIsNoSelection()
        f.optG2.PerformClick()
        f.cbo2.Text = "75 R 1 in 12 SFH/CFH (ORDY-W)"
        ' Under broad gauge the other gauge's combo is ignored. cbo2 holds a turnout, but cbo1
        ' shows the placeholder, so no crossing counts as selected.
        Assert.Equal({"Type of Crossing not selected"}, Compute(f.optT1, "Rail and Type of Crossing", "4725", "400000"))
        Assert.Equal("", f.txtX.Text)
    End Sub

    <Fact>
    Public Sub OtherTypeAfterAConcreteTurnoutShowsNoModifiedLength()
        ' A concrete turnout answered No shows the modified length. After Reset, a typed Other
        ' turnout must hide it.
        f.optG1.PerformClick()
        f.cbo1.Text = "60 Kg 1 in 12 CFH (CMS-CONC)"
        f.optT1.Checked = True
        f.txtTrcent.Text = "4725" : f.txtRadius.Text = "400000"
        Ui.Click(f.btnCompute, "No")
        Assert.True(f.txtModK.Visible)
        f.btnReset.PerformClick()
        f.optG1.PerformClick()
        Ui.ClickLabel(f.lblOther)
        f.txtN.Text = "12" : f.txtA.Text = "16959" : f.txtM.Text = "20147" : f.txtK.Text = "3831"
        Compute(f.optT1, "other type", "4725", "400000")
        ' The typed figures equal 60 Kg 1 in 12 ORDY-W, so OL matches
        ' NormalSpacingComputesTheStraight.
        Assert.Equal("90297", f.txtOL.Text)
        Assert.False(f.txtModK.Visible)
        Assert.True(f.btnFI.Visible)
    End Sub

    <Fact>
    Public Sub ResetLeavesTheRadiusToBeEnteredAgain()
        Compute(f.optT1, "52 Kg 1 in 8.5 SLH/CFH (CMS-W)", "4700", "400000")
        f.btnReset.PerformClick()
        f.optG1.PerformClick()
        f.cbo1.Text = "52 Kg 1 in 8.5 SLH/CFH (CMS-W)"
        f.optT1.Checked = True
        f.txtTrcent.Text = "4700"
        ' Everything except the radius is entered again after Reset, so the radius check is the
        ' one that fails.
        Assert.Equal({"Radius value not entered"}, Ui.Click(f.btnCompute))
        Assert.Equal("", f.txtX.Text)
    End Sub

    <Fact>
    Public Sub TransferKeepsTrialsAndResetClearsThem()
        Compute(f.optT1, "60 Kg 1 in 12 CFH (ORDY-W)", "4725", "400000")
        ' Yes on btnFI keeps the trial, clears X and the track centre, and enables Compute. The
        ' turnout stays chosen for the next trial.
        Ui.Click(f.btnFI, "Yes")
        Assert.Equal({"", ""}, {f.txtX.Text, f.txtTrcent.Text})
        Assert.True(f.btnCompute.Enabled)
        f.txtTrcent.Text = "5300" : f.txtRadius.Text = "400000"
        Ui.Click(f.btnCompute)
        ' No then ends the transfers, so btnShow lists both trials with their S and OL.
        Ui.Click(f.btnFI, "No")
        f.btnShow.PerformClick()
        Assert.True(f.Grid1.Visible)
        Assert.Equal({"1 60 Kg 1 in 12 CFH (ORDY-W) 4725 400000 16281 90297", "2 60 Kg 1 in 12 CFH (ORDY-W) 5300 400000 23205 97197"}, Ui.Rows(f.Grid1))

        f.btnReset.PerformClick()
        ' Reset also clears the stored trials.
        Assert.Empty(Ui.Rows(f.Grid1))
    End Sub
End Class

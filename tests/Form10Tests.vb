Imports Layout_Calculations
Imports Layout_Calculations.My

' Form10: crossovers between straight parallel tracks, and its summary of trials.
Public Class Form10Tests
    ''' <summary>
    ''' f is assigned again in CrossoverWithReverseCurves, so it cannot be ReadOnly as it is in the
    ''' other test classes.
    ''' </summary>
    Private f As Form10

    Public Sub New()
        Ui.Reset()
        Ui.Open(2, 1)
        f = MyProject.Forms.Form10
    End Sub

    ''' <summary>
    ''' Compute fills in one whole trial: broad gauge, the 60 Kg 1 in 12 ORDY-W turnout, the
    ''' crossover type and track centre d. It adds radius r and straight s only when they are given,
    ''' because the types differ in which fields they take. It returns what the Compute click gives.
    ''' </summary>
    Private Function Compute(type As RadioButton, d As String, Optional r As String = "", Optional s As String = "") As List(Of String)
        f.optG1.Checked = True
        f.cbo1.Text = "60 Kg 1 in 12 CFH (ORDY-W)"
        type.Checked = True
        f.txtTrcent.Text = d
        If r <> "" Then f.txtRadius.Text = r
        If s <> "" Then f.txtS.Text = s
        Return Ui.Click(f.btnCompute)
    End Function

    <Fact>
    Public Sub CrossoverAtNormalSpacingGoesToTheSummary()
        Assert.Empty(Compute(f.optT1, "4725"))
        ' OL is X plus two turnout lengths of 16959: 56700 + 33918 = 90618.
        Assert.Equal({"56700", "8941", "90618", "16406"}, {f.txtX.Text, f.txtS.Text, f.txtOL.Text, f.txtTNC.Text})
        ' Answering No on btnFI and then clicking btnShow lists only this single trial.
        Ui.Click(f.btnFI, "No")
        f.btnShow.PerformClick()
        Assert.True(f.Grid1.Visible)
        ' The row holds the trial number, turnout, track centre, radius 0 (none is entered for
        ' this type), S and OL.
        Assert.Equal({"1 60 Kg 1 in 12 CFH (ORDY-W) 4725 0 8941 90618"}, Ui.Rows(f.Grid1))
        Assert.False(f.Grid1.Columns("Column4").Visible)

        ' Reset empties the stored trials and makes Column4 visible again.
        f.btnReset.PerformClick()
        Assert.Empty(Ui.Rows(f.Grid1))
        Assert.True(f.Grid1.Columns("Column4").Visible)
    End Sub

    <Fact>
    Public Sub CrossoverWithReverseCurves()
        Assert.Empty(Compute(f.optT2, "8000", "400000"))
        Assert.Equal({"9432", "85293", "119211"}, {f.txtT1.Text, f.txtX.Text, f.txtOL.Text})
        Ui.Reset()
        Ui.Open(2, 1)
        ' The optT3 trial runs on the Form10 instance now current, so nothing from the optT2 trial
        ' carries over.
        f = MyProject.Forms.Form10
        f.optT3.Checked = True
        ' Checking optT3 on its own must already make the radius editable, before Compute fills
        ' it.
        Assert.False(f.txtRadius.ReadOnly)
        Assert.Empty(Compute(f.optT3, "8000", "400000", "5000"))
        Assert.Equal({"8211", "85414", "119332"}, {f.txtT1.Text, f.txtX.Text, f.txtOL.Text})
    End Sub

    <Fact>
    Public Sub CurveWithNoRealAngleIsRefused()
        ' A 1 m curve cannot join tracks 8 m apart: the cosine of PHI comes out below -1.
        Assert.Equal({"Tangent length negative !"}, Compute(f.optT2, "8000", "1000"))
        Assert.Equal("", f.txtX.Text)
        f.btnReset.PerformClick()
        ' A zero straight makes PSI and its sine zero, so PHI is 0/0.
        Assert.Equal({"Solution not possible!"}, Compute(f.optT3, "8000", "400000", "0"))
        Assert.Equal("", f.txtX.Text)
    End Sub

    <Fact>
    Public Sub OtherTypeAfterAConcreteTurnoutShowsNoModifiedLength()
        f.optG1.Checked = True
        f.cbo1.Text = "60 Kg 1 in 12 CFH (CMS-CONC)"
        f.optT1.Checked = True
        f.txtTrcent.Text = "4725"
        Ui.Click(f.btnCompute, "No")
        ' The concrete turnout shows the modified length. The rest checks that Reset followed by a
        ' typed Other turnout hides it again.
        Assert.True(f.txtModK.Visible)
        f.btnReset.PerformClick()
        f.optG1.Checked = True
        Ui.ClickLabel(f.lblOther)
        ' These typed figures repeat the 60 Kg 1 in 12 ORDY-W ones, where X = M + K = 20147 + 3831
        ' = 23978.
        f.txtN.Text = "12" : f.txtA.Text = "16959" : f.txtM.Text = "20147" : f.txtK.Text = "3831"
        f.optT1.Checked = True
        f.txtTrcent.Text = "4725"
        Ui.Click(f.btnCompute)
        Assert.False(f.txtModK.Visible)
        Assert.True(f.btnFI.Visible)
    End Sub

    <Fact>
    Public Sub MissingOrInfeasibleInputGivesItsMessage()
        Assert.Equal({"Infringement to SOD (Minimum Track centre to be > 4265 mm!)"}, Compute(f.optT2, "4000"))
        ' The refused track centre is cleared, so it must be typed again.
        Assert.Equal("", f.txtTrcent.Text)
        ' A track centre of 8000 passes the SOD check, so the missing radius is reported next.
        Assert.Equal({"Radius value not entered"}, Compute(f.optT2, "8000"))
        ' Below the 8000 mm advice the results stay, with the warning.
        Assert.Equal({"Desirable to change Track centre !"}, Compute(f.optT2, "5000", "400000"))
        Assert.True(f.lblWarning.Visible)
        Assert.NotEqual("", f.txtX.Text)
    End Sub
End Class

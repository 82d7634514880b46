Imports Layout_Calculations
Imports Layout_Calculations.My

' Form6: connections to a parallel curved siding.
Public Class Form6Tests
    Private ReadOnly f As Form6

    Public Sub New()
        Ui.Reset()
        Ui.Open(1, 3)
        f = MyProject.Forms.Form6
        f.optG1.PerformClick()
        f.cbo1.Text = "60 Kg 1 in 12 CFH (ORDY-W)"
        f.txtTrcent.Text = "5300"
    End Sub

    ''' <summary>
    ''' Compute picks the connection type, sets main line radius Rm and clicks Compute with any
    ''' replies. The gauge, turnout and track centre 5300 come from the constructor.
    ''' </summary>
    Private Function Compute(type As RadioButton, rm As String, ParamArray replies() As String) As List(Of String)
        type.Checked = True
        f.txtRm.Text = rm
        Return Ui.Click(f.btnCompute, replies)
    End Function

    ' OL is 120216.46 in Single; like .NET Framework, Format rounds a Single to 7 digits first, so
    ' the form shows 120217 (likewise X 65722 below).
    <Fact>
    Public Sub SidingOutsideTheMainLineCurve()
        Assert.Empty(Compute(f.optT1, "1000000"))
        ' For a siding outside, RL = 441360 * Rm / (Rm - 441360): 441360 * 1000000 / 558640 =
        ' 790062.
        Assert.Equal({"790062", "491665", "83110", "120217"}, {f.txtRL.Text, f.txtRc.Text, f.txtX.Text, f.txtOL.Text})
        ' Print goes ahead only on OK.
        Assert.False(Ui.Prints(f.btnPrint, f.PrintDocument1, "Cancel"))
        Assert.True(Ui.Prints(f.btnPrint, f.PrintDocument1, "OK"))
    End Sub

    <Fact>
    Public Sub NoConnectionTypeGivesItsMessageAndNoResult()
        f.txtRm.Text = "1000000"
        Assert.Equal({"Connection Type not selected"}, Ui.Click(f.btnCompute))
        ' With no type chosen nothing is computed, so Print stays disabled.
        Assert.False(f.btnPrint.Enabled)
    End Sub

    <Fact>
    Public Sub OtherTypeOutsideTheRadiusTableIsRefused()
        Compute(f.optT1, "1000000")
        f.btnReset.PerformClick()
        f.optG1.PerformClick()
        Ui.ClickLabel(f.lblOther)
        ' These typed figures have no known turnout radius, so the connection is refused even
        ' though every field is filled.
        f.txtN.Text = "10" : f.txtA.Text = "14000" : f.txtM.Text = "17000" : f.txtK.Text = "3500"
        f.txtTrcent.Text = "5300"
        Assert.Equal({"Turnout Radius not known"}, Compute(f.optT1, "1000000"))
        Assert.Equal("", f.txtX.Text)
    End Sub

    <Fact>
    Public Sub SidingOutsideWithAGivenStraight()
        f.optT2.Checked = True
        ' optT2 adds a given straight of 10000. This lowers Rc from 491665 to 361403 and X from
        ' 83110 to 65722.
        f.txtS.Text = "10000"
        Compute(f.optT2, "1000000")
        Assert.Equal({"361403", "65722"}, {f.txtRc.Text, f.txtX.Text})
    End Sub

    <Fact>
    Public Sub SidingInsideNeedsAReverseCurveOnAFlatMainLine()
        ' A siding inside a flatter main line curve needs a reverse curve. Results are still
        ' filled, and lblRc says so.
        Assert.Equal({"Reverse curve in the Connection"}, Compute(f.optT3, "2000000"))
        Assert.Equal({"83357", "120463"}, {f.txtX.Text, f.txtOL.Text})
        Assert.Equal("Connecting Curve is a Reverse Curve !", f.lblRc.Text)
    End Sub

    <Fact>
    Public Sub SharpLeadCurveAsksBeforeGoingOn()
        ' Inside, RL = 441360 * Rm / (Rm + 441360), so 500000 gives 234427, sharp enough to ask.
        ' Yes goes on and fills X.
        Assert.Equal({"Do you want to continue?"}, Compute(f.optT3, "500000", "Yes"))
        Assert.Equal({"234427", "83416"}, {f.txtRL.Text, f.txtX.Text})
        f.btnReset.PerformClick()
        ' Reset makes Rm editable again.
        Assert.False(f.txtRm.ReadOnly)
        f.optG1.PerformClick()
        f.cbo1.Text = "60 Kg 1 in 12 CFH (ORDY-W)"
        f.txtTrcent.Text = "5300"
        ' No stops with no result.
        Assert.Equal({"Do you want to continue?"}, Compute(f.optT3, "500000", "No"))
        Assert.Equal("", f.txtX.Text)
        ' A lead curve under 220 m is not feasible: RL = 441360 * 200000 / 641360.
        Assert.Equal({"Connection not Feasible !"}, Compute(f.optT3, "200000"))
        Assert.Equal("", f.txtX.Text)
        Assert.True(f.btnCompute.Enabled)
    End Sub
End Class

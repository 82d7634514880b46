Imports Layout_Calculations
Imports Layout_Calculations.My

' Form16: tables of detailed dimensions.
Public Class Form16Tests
    ''' <summary>
    ''' Open takes Form1's third option and answers its prompt. Yes leads to the broad gauge table
    ''' and No to the metre gauge one, as the tests below show.
    ''' </summary>
    Private Function Open(answer As String) As Form16
        Ui.Reset()
        Dim f1 = MyProject.Forms.Form1
        f1.Show()
        f1.opt3.Checked = True
        Ui.Click(f1.btnProceed, answer)
        Return MyProject.Forms.Form16
    End Function

    <Fact>
    Public Sub YesGivesTheBroadGaugeTable()
        Dim rows = Ui.Rows(Open("Yes").Grid1)
        ' The broad gauge table has 37 rows.
        Assert.Equal(37, rows.Count)
        Assert.StartsWith("60 KG 1 in 8.5 PSC,CMS ", rows(0))
    End Sub

    <Fact>
    Public Sub NoGivesTheMetreGaugeTableWithDrawingsInTheirColumn()
        Dim f = Open("No")
        Dim rows = Ui.Rows(f.Grid1)
        Assert.Equal(24, rows.Count)
        Assert.Equal("75R 1 in 8.5 CMS S.L.H 7986 10376 840 8529 1847  RDSO/T-393", rows(0))
        Assert.Equal("MG", f.lblG.Text)
    End Sub

    ' Each figure agrees with its row: B = M + K, C.F.H has C = 1500, and the Form1 table's A.
    <Fact>
    Public Sub DimensionsAgreeWithTheirRows()
        Dim grid = Open("Yes").Grid1
        ' The lambda reads the variable grid, not the value it had at this line. After grid is
        ' reassigned, the same cell reads the metre gauge table.
        Dim cell = Function(row As Integer, column As Integer) Convert.ToString(grid.Rows(row).Cells(column).Value)
        Assert.Equal({"4578", "26842", "33540"}, {cell(18, 7), cell(28, 6), cell(31, 6)})
        grid = Open("No").Grid1
        Assert.Equal({"1500", "16015", "3086", "3086", "15166", "12309"}, {cell(3, 5), cell(8, 6), cell(16, 7), cell(17, 7), cell(19, 4), cell(23, 3)})
    End Sub

    <Fact>
    Public Sub ShowAndHideSwitchWhatIsVisible()
        Dim f = Open("Yes")
        ' btnShow swaps the grid for picture PB1, and btnHide swaps it back.
        f.btnShow.PerformClick()
        Assert.True(f.PB1.Visible And f.btnHide.Visible)
        Assert.False(f.Grid1.Visible)
        f.btnHide.PerformClick()
        Assert.True(f.Grid1.Visible And f.btnShow.Visible)
        Assert.False(f.PB1.Visible)

        ' btnShow1 shows Grid2 and hides Grid1 with its title and gauge labels. btnHide1 restores
        ' them.
        f.btnShow1.PerformClick()
        Assert.True(f.Grid2.Visible)
        Assert.False(f.Grid1.Visible Or f.lblTitle2.Visible Or f.lblG.Visible)
        f.btnHide1.PerformClick()
        Assert.True(f.Grid1.Visible And f.lblTitle2.Visible And f.lblG.Visible)
        Assert.False(f.Grid2.Visible)
        f.btnShow1.PerformClick()
        Dim rows = Ui.Rows(f.Grid2)
        Assert.Equal(37, rows.Count)
        ' Grid2 also has 37 rows, and row 1 is the one checked against the first turnout.
        Assert.StartsWith("60KG 8.5  C.FH ", rows(1))
    End Sub
End Class

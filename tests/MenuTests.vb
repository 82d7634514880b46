Imports Layout_Calculations.My

Public Class MenuTests
    Public Sub New()
        Ui.Reset()
    End Sub

    <Fact>
    Public Sub ProceedOpensTheFormOfTheCheckedOption()
        Dim f1 = MyProject.Forms.Form1
        f1.Show()
        f1.opt1.Checked = True
        f1.btnProceed.PerformClick()
        Assert.True(MyProject.Forms.Form2.Visible)
        f1.opt2.Checked = True
        f1.btnProceed.PerformClick()
        Assert.True(MyProject.Forms.Form3.Visible)
        f1.opt3.Checked = True
        Assert.Equal({"Clock NO if you want results for MG/NG"}, Ui.Click(f1.btnProceed, "Yes"))
        Assert.True(MyProject.Forms.Form16.Visible)

        ' The pairs (1, 1) and (2, 6) are expected to show Form4 and Form15, the forms the other
        ' test classes open this way.
        Ui.Open(1, 1)
        Assert.True(MyProject.Forms.Form4.Visible)
        Ui.Open(2, 6)
        Assert.True(MyProject.Forms.Form15.Visible)
    End Sub
End Class

Imports System.Drawing
Imports System.IO
Imports Layout_Calculations.My

' Print through the printer stand-in (stubs/printer.sh): the page lands as a PDF in ~/PDF/.
Public Class PrintTests
    Public Sub New()
        Ui.Reset()
    End Sub

    <Fact>
    Public Sub PrintWritesTheComputedFormToAPdf()
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(folder)
        ' A new CUPS numbers its jobs from 1 again and may write over an older PDF, so a new write is looked for.
        Dim started = DateTime.Now.AddSeconds(-1)
        Dim printed = Function() Directory.GetFiles(folder, "*.pdf").Count(Function(p) File.GetLastWriteTime(p) >= started)
        Ui.Open(1, 1)
        Dim f = MyProject.Forms.Form4
        f.optG1.PerformClick()
        f.cbo1.Text = "60 Kg 1 in 12 CFH (ORDY-W)"
        f.optT1.PerformClick()
        Ui.Click(f.btnCompute)
        ' Print copies the form from the screen, so the form is moved where the screen holds it whole.
        f.Location = New Point(0, 0)
        Application.DoEvents()
        Assert.Single(Ui.Click(f.btnPrint, "OK"))
        Dim waited = Stopwatch.StartNew()
        While printed() = 0 AndAlso waited.Elapsed.TotalSeconds < 30
            Threading.Thread.Sleep(200)
        End While
        Assert.Equal(1, printed())
        Assert.True(f.Visible)
    End Sub
End Class

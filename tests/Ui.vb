Imports Layout_Calculations.My

' Drives the program's own default instances as a user would: opens forms through Form1's menu,
' clicks buttons and answers the MsgBox/InputBox prompts a click shows.
Module Ui
    Private ReadOnly answers As New Queue(Of String)
    Private WithEvents answerer As New Timer With {.Interval = 100}
    ''' <summary>The title of each prompt answered during the last Click, in order.</summary>
    Public ReadOnly Prompts As New List(Of String)

    ''' <summary>Drops every default instance, so each test starts from freshly loaded forms.</summary>
    Sub Reset()
        For Each p In GetType(MyProject.MyForms).GetProperties()
            If GetType(Form).IsAssignableFrom(p.PropertyType) Then p.SetValue(MyProject.Forms, Nothing)
        Next
    End Sub

    ''' <summary>Form1's Proceed with menu option 1 (Connections) or 2 (Cross Overs), then that
    ''' form's Proceed with its option opt.</summary>
    Sub Open(menu As Integer, opt As Integer)
        Dim f1 = MyProject.Forms.Form1
        f1.Show()
        f1.opt1.Checked = (menu = 1)
        f1.opt2.Checked = (menu = 2)
        f1.btnProceed.PerformClick()
        Dim chooser As Form = If(menu = 1, CType(MyProject.Forms.Form2, Form), MyProject.Forms.Form3)
        CType(chooser.Controls("GB1").Controls("opt" & opt), RadioButton).Checked = True
        CType(chooser.Controls("btnProceed"), Button).PerformClick()
    End Sub

    ''' <summary>Runs the action, answering each prompt it shows with the next answer: a button's
    ''' text, or "text|button" to type into an InputBox first. Prompts past the answers get OK.</summary>
    Function Answering(action As Action, ParamArray replies() As String) As List(Of String)
        Prompts.Clear()
        answers.Clear()
        For Each r In replies : answers.Enqueue(r) : Next
        answerer.Start()
        Try
            action()
        Finally
            answerer.Stop()
        End Try
        Return Prompts
    End Function

    ''' <summary>Clicks a label, whose Click handler the program uses as a link.</summary>
    Sub ClickLabel(label As Label)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(label, {EventArgs.Empty})
    End Sub

    ''' <summary>The grid's rows as the user reads them, cells joined by spaces, the new-row line left out.</summary>
    Function Rows(grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(
            Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value)))).ToList()
    End Function

    Function Click(button As Button, ParamArray replies() As String) As List(Of String)
        Return Answering(AddressOf button.PerformClick, replies)
    End Function

    ''' <summary>Clicks Print, answers its dialog with reply and tells whether the document began
    ''' to print; the print itself is cancelled, so nothing reaches the printer.</summary>
    Function Prints(print As Button, document As System.Drawing.Printing.PrintDocument, reply As String) As Boolean
        Dim began = False
        Dim handler As System.Drawing.Printing.PrintEventHandler = Sub(s, e)
                                                                       began = True
                                                                       e.Cancel = True
                                                                   End Sub
        AddHandler document.BeginPrint, handler
        ' Print copies the form from the screen, so the form is moved where the screen holds it whole.
        print.FindForm().Location = New System.Drawing.Point(0, 0)
        Application.DoEvents()
        Click(print, reply)
        RemoveHandler document.BeginPrint, handler
        Return began
    End Function

    Private Sub answerer_Tick(sender As Object, e As EventArgs) Handles answerer.Tick
        Dim top = Application.OpenForms(Application.OpenForms.Count - 1)
        If Not top.Modal Then Return
        Dim reply = If(answers.Count > 0, answers.Dequeue(), "OK")
        Prompts.Add(top.Text)
        Dim parts = reply.Split("|"c)
        If parts.Length = 2 Then Find(Of TextBox)(top, Function(t) True).Text = parts(0)
        Find(Of Button)(top, Function(b) b.Text.Replace("&", "") = parts.Last()).PerformClick()
    End Sub

    Private Function Find(Of T As Control)(parent As Control, match As Func(Of T, Boolean)) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso match(CType(c, T)) Then Return CType(c, T)
            Dim inner = Find(c, match)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function
End Module

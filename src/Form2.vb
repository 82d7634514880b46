Public Class Form2

    Private Sub btnProceed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProceed.Click
        ' Form1.Turn_out_details reads the checked option to know which form set strTO. opt4
        ' (Form7) is hidden and opens nothing.
        If (opt1.Checked) Then
            Form4.Show()
        End If
        If (opt2.Checked) Then
            Form5.Show()
        End If
        If (opt3.Checked) Then
            Form6.Show()
        End If
        If (opt5.Checked) Then
            Form8.Show()
        End If
        If (opt6.Checked) Then
            Form9.Show()
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class

Public Class Form3

    Private Sub btnProceed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProceed.Click
        ' Form1.Turn_out_details reads the checked option to know which form set strTO. opt2 to
        ' opt4 (Form11 to Form13) are hidden and open nothing.
        If (opt1.Checked) Then
            Form10.Show()
        End If
        If (opt5.Checked) Then
            Form14.Show()
        End If
        If (opt6.Checked) Then
            Form15.Show()
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class

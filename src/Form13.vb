' Form13's layout is not in the source. This holds only what Form1.Turn_out_details reads; its
' option on Form2/Form3 is hidden and opens nothing.
Public Class Form13
    Inherits System.Windows.Forms.Form

    Public strTO, strGauge As String
End Class

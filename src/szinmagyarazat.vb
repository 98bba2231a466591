''' <summary>
''' When the form loads, four of its labels get fixed RGB background colors, which override any
''' colors set earlier in the designer.
''' </summary>
Public Class szinmagyarazat

    Private Sub szinmagyarazat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.BackColor = Color.FromArgb(255, 153, 102)
        Label4.BackColor = Color.FromArgb(255, 221, 0)
        Label8.BackColor = Color.FromArgb(55, 225, 95)
        Label6.BackColor = Color.FromArgb(192, 192, 192)
    End Sub
End Class

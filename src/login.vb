Public Class login
    Dim hibasProbak As Integer = 0

    Private Sub login_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' After three wrong passwords, hibasProbak is 3, so the next Enter closes the form without
            ' checking the text.
            If hibasProbak > 2 Then
                Me.Close()
            Else
                ' Equals, not =, so that a missing setting (Nothing) never matches an empty box.
                If TextBox1.Text.Equals(My.Settings.jelszo) Then
                    Form1.Show()
                    Me.Close()

                Else
                    TextBox1.Text = ""
                    ' Only wrong tries are counted.
                    hibasProbak = hibasProbak + 1
                End If
            End If

        End If

    End Sub
End Class

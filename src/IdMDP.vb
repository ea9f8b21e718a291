''' <summary>
''' Opens the MDP form and closes this one when both fields match fixed values.
''' </summary>
Public Class IdMDP


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text = "Martine" AndAlso MaskedTextBox1.Text = "MOT_DE_PASSE" Then
            Me.Close()
            MDP.Show()
        End If
    End Sub
End Class

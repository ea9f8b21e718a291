''' <summary>
''' Each of three buttons overwrites the same two text boxes with its own fixed pair of values, the
''' first in TextBox1 and the second in TextBox2, so the last click decides what they show.
''' </summary>
Public Class MDP


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.TextBox1.Text = "utilisatrice@mail.example"
        Me.TextBox2.Text = "MOT_DE_PASSE_MESSAGERIE" 'mdp
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.TextBox1.Text = "IDENTIFIANT_BANQUE"
        Me.TextBox2.Text = "CODE_BANQUE"

    End Sub

    ''' <summary>
    ''' Like the other handlers, this one only assigns, so earlier box contents are discarded
    ''' without being read.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.TextBox1.Text = "lectrice42"
        Me.TextBox2.Text = "MOT_DE_PASSE_BLOG" 'mdp

    End Sub
End Class

''' <summary>
''' Tests of the sign-in window IdMDP, which Form1's Button10 opens, and of MDP, which a correct
''' sign-in shows.
''' </summary>
Public Class MotsDePasseTests
    Inherits FormTest

    ''' <summary>Opens IdMDP from Form1 and signs in with these values.</summary>
    Private Function Identifier(identifiant As String, motDePasse As String) As IdMDP
        Lancer("Button10")
        Dim f = Ouverte(Of IdMDP)()
        f.Controls("TextBox1").Text = identifiant
        f.Controls("MaskedTextBox1").Text = motDePasse
        ' The click may dispose the form, so callers check IsDisposed or Visible on the returned
        ' form.
        Cliquer(f, "Button1")
        Return f
    End Function

    <Fact>
    Public Sub Le_bon_mot_de_passe_ferme_IdMDP_et_montre_MDP()
        ' Closing IdMDP disposes it, so IsDisposed shows that the sign-in window is gone.
        Assert.True(Identifier("Martine", "MOT_DE_PASSE").IsDisposed)
        Assert.NotNull(Ouverte(Of MDP)())
    End Sub

    <Fact>
    Public Sub Un_mauvais_mot_de_passe_laisse_IdMDP_ouvert()
        Assert.True(Identifier("Martine", "autre").Visible)
        ' Ouverte returns Nothing here because no MDP window is visible.
        Assert.Null(Ouverte(Of MDP)())
    End Sub

    <Theory>
    <InlineData("Button1", "utilisatrice@mail.example", "MOT_DE_PASSE_MESSAGERIE")>
    <InlineData("Button2", "IDENTIFIANT_BANQUE", "CODE_BANQUE")>
    <InlineData("Button3", "lectrice42", "MOT_DE_PASSE_BLOG")>
    Public Sub Chaque_bouton_de_MDP_remplit_ses_champs(bouton As String, identifiant As String, motDePasse As String)
        ' Each case signs in first, since MDP is only shown after a correct sign-in.
        Identifier("Martine", "MOT_DE_PASSE")
        Dim f = Ouverte(Of MDP)()
        Cliquer(f, bouton)
        Assert.Equal(identifiant, f.Controls("TextBox1").Text)
        Assert.Equal(motDePasse, f.Controls("TextBox2").Text)
    End Sub
End Class

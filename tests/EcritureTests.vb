Public Class EcritureTests
    Inherits FormTest

    Private Const Atelier As String = "C:\Users\utilisateur\Desktop\Atelier écriture\"

    Public Sub New()
        MyBase.New(Atelier & "/Poèmes/Anciens", "C:\Prinerio\ComboBox\")
        File.WriteAllText(Atelier & "/Poèmes/Mer.docx", "")
        File.WriteAllText(Atelier & "/Poèmes/Anciens/Lune.docx", "")
    End Sub

    <Fact>
    Public Sub L_arbre_liste_le_dossier_d_ecriture()
        Lancer("Button8")
        Dim racine = CType(Ouverte(Of Ecriture)().Controls("TreeView1"), TreeView).Nodes(0)
        Assert.Equal(Atelier, racine.Text)
        Dim poemes = racine.Nodes.Cast(Of TreeNode)().Single()
        Assert.Equal("Poèmes", poemes.Text)
        Assert.Equal({"Anciens", "Mer.docx"}, poemes.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
        Assert.Equal("Lune.docx", poemes.Nodes(0).Nodes.Cast(Of TreeNode)().Single().Text)
    End Sub

    <Fact>
    Public Sub Retour_montre_Form1_et_ferme_Ecriture()
        Lancer("Button8").Hide()
        Dim ecriture = Ouverte(Of Ecriture)()
        Cliquer(ecriture, "Button3")
        Assert.NotNull(Ouverte(Of Form1)())
        Assert.True(ecriture.IsDisposed)
    End Sub

    <Fact>
    Public Sub Nouvelle_Ecriture_montre_NEcriture_et_ferme_Ecriture()
        Lancer("Button8")
        Dim ecriture = Ouverte(Of Ecriture)()
        Cliquer(ecriture, "Button1")
        Assert.NotNull(Ouverte(Of NEcriture)())
        Assert.True(ecriture.IsDisposed)
    End Sub
End Class

''' <summary>
''' Tests of the Ecriture window, which Form1's Button8 opens. Each test builds a small writing
''' folder: a Poèmes folder holding Mer.docx and an Anciens subfolder holding Lune.docx. The tests
''' then check the tree view's nodes, that Ouvrir ignores selections that are not texts, and that
''' Button3 and Button1 close Ecriture after showing Form1 or NEcriture.
''' </summary>
Public Class EcritureTests
    Inherits FormTest

    Private Const Atelier As String = "C:\Users\utilisateur\Desktop\Atelier écriture\"

    Public Sub New()
        ' Creating the nested Anciens folder also makes Atelier and Poèmes.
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
        ' Anciens comes before Mer.docx whether the tree lists folders first or sorts by name.
        Assert.Equal({"Anciens", "Mer.docx"}, poemes.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
        Assert.Equal("Lune.docx", poemes.Nodes(0).Nodes.Cast(Of TreeNode)().Single().Text)
    End Sub

    <Fact>
    Public Sub L_arbre_s_ouvre_aussi_avec_un_Resultats_txt_dans_le_dossier_de_travail()
        File.WriteAllText("Resultats.txt", "")
        Lancer("Button8")
        Assert.Equal(Atelier, CType(Ouverte(Of Ecriture)().Controls("TreeView1"), TreeView).Nodes(0).Text)
    End Sub

    <Fact>
    Public Sub Ouvrir_sans_texte_choisi_ne_fait_rien()
        ' Nothing, the root, then a first-level folder: none of them is a text.
        Lancer("Button8")
        Dim ecriture = Ouverte(Of Ecriture)()
        Dim arbre = CType(ecriture.Controls("TreeView1"), TreeView)
        ' The array takes its type from the TreeNode elements, so Nothing clears the selection.
        For Each noeud In {Nothing, arbre.Nodes(0), arbre.Nodes(0).Nodes(0)}
            arbre.SelectedNode = noeud
            Cliquer(ecriture, "Ouvrir")
        Next
        Assert.True(ecriture.Visible)
    End Sub

    <Fact>
    Public Sub Retour_montre_Form1_et_ferme_Ecriture()
        ' Form1 is hidden first, so finding it visible afterwards shows that Retour displayed it
        ' again.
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

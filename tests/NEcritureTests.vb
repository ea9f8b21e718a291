''' <summary>
''' Tests of NEcriture, reached through Ecriture's Button1. They cover its category list and the
''' creation of a text. Creating a text writes a .docx in the category's folder under Atelier,
''' records a new category as a .txt file, and shows Ecriture again.
''' </summary>
Public Class NEcritureTests
    Inherits FormTest

    Private Const Atelier As String = "C:\Users\utilisateur\Desktop\Atelier écriture\"
    Private Const Categories As String = "C:\Prinerio\ComboBox\"

    Public Sub New()
        ' The Rime folder makes Rime an existing category, while Conte.txt is the one saved
        ' category.
        MyBase.New(Atelier, Categories, Atelier & "Rime")
        File.WriteAllText(Categories & "/Conte.txt", "")
    End Sub

    ''' <summary>Opens NEcriture through Ecriture's "Nouvelle Ecriture", as the program does.</summary>
    Private Function Ouvrir() As NEcriture
        Lancer("Button8")
        Cliquer(Ouverte(Of Ecriture)(), "Button1")
        Return Ouverte(Of NEcriture)()
    End Function

    Private Shared Function Creer(f As NEcriture, categorie As String, nom As String) As ComboBox
        Dim liste = CType(f.Controls("ComboBox1"), ComboBox)
        ' Setting Text allows a category that is not in the list, which the new-category test
        ' needs.
        liste.Text = categorie
        f.Controls("TextBox1").Text = nom
        Cliquer(f, "Button1")
        Return liste
    End Function

    <Fact>
    Public Sub La_liste_montre_les_categories_de_base_puis_celles_enregistrees()
        Dim items = CType(Ouvrir().Controls("ComboBox1"), ComboBox).Items.Cast(Of String)().ToList()
        Assert.Equal({"Nouvelle", "Acrostiche", "Rime", "Histoire de"}, items.Take(4))
        ' Skip and Single require exactly one saved category, and EndsWith allows a prefix before
        ' its name.
        Assert.EndsWith("Conte", items.Skip(4).Single())
    End Sub

    <Fact>
    Public Sub Creer_dans_une_categorie_existante_ecrit_le_texte_et_montre_Ecriture()
        Dim f = Ouvrir()
        Creer(f, "Rime", "Printemps")
        Assert.True(File.Exists(Atelier & "Rime/Printemps.docx"))
        Assert.True(f.IsDisposed)
        Assert.NotNull(Ouverte(Of Ecriture)())
    End Sub

    <Fact>
    Public Sub Creer_dans_une_nouvelle_categorie_fait_son_dossier_et_l_enregistre()
        Dim liste = Creer(Ouvrir(), "Fable", "Renard")
        Assert.True(File.Exists(Atelier & "Fable/Renard.docx"))
        ' A new category gets both its folder and its own .txt file in the categories folder.
        Assert.True(File.Exists(Categories & "Fable.txt"))
        Assert.Contains("Fable", liste.Items.Cast(Of String)())
        Assert.NotNull(Ouverte(Of Ecriture)())
    End Sub
End Class

''' <summary>
''' Tests of Form1: the program's entry point, the help button, and Button13's transfer of photos
''' from the card folder to A classer, with message boxes answered through Repondre.
''' </summary>
Public Class Form1Tests
    Inherits FormTest

    Private Const Carte As String = "G:\DCIM\101MSDCF\"
    Private Const AClasser As String = "C:\Users\martine\OneDrive\Images\A classer"

    Public Sub New()
        ' Only the card folder exists beforehand, so the transfer has to create A classer itself.
        MyBase.New(Carte)
    End Sub

    <Fact>
    Public Sub Le_programme_ouvre_Form1()
        Dim titre As String = Nothing
        ' Invoke blocks in the program's message loop, so this timer reads the title and then
        ' closes every window to let Invoke return.
        Dim minuteur As New Timer() With {.Interval = 100}
        AddHandler minuteur.Tick,
            Sub()
                minuteur.Stop()
                titre = Ouverte(Of Form1)()?.Text
                ' ToList copies the list because closing a form removes it from OpenForms.
                For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                    f.Close()
                Next
            End Sub
        minuteur.Start()
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Assert.Equal("aide Prinerio", titre)
    End Sub

    <Fact>
    Public Sub Besoin_d_aide_ouvre_Aide()
        Lancer("Button12")
        Assert.Equal("Aide", Ouverte(Of Aide)().Text)
    End Sub

    <Fact>
    Public Sub Le_transfert_copie_les_photos_dans_A_classer_et_vide_la_carte()
        File.WriteAllText(Carte & "/DSC00001.JPG", "1")
        File.WriteAllText(Carte & "/DSC00002.JPG", "2")
        ' OK answers the first box and No answers the second, whose text ends up in Messages(1).
        Repondre("OK", "No")
        Lancer("Button13")
        Assert.Equal(2, Messages.Count)
        Assert.StartsWith("Le transfert est terminer", Messages(1))
        ' OrderBy makes the check independent of the order in which GetFiles returns names.
        Assert.Equal({"DSC00001.JPG", "DSC00002.JPG"}, Directory.GetFiles(AClasser).Select(AddressOf Path.GetFileName).OrderBy(Function(n) n))
        Assert.Empty(Directory.GetFiles(Carte))
    End Sub

    <Fact>
    Public Sub Une_carte_vide_donne_un_avertissement_et_n_efface_rien()
        ' The card's top folder is empty: a photo in a subfolder is not counted, so it stays.
        Directory.CreateDirectory(Carte & "/Vieux")
        File.WriteAllText(Carte & "/Vieux/DSC00003.JPG", "3")
        Repondre("OK")
        Lancer("Button13")
        Assert.Equal({"Il n'y a pas de photo dans l'apareil"}, Messages)
        Assert.True(File.Exists(Carte & "/Vieux/DSC00003.JPG"))
    End Sub

    <Fact>
    Public Sub Sans_carte_le_transfert_donne_l_avertissement()
        ' With no card folder at all, the same warning shows instead of an exception.
        Directory.Delete(Carte)
        Repondre("OK")
        Lancer("Button13")
        Assert.Equal({"Il n'y a pas de photo dans l'apareil"}, Messages)
    End Sub
End Class

Imports System.IO
Public Class NEcriture

    Private Sub NEcriture_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Ajoute les catégories de base dans la ComboBox1.
        Me.ComboBox1.Items.Add("Nouvelle")
        Me.ComboBox1.Items.Add("Acrostiche")
        Me.ComboBox1.Items.Add("Rime")
        Me.ComboBox1.Items.Add("Histoire de")

        ' Each file here stands for one saved category and is listed after the four built-in ones.
        Dim dirinfo As String = "C:\Prinerio\ComboBox\"
        Dim colengthinfo As Integer
        'Indique la lettre de l'itérateur "itrinfo". 
        Dim itrinfo As Integer
        'Retourne les info dans le tableau fileinfo au format string.
        Dim fileinfovalue() As String = System.IO.Directory.GetFiles(dirinfo)
        'Donne la longueur des informations dans le dossier dirinfo.
        colengthinfo = fileinfovalue.Length

        'Ajoute toutes les valeurs d'un dossier dans la ComboBox1.
        For itrinfo = 0 To colengthinfo - 1

            Dim infovar, infotrans, categorie As String
            Dim linfotrans As Integer
            infovar = fileinfovalue(itrinfo)

            ' InStrRev gives the 1-based position of the last backslash, which is also how many
            ' characters to remove, so "C:\Prinerio\ComboBox\Rime.txt" loses 20 and leaves
            ' "Rime.txt".
            infotrans = infovar.Remove(0, InStrRev(infovar, "\"))
            linfotrans = infotrans.Length
            ' Drops the last four characters, so "Rime.txt" becomes "Rime"; this assumes a dot
            ' plus three-letter extension.
            categorie = infotrans.Remove(linfotrans - 4, 4)
            Me.ComboBox1.Items.Add(categorie)

        Next itrinfo

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        'Création des nouveaux fichiers.
        'Création du dossier
        If Directory.Exists("C:\Users\utilisateur\Desktop\Atelier écriture\" + Me.ComboBox1.Text) Then
            Dim fichiers As String = "C:\Users\utilisateur\Desktop\Atelier écriture\" + Me.ComboBox1.Text + "/" + Me.TextBox1.Text + ".docx"
            File.CreateText(fichiers).Close()
            Ecriture.Show()
            Me.Close()
        Else
            ' An unknown category gets a desktop folder plus a file here, so the next load lists
            ' it.
            Dim combo As String = "C:\Prinerio\ComboBox\" + Me.ComboBox1.Text + ".txt"
            'Création des nouveaux dossiers.
            Directory.CreateDirectory("C:\Users\utilisateur\Desktop\Atelier écriture\" + Me.ComboBox1.Text)
            ' A built-in or already saved category gets no second file.
            If Not Me.ComboBox1.Items.Contains(Me.ComboBox1.Text) Then File.CreateText(combo).Close()

            Dim sw As New StreamWriter("C:\Prinerio\combo.txt")
            sw.Close()
            'Ajout du nouveau catégorie dans le ComboBox1.
            Me.ComboBox1.Items.Add(Me.ComboBox1.Text)
            'Création du nouveau texte.
            Dim fichiers As String = "C:\Users\utilisateur\Desktop\Atelier écriture\" + Me.ComboBox1.Text + "/" + Me.TextBox1.Text + ".docx"
            File.CreateText(fichiers).Close()
            Ecriture.Show()
            Me.Close()
        End If

    End Sub
End Class

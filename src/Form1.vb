''' <summary>
''' Serves as a launcher: most buttons pass a shortcut, web address or folder to Process.Start,
''' which opens it with its associated program, and others show separate forms. Button13 imports
''' camera photos from drive G: it copies the card folder into an "A classer" folder, permanently
''' deletes the card's files, then offers to open the destination once the card's top level is
''' empty. Copying must come first, since deletion removes the card's copy.
''' </summary>
Public Class Form1


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Process.Start("C:\Users\martine\Desktop\Crédit Mutuel.lnk")

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Process.Start("https://outlook.live.com/owa/#id=64855&owa=1&owasuffix=owa%2f&path=%2fmail%2finbox%2frp")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Process.Start("https://www.voyages-sncf.com/")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Process.Start("https://www.airfrance.fr/FR/fr/common/home/vols/billet-avion.do?WT.srch=1&WT.mc_id=C_FR_paidsearch_Google_Brandname_null_null_null&esv_medium=SEA_Brand_e&esv_source=google&esv_campaign=Structurel_&ESV_market=FR&ESV_device=c&gclid=CJjS2Y_H6NQCFULnGwodhCQPNg&gclsrc=aw.ds")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Process.Start("http://www.allocine.fr/")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Process.Start("https://www.gites-de-france.com/")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Ecriture.Show()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Process.Start("C:\Users\martine\OneDrive\Images\")
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        IdMDP.Show()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Process.Start("https://blog-claire.example/")
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Process.Start("http://blog-martine.example/")
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Aide.Show()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If Not System.IO.Directory.Exists("G:\DCIM\101MSDCF\") Then
            MsgBox("Il n'y a pas de photo dans l'apareil", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Copies the whole card folder, subfolders included, before anything is counted or
        ' deleted; True overwrites files of the same name at the destination.
        My.Computer.FileSystem.CopyDirectory("G:\DCIM\101MSDCF\", "C:\Users\martine\OneDrive\Images\A classer", True)
        ' Counts top-level files only, so a card whose photos sit only in subfolders is still
        ' copied but then reported as having no photos.
        Dim G = My.Computer.FileSystem.GetFiles("G:\DCIM\101MSDCF\")
        Dim i As Integer

        Dim reponse As MsgBoxResult

        If G.Count > 0 Then
            MsgBox("Les photo vont être copier veuillez attendre le message de comfirmation.", vbInformation)


            ' The recursive file list is built once, before any deletion starts.
            For Each file In My.Computer.FileSystem.GetFiles _
   ("G:\DCIM\101MSDCF\", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
                ' Deletion bypasses the recycle bin, and only errors show a dialog.
                My.Computer.FileSystem.DeleteFile _
      (file, FileIO.UIOption.OnlyErrorDialogs, _
       FileIO.RecycleOption.DeletePermanently)
                ' i is a once-only flag: after each deletion the top-level listing is rechecked,
                ' and the prompt appears the first time it comes back empty, e.g. with three
                ' top-level photos, right after the third delete.
                If i = 0 Then


                    Dim d = My.Computer.FileSystem.GetFiles("G:\DCIM\101MSDCF\")
                    If d.Count = 0 Then
                        reponse = MsgBox("Le transfert est terminer voulez vous être rediriger vers A Classer", MsgBoxStyle.YesNo)
                        i = 1
                        If reponse = vbYes Then
                            Process.Start("C:\Users\martine\OneDrive\Images\A classer")

                        End If
                    End If

                End If

            Next
        Else
            MsgBox("Il n'y a pas de photo dans l'apareil", MsgBoxStyle.Exclamation)

        End If
    End Sub
End Class

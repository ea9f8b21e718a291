Imports System.IO
Public Class Ecriture
    Private Sub Ecriture_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ImageList1.ImageSize = New Size(20, 20)
        Dim icon As System.Drawing.Icon
        ' The icon is added only when the results file that it is taken from exists.
        If System.IO.File.Exists("C:\SITE_ANGLET\20170331_ANGLET\20170331_ANGLET_Resultats.txt") Then
            icon = System.Drawing.Icon.ExtractAssociatedIcon("C:\SITE_ANGLET\20170331_ANGLET\20170331_ANGLET_Resultats.txt")
            ImageList1.Images.Add(icon)
        End If
        TreeView1.ImageList = ImageList1
        Dim fullPath As String = "C:\Users\utilisateur\Desktop\Atelier écriture\"
        ' Any error, such as a missing folder, is swallowed and keeps the nodes already added.
        Try
            Dim tnRoot As New TreeNode(fullPath)
            tnRoot.Tag = fullPath
            TreeView1.Nodes.Add(tnRoot)
            TreeView1.TopNode.ImageIndex = 0
            'indice 0 meme extension répertoire

            PopulateFolder(fullPath, TreeView1.Nodes(0))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PopulateFolder(folder As String, parentNode As TreeNode, Optional pattern As String = "*")
        For Each subDir As String In Directory.EnumerateDirectories(folder, pattern)
            Dim displayName As String = GetLastFolder(subDir)
            Dim newNode As New TreeNode(displayName, 1, 1)
            'icon, IconSelected
            parentNode.Nodes.Add(newNode)
            'indice 0 pour lui avec ==> signifie extension répertoire 
            parentNode.LastNode.ImageIndex = 0
            PopulateFolder(subDir, newNode, "*")
            ' Subfolders are added before files, so folders list first; files appear only under
            ' subfolder nodes, never under the root.
            PopulateFiles(newNode, subDir)
        Next subDir
    End Sub

    Private Function GetLastFolder(fullPath As String) As String
        ' Enumerated paths have no trailing separator, so "...\Atelier écriture\Poèmes" gives
        ' "Poèmes".
        Dim splitFolder() As String = fullPath.Split(Path.DirectorySeparatorChar)
        Return splitFolder(splitFolder.Length - 1)
    End Function

    Private Sub PopulateFiles(tn As TreeNode, folder As String)
        For Each file As String In Directory.EnumerateFiles(folder, "*.*")
            ' Only the extension is tested, in any case: .tif and .TIFF give index 2.
            If UCase(Path.GetExtension(file)).StartsWith(".TIF") Then
                tn.Nodes.Add("", Path.GetFileName(file), 2)
                'imageIndex NOT pour lui avec selectedImageIndex == extensions fichier
            Else
                tn.Nodes.Add("", Path.GetFileName(file), 1)
                'imageIndex pour lui et selectedImageIndex meme extensions fichier
            End If
        Next file
    End Sub

    Private Sub Ouvrir_Click(sender As System.Object, e As System.EventArgs) Handles Ouvrir.Click
        ' Nothing is opened without a selection, nor for the root or a first-level folder.
        If TreeView1.SelectedNode Is Nothing OrElse TreeView1.SelectedNode.Level < 2 Then Exit Sub
        ' The root node's text is the folder path itself, so this branch is a file directly inside
        ' a first-level folder; the other branch rebuilds every folder level below the root.
        If TreeView1.SelectedNode.Parent.Parent.Text = "C:\Users\utilisateur\Desktop\Atelier écriture\" Then
            System.Diagnostics.Process.Start("C:\Users\utilisateur\Desktop\Atelier écriture\" + TreeView1.SelectedNode.Parent.Text + "\" + TreeView1.SelectedNode.Text)
        Else
            System.Diagnostics.Process.Start("C:\Users\utilisateur\Desktop\Atelier écriture\" + TreeView1.SelectedNode.FullPath.Substring(TreeView1.Nodes(0).Text.Length + 1))
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        NEcriture.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        System.Diagnostics.Process.Start("C:\Users\utilisateur\Desktop\Atelier écriture")
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Form1.Show()
        Me.Close()
    End Sub
End Class

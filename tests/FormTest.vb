Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a fresh temporary working folder, where the program's Windows paths are
''' folders of that literal name, and closes every window it opened.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly ancien As String = Environment.CurrentDirectory
    Private ReadOnly dossierTest As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly minuteur As New Timer() With {.Interval = 100}
    Protected ReadOnly Messages As New List(Of String)

    Protected Sub New(ParamArray dossiers As String())
        Directory.CreateDirectory(dossierTest)
        Environment.CurrentDirectory = dossierTest
        For Each dossier In dossiers
            Directory.CreateDirectory(dossier)
        Next
    End Sub

    ''' <summary>Opens Form1 as the program does and clicks one of its buttons.</summary>
    Protected Function Lancer(bouton As String) As Form1
        Dim f As New Form1()
        f.Show()
        Cliquer(f, bouton)
        Return f
    End Function

    Protected Shared Sub Cliquer(f As Form, bouton As String)
        CType(f.Controls(bouton), Button).PerformClick()
    End Sub

    ''' <summary>The open window of type T, or Nothing.</summary>
    Protected Shared Function Ouverte(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>
    ''' Answers each message box that shows during the next clicks, in order, with the button of that
    ''' text, and keeps its message in Messages.
    ''' </summary>
    Protected Sub Repondre(ParamArray boutons As String())
        Dim reponses As New Queue(Of String)(boutons)
        AddHandler minuteur.Tick,
            Sub()
                Dim boite = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If boite Is Nothing OrElse reponses.Count = 0 Then Return
                Messages.Add(CStr(boite.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(boite)))
                Dim reponse = reponses.Dequeue()
                boite.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = reponse).PerformClick()
            End Sub
        minuteur.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        minuteur.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Environment.CurrentDirectory = ancien
        Directory.Delete(dossierTest, True)
    End Sub
End Class

' Each test runs in a fresh temporary working directory, since the trial file Windows\reset is
' relative, and answers the program's modal windows from timers of the running message loop.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class Testumgebung
    Implements IDisposable

    Protected Const Datei As String = "Windows\reset"
    Private ReadOnly AltesVerzeichnis As String = Directory.GetCurrentDirectory()
    Private ReadOnly Verzeichnis As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(Verzeichnis)
        Directory.SetCurrentDirectory(Verzeichnis)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.SetCurrentDirectory(AltesVerzeichnis)
        Directory.Delete(Verzeichnis, True)
    End Sub

    ' Acts once on the first visible open window of type T that fits.
    Protected Shared Sub WennOffen(Of T As Form)(Aktion As Action(Of T), Optional Passt As Func(Of T, Boolean) = Nothing)
        Dim Uhr As New Timer With {.Interval = 50}
        AddHandler Uhr.Tick,
            Sub()
                Dim Fenster = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible AndAlso (Passt Is Nothing OrElse Passt(f)))
                If Fenster IsNot Nothing Then
                    Uhr.Dispose()
                    Aktion(Fenster)
                End If
            End Sub
        Uhr.Start()
    End Sub

    ' Answers the next message box with that result and hands back its caption.
    Protected Shared Function Meldung(Antwort As DialogResult) As Func(Of String)
        Dim Titel As String = Nothing
        WennOffen(Of Form)(
            Sub(Box)
                Titel = Box.Text
                Box.DialogResult = Antwort
            End Sub,
            Function(f) f.GetType().Assembly Is GetType(Form).Assembly)
        Return Function() Titel
    End Function

    ' Opens the main screen as Reset.Main does, closing the trial notice that comes first.
    Protected Shared Function Hauptfenster() As Reset
        WennOffen(Of InfoTestfase)(Sub(Hinweis) Hinweis.cmdEnde.PerformClick())
        Dim Haupt As New Reset
        Haupt.Show()
        Return Haupt
    End Function

    Protected Shared Sub Startdatum(Tage As Integer, Schlüssel As String)
        File.WriteAllLines(Datei, {Date.Now.AddDays(-Tage).ToString(), Schlüssel})
    End Sub
End Class

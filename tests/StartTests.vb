Public Class StartTests
    Inherits Testumgebung

    <Fact>
    Public Sub ErsterStartZeigtHinweisUndVolleTestphase()
        Dim Gezeigt As InfoTestfase = Nothing
        WennOffen(Of InfoTestfase)(Sub(Hinweis)
                                       Gezeigt = Hinweis
                                       Hinweis.cmdEnde.PerformClick()
                                   End Sub)
        Dim Haupt As New Reset
        Haupt.Show()
        Assert.True(Gezeigt.IsDisposed)
        Assert.True(File.Exists(Datei))
        Assert.Equal(Sprache("TestphaseLauft1") & "30" & Sprache("TestphaseLauft2"), Haupt.labLizenz.Text)
        Assert.NotEqual(Color.DarkRed, Haupt.labLizenz.ForeColor)
        Assert.True(Haupt.cmdReset.Enabled)
        Haupt.Close()
    End Sub

    <Fact>
    Public Sub HilfeUndLizenzÖffnenIhreFensterUndSchließen()
        Dim Haupt = Hauptfenster()
        Dim Geschlossen As New List(Of Form)
        Dim Hilfe As Action(Of InfoTestfase) = Sub(Hinweis)
                                                   Geschlossen.Add(Hinweis)
                                                   Hinweis.cmdEnde.PerformClick()
                                               End Sub
        WennOffen(Hilfe)
        Haupt.cmdHelp.PerformClick()
        WennOffen(Of Lizenzschlüssel)(Sub(Dialog)
                                          Geschlossen.Add(Dialog)
                                          WennOffen(Hilfe)
                                          Dialog.cmdHelp.PerformClick()
                                          Dialog.cmdEnde.PerformClick()
                                      End Sub)
        Haupt.cmdLizenz.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of InfoTestfase))
        Assert.Empty(Application.OpenForms.OfType(Of Lizenzschlüssel))
        ' Each dialog is disposed once it has closed.
        Assert.Equal(3, Geschlossen.Count)
        Assert.All(Geschlossen, Sub(Fenster) Assert.True(Fenster.IsDisposed))
        Assert.True(Haupt.cmdReset.Visible)
        Haupt.Close()
    End Sub

    <Fact>
    Public Sub EndeBeendetDasProgramm()
        WennOffen(Of InfoTestfase)(Sub(Hinweis)
                                       Hinweis.cmdEnde.PerformClick()
                                       WennOffen(Of Reset)(Sub(Haupt) Haupt.cmdEnde.PerformClick())
                                   End Sub)
        Application.Run(New Reset)
        Assert.Empty(Application.OpenForms.OfType(Of Reset))
    End Sub
End Class

''' <summary>
''' Exercises how the main window starts: the trial notice on first run, help and licence dialogs
''' that close again, and the end button that stops the message loop. Each reply is queued with
''' WennOffen before the call that opens the window.
''' </summary>
Public Class StartTests
    Inherits Testumgebung

    <Fact>
    Public Sub ErsterStartZeigtHinweisUndVolleTestphase()
        Dim HinweisGezeigt As Boolean
        WennOffen(Of InfoTestfase)(Sub(Hinweis)
                                       HinweisGezeigt = True
                                       Hinweis.cmdEnde.PerformClick()
                                   End Sub)
        ' The window is shown directly rather than through Hauptfenster, so the test sees the
        ' first-run notice and the newly created trial file.
        Dim Haupt As New Reset
        Haupt.Show()
        Assert.True(HinweisGezeigt)
        Assert.True(File.Exists(Datei))
        Assert.Equal(Sprache("TestphaseLauft1") & "30" & Sprache("TestphaseLauft2"), Haupt.labLizenz.Text)
        Assert.NotEqual(Color.DarkRed, Haupt.labLizenz.ForeColor)
        Assert.True(Haupt.cmdReset.Enabled)
        Haupt.Close()
    End Sub

    <Fact>
    Public Sub HilfeUndLizenzÖffnenIhreFensterUndSchließen()
        Dim Haupt = Hauptfenster()
        WennOffen(Of InfoTestfase)(Sub(Hinweis) Hinweis.cmdEnde.PerformClick())
        Haupt.cmdHelp.PerformClick()
        WennOffen(Of Lizenzschlüssel)(Sub(Dialog) Dialog.cmdEnde.PerformClick())
        Haupt.cmdLizenz.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of InfoTestfase))
        Assert.Empty(Application.OpenForms.OfType(Of Lizenzschlüssel))
        Assert.True(Haupt.cmdReset.Visible)
        Haupt.Close()
    End Sub

    <Fact>
    Public Sub EndeBeendetDasProgramm()
        WennOffen(Of InfoTestfase)(Sub(Hinweis)
                                       Hinweis.cmdEnde.PerformClick()
                                       ' This is nested so that the end click is queued only after
                                       ' the notice has been dismissed.
                                       WennOffen(Of Reset)(Sub(Haupt) Haupt.cmdEnde.PerformClick())
                                   End Sub)
        ' This returns only once cmdEnde has closed the main window and ended the loop.
        Application.Run(New Reset)
        Assert.Empty(Application.OpenForms.OfType(Of Reset))
    End Sub
End Class

''' <summary>
''' Covers the trial logic: how Lizenz_Prüfen reads and rewrites the trial file, how the main window
''' words the remaining days, and how bad keys are rejected. Startdatum back-dates the file's first
''' line before each check.
''' </summary>
Public Class LizenzTests
    Inherits Testumgebung

    <Fact>
    Public Sub LizenzPrüfenZähltDieTageSeitDemStart()
        ' With no file yet, the call creates it, dates line one today and leaves the key line
        ' empty.
        Assert.Equal(0, Lizenz_Prüfen())
        Dim Zeilen = File.ReadAllLines(Datei)
        Assert.Equal(Date.Today, CDate(Zeilen(0)).Date)
        Assert.Equal({""}, Zeilen.Skip(1))
        Startdatum(25, "")
        Assert.Equal(25, Lizenz_Prüfen())
        ' A stored key still gives 25 here, so this key does not stop the count.
        Startdatum(25, "1234-5678-9012-3456-789")
        Assert.Equal(25, Lizenz_Prüfen())
        ' An unreadable date restarts the trial at day 0 and rewrites line one with today.
        File.WriteAllLines(Datei, {"kein Datum", ""})
        Assert.Equal(0, Lizenz_Prüfen())
        Assert.Equal(Date.Today, CDate(File.ReadAllLines(Datei)(0)).Date)
    End Sub

    <Fact>
    Public Sub HauptfensterZeigtDenStandDerTestphase()
        Startdatum(25, "")
        Dim Haupt = Hauptfenster()
        ' 25 days used of a 30-day trial leaves 5, shown in dark red.
        Assert.Equal(Sprache("TestphaseLauft1") & "5" & Sprache("TestphaseLauft2"), Haupt.labLizenz.Text)
        Assert.Equal(Color.DarkRed, Haupt.labLizenz.ForeColor)
        Haupt.Close()
        Startdatum(30, "")
        Haupt = Hauptfenster()
        Assert.Equal(Sprache("TestphaseHeuteAbgelaufen"), Haupt.labLizenz.Text)
        Assert.True(Haupt.cmdReset.Enabled)
        Haupt.Close()
        ' Day 30 is the last day on which reset still works; from day 31 the button is disabled.
        Startdatum(31, "")
        Haupt = Hauptfenster()
        Assert.Equal(Sprache("TestphaseAbgelaufen"), Haupt.labLizenz.Text)
        Assert.False(Haupt.cmdReset.Enabled)
        Haupt.Close()
    End Sub

    <Theory>
    <InlineData("123456789012345678")>
    <InlineData("AB00000000000000048")>
    <InlineData("0000000000000000048")>
    Public Sub LizenzGültigWeistFalscheSchlüsselAb(Schlüssel As String)
        ' The last one has the right checksum, but 00 less the licence number's 0 is not 01.
        Assert.False(Lizenz_gültig(Schlüssel))
    End Sub

    <Theory>
    <InlineData("1234-5678")>
    <InlineData("")>
    Public Sub UngültigeEingabeWirdAbgewiesenUndMarkiert(Eingabe As String)
        Dim Haupt = Hauptfenster()
        Dim Vorher = File.ReadAllText(Datei)
        Dim Titel As Func(Of String) = Nothing
        Dim Markiert As String = Nothing
        WennOffen(Of Lizenzschlüssel)(
            Sub(Dialog)
                Dialog.txtLizenz.Text = Eingabe
                ' This is queued just before OK, so the message box that the click raises is
                ' answered and its caption kept.
                Titel = Meldung(DialogResult.OK)
                Dialog.cmdOK.PerformClick()
                Markiert = Dialog.txtLizenz.SelectedText
                Dialog.cmdEnde.PerformClick()
            End Sub)
        Haupt.cmdLizenz.PerformClick()
        Assert.Equal(Sprache("EingSchlUngultigMeldung"), Titel())
        Assert.Equal(Eingabe, Markiert)
        ' A rejected key leaves the trial file unchanged and the licence panel still shown.
        Assert.Equal(Vorher, File.ReadAllText(Datei))
        Assert.True(Haupt.panLizenz.Visible)
        Haupt.Close()
    End Sub
End Class

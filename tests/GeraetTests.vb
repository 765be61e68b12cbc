''' <summary>
''' Checks the memory line and bar of the main window and the soft and hard restart paths. Memory
''' figures and the log path go in through environment variables, and the tests then read the
''' window's labels or the lines written to the log file.
''' </summary>
Public Class GeraetTests
    Inherits Testumgebung

    ''' <summary>
    ''' This initializer runs after the base constructor has moved into the fresh directory, so the
    ''' log lies there and is deleted with it.
    ''' </summary>
    Private ReadOnly Protokoll As String = Path.GetFullPath("neustart.log")

    Public Sub New()
        Environment.SetEnvironmentVariable("COREDLL_LOG", Protokoll)
    End Sub

    <Fact>
    Public Sub SpeicherzeileUndBalkenZeigenDenFreienSpeicher()
        ' 60 MB total and 30 MB free: the label must read 30MB / 60MB at 50%, and the bar must
        ' fill half of the panel's width.
        Environment.SetEnvironmentVariable("COREDLL_TOTALPHYS", "62914560")
        Environment.SetEnvironmentVariable("COREDLL_AVAILPHYS", "31457280")
        Dim Haupt = Hauptfenster()
        Assert.Equal(Haupt.labSpeicherTxT.Text & "  30MB / 60MB  (50%) ", Haupt.labSpeicher.Text)
        Assert.Equal(Haupt.panSpeicher.Width \ 2, Haupt.panSpeicherWert.Width)
        Haupt.Close()
    End Sub

    <Theory>
    <InlineData(DialogResult.Yes, 1)>
    <InlineData(DialogResult.No, 0)>
    Public Sub ResetFragtNachUndStartetNurBeiJaNeu(Antwort As DialogResult, Neustarts As Integer)
        Dim Haupt = Hauptfenster()
        Dim Titel = Meldung(Antwort)
        Haupt.cmdReset.PerformClick()
        Assert.Equal("Softreset", Titel())
        ' A missing log counts as zero restarts, which is what answering No must leave behind.
        Assert.Equal(Enumerable.Repeat("restart requested", Neustarts), If(File.Exists(Protokoll), File.ReadAllLines(Protokoll), {}))
        Haupt.Close()
    End Sub

    <Fact>
    Public Sub HardResetStartetSauberNeu()
        Call New Reset().HardReset()
        Assert.Equal({"restart requested, clean boot"}, File.ReadAllLines(Protokoll))
    End Sub
End Class

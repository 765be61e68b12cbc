''' <summary>
''' Form that takes a license key, checks it with Lizenz_gültig and, if the key is valid, records it
''' in Windows\reset before closing. A timer calls Show again whenever the form is not focused. That
''' timer is stopped around every message box and the help dialog, then restarted where the form
''' stays open. RamenZeichnen draws a gray frame once and sets RamenGezeichnet. Resize, a failed
''' check and the help dialog clear that flag, so the next Paint draws the frame again.
''' </summary>
Public Class Lizenzschlüssel
    Inherits System.Windows.Forms.Form
    Dim RamenGezeichnet As Boolean = False

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The frame is drawn through CreateGraphics instead of the Paint event's Graphics. It is
    ''' therefore lost whenever the form is repainted later, and the flag is what triggers a redraw.
    ''' </summary>
    Public Sub RamenZeichnen()
        Dim hgBrush As New System.Drawing.SolidBrush(Color.Beige)
        Dim Farbe As New System.Drawing.Pen(Color.DarkGray)
        Dim Malen As System.Drawing.Graphics

        Malen = Me.CreateGraphics()
        Malen.DrawRectangle(Farbe, 2, 2, 235, 70)
        Malen.Dispose()
        Farbe.Dispose()
        hgBrush.Dispose()
        RamenGezeichnet = True
    End Sub

    Private Sub Lizenzschlüssel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Stops both timers so no Tick handler runs against the closed form.
    ''' </summary>
    Private Sub Lizenzschlüssel_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Me.Timer.Enabled = False
        Tastatur.Enabled = False
    End Sub
    Private Sub txtLizenz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLizenz.TextChanged

    End Sub

    Private Sub txtLizenz_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLizenz.GotFocus
        Me.Tastatur.Enabled = True
    End Sub

    Private Sub cmdEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnde.Click
        Timer.Enabled = False
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        Dim InDat As System.IO.StreamWriter
        Dim Eingabe As String
        Tastatur.Enabled = False
        ' Normalizes the input before checking it. For example, " AB-12 34 " becomes "AB1234".
        Eingabe = Trim(txtLizenz.Text)
        Eingabe = Replace(Eingabe, " ", "")
        Eingabe = Replace(Eingabe, "-", "")
        If Lizenz_gültig(Eingabe) = False Then
            Timer.Enabled = False
            MsgBox(Sprache("EingSchlUngultig") & vbCrLf & vbCrLf _
            & Sprache("EingSchlUngultigPrufen"), _
            MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, _
            Sprache("EingSchlUngultigMeldung"))
            ' Selects the whole entry so the next keystroke replaces it.
            txtLizenz.SelectionStart = 0
            txtLizenz.SelectionLength = Len(txtLizenz.Text)
            txtLizenz.Focus()
            ' Forces the frame to be redrawn, because the message box may have covered it.
            RamenGezeichnet = False
            Timer.Enabled = True
        Else
            Timer.Enabled = False
            MsgBox(Sprache("EingSchlGultig") & vbCrLf & _
                   Sprache("EingSchlGultigNutzen") & vbCrLf & vbCrLf & _
                   Sprache("EingSchlGultigDanke"), _
                   MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                   Sprache("EingSchlGultigMeldung"))
            ' The file receives the current time on its first line and the normalized key on its
            ' second.
            If System.IO.File.Exists("Windows\reset") = True Then
                System.IO.File.Delete("Windows\reset")
            End If
            InDat = System.IO.File.CreateText("Windows\reset")
            InDat.WriteLine(Now)
            InDat.WriteLine(Eingabe)
            InDat.Close()
            Me.Close()
        End If
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        Dim inÜbersichtTestfase As New InfoTestfase()
        Timer.Enabled = False
        Tastatur.Enabled = False
        ' The Ende button is hidden while the help dialog is open. Refresh makes that change show
        ' at once, before ShowDialog blocks.
        cmdEnde.Visible = False
        cmdEnde.Refresh()
        inÜbersichtTestfase.ShowDialog()
        inÜbersichtTestfase.Dispose()
        cmdEnde.Visible = True
        cmdEnde.Refresh()
        Timer.Enabled = True
        RamenGezeichnet = False
    End Sub

    Private Sub Lizenzschlüssel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        If RamenGezeichnet = False Then
            RamenZeichnen()
        End If
    End Sub

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' Brings the form back whenever it is not focused.
        If Me.Focused = False Then
            Me.Show()
        End If
    End Sub

    Private Sub Lizenzschlüssel_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        RamenGezeichnet = False
    End Sub

End Class

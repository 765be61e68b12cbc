' Runs as a full-screen form that shows free and total physical memory as text and as a bar,
' reports the trial period state, and restarts the device through coredll.dll once the user
' confirms. On load it reads the memory status and the license value from Allgemein, and that
' value decides whether the reset button is enabled. The help and key buttons open modal dialogs
' and hide parts of the form until those dialogs close.
Option Strict On
Option Explicit On 

Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.Runtime.InteropServices


Public Class Reset
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Application.Run keeps the message loop going until cmdEnde calls Application.Exit.
    ''' </summary>
    Public Shared Sub Main()
        Application.Run(New Reset)
    End Sub

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu

    End Sub

    ''' <summary>
    ''' Holds the value Allgemein.Lizenz_Prüfen returned at load. A negative value means there is no
    ''' trial period, and zero or more is counted against a limit of 30.
    ''' </summary>
    Private Lizenz As Integer

    '---Reset Auslösen---
    Public Sub SoftReset()
        Dim IOCTL_HAL_REBOOT As Integer = &H101003C
        KernelIoControl(IOCTL_HAL_REBOOT, IntPtr.Zero, 0, IntPtr.Zero, 0, 0)
    End Sub

    Public Sub HardReset()
        Dim IOCTL_HAL_REBOOT As Integer = &H101003C
        ' The clean reboot flag is set first, so it is already recorded when the same reboot
        ' request that SoftReset uses is issued.
        SetCleanRebootFlag()
        KernelIoControl(IOCTL_HAL_REBOOT, IntPtr.Zero, 0, IntPtr.Zero, 0, 0)
    End Sub

    Public Sub RamenZeichnen()
        Dim Rahmen As Pen
        Dim objGrafik As Graphics

        Dim ZeichnenBrush As New SolidBrush(System.Drawing.Color.Beige)

        Rahmen = New Pen(System.Drawing.Color.DarkGray)

        objGrafik = Me.CreateGraphics
        ' The offsets put the frame just outside the panel. A panel at Left 10 with Width 100
        ' covers pixels 10 to 109, and the frame runs from 9 to 110.
        objGrafik.DrawRectangle(Rahmen, panSpeicher.Left - 1, panSpeicher.Top - 1, panSpeicher.Width + 1, panSpeicher.Height + 1)
        objGrafik.Dispose()
        Rahmen.Dispose()
        ZeichnenBrush.Dispose()
    End Sub

    Private Sub Reset_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim MemStat As MemoryStatus.MEMORYSTATUS
        Dim InfoTestfase As InfoTestfase

        Me.WindowState = FormWindowState.Maximized
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ControlBox = False

        'Menü des Hauptformulars löschen
        Me.Menu = Nothing

        'Wenn möglich, Informationen über Speicherauslastung anzeigen
        Try
            MemStat = New MemoryStatus.MEMORYSTATUS
            MemoryStatus.GlobalMemoryStatus(MemStat)
            labSpeicherTxT.Visible = False

            labSpeicher.Text = labSpeicherTxT.Text & "  " & Math.Round(MemStat.dwAvailPhys / 1048576, 2).ToString & "MB / " & _
            Math.Round(MemStat.dwTotalPhys / 1048576, 2).ToString & "MB  (" & _
            Math.Round(MemStat.dwAvailPhys / MemStat.dwTotalPhys * 100, 0) & "%) "

            ' The bar is scaled to the free fraction. With 16 MB free of 32 MB, a 200-pixel
            ' panSpeicher gives panSpeicherWert a width of 100.
            panSpeicherWert.Width = CInt(panSpeicher.Width * (MemStat.dwAvailPhys / MemStat.dwTotalPhys))

        Catch
            ' If reading or formatting the memory status fails, all four memory controls are
            ' hidden instead of showing partial values.
            labSpeicherTxT.Visible = False
            labSpeicher.Visible = False
            panSpeicher.Visible = False
            panSpeicherWert.Visible = False
        End Try

        '---Lizenz überprüfen---
        Lizenz = Allgemein.Lizenz_Prüfen
        If Lizenz >= 0 Then
            InfoTestfase = New InfoTestfase
            panLizenz.Visible = False
            panLizenz.Refresh()
            ' The panel is hidden and refreshed first, so it is off the screen before the modal
            ' dialog blocks painting.
            InfoTestfase.ShowDialog()
            InfoTestfase.Dispose()
            panLizenz.Visible = True
            ' Above 30, reset is disabled. Otherwise 30 - Lizenz is shown; for example, 25 shows 5
            ' in dark red because it is above 23, and exactly 30 shows the expires-today text.
            If Lizenz > 30 Then
                cmdReset.Enabled = False
                labLizenz.ForeColor = Color.DarkRed
                labLizenz.Text = Allgemein.Sprache("TestphaseAbgelaufen")
            Else
                cmdReset.Enabled = True
                If Lizenz > 23 Then
                    labLizenz.ForeColor = Color.DarkRed
                End If
                If Lizenz = 30 Then
                    labLizenz.Text = Allgemein.Sprache("TestphaseHeuteAbgelaufen")
                Else
                    labLizenz.Text = Allgemein.Sprache("TestphaseLauft1") & CStr(30 - Lizenz) & Allgemein.Sprache("TestphaseLauft2")
                End If
            End If
        Else
            ' Keine Testphase
            panLizenz.Visible = False
            cmdReset.Enabled = True
            labDummy.Visible = False
        End If
    End Sub

    Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        Dim Result As MsgBoxResult
        Result = MsgBox(Allgemein.Sprache("Nachfragen"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Softreset")
        If Result = MsgBoxResult.Yes Then
            SoftReset() '---SoftReset Start---
        End If
    End Sub

    Private Sub cmdEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnde.Click
        Application.Exit()
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        Dim InfoTestfase As InfoTestfase

        InfoTestfase = New InfoTestfase
        panLizenz.Visible = False
        panLizenz.Refresh()
        InfoTestfase.ShowDialog()
        InfoTestfase.Dispose()
        panLizenz.Visible = True
        panLizenz.Refresh()
    End Sub

    Private Sub cmdLizenz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLizenz.Click
        Dim Lizenzschlüssel As Lizenzschlüssel
        Lizenzschlüssel = New Lizenzschlüssel
        panLizenz.Visible = False
        panLizenz.Refresh()
        labDummy.Visible = False
        labDummy.Refresh()
        cmdReset.Visible = False
        cmdReset.Refresh()
        cmdEnde.Visible = False
        cmdEnde.Refresh()
        Lizenzschlüssel.ShowDialog()
        Lizenzschlüssel.Dispose()
        cmdReset.Visible = True
        cmdReset.Refresh()
        cmdEnde.Visible = True
        cmdEnde.Refresh()
        panLizenz.Visible = True
        panLizenz.Refresh()
        labDummy.Visible = True
        labDummy.Refresh()

        ' The license is checked again because the key dialog may have changed it, and a negative
        ' result hides the trial panel.
        If Allgemein.Lizenz_Prüfen < 0 Then
            panLizenz.Visible = False
        End If
    End Sub

    Private Sub Reset_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        RamenZeichnen()
    End Sub

    Declare Sub SetCleanRebootFlag Lib "coredll.dll" Alias "SetCleanRebootFlag" ()
    ''' <summary>
    ''' Every buffer and size argument is zero, so no data goes in or comes back, and only the
    ''' control code selects the action.
    ''' </summary>
    Declare Function KernelIoControl Lib "coredll.dll" Alias "KernelIoControl" (ByVal dwIoControlCode As Integer, ByVal lpInBuf As IntPtr, ByVal nInBufSize As Integer, ByVal lpOutBuf As IntPtr, ByVal nOutBufSize As Integer, ByVal lpBytesReturned As Integer) As Integer

End Class

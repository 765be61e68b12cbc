' Shows an info form that draws a black frame around its edge on every Paint and sets its top
' position at load. A timer re-shows the form whenever its ticks find it unfocused. The close
' button stops that timer first, so the timer cannot bring the form back after closing.
Option Explicit On 

Imports System.Drawing.Graphics
Imports System.Drawing.SolidBrush
Imports System.Drawing.Pen

Public Class InfoTestfase


	Public Sub New()
        MyBase.New()

		'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
		InitializeComponent()

	End Sub


    Public Sub RamenZeichnen()

        Dim BrushColor As New SolidBrush(System.Drawing.Color.Beige)
        Dim LinePen As New Pen(System.Drawing.Color.Black)
        Dim frmGraphics As System.Drawing.Graphics

        frmGraphics = Me.CreateGraphics
        ' Width-1 and Height-1 keep the right and bottom lines inside the form, because
        ' DrawRectangle covers one pixel beyond the given size.
        frmGraphics.DrawRectangle(LinePen, 0, 0, Me.Width - 1, Me.Height - 1)
        frmGraphics.Dispose()
        LinePen.Dispose()
        BrushColor.Dispose()
    End Sub


    Private Sub InfoTestfase_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        RamenZeichnen()
    End Sub


    Private Sub cmdEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnde.Click
        Timer.Enabled = False
        Me.Close()
    End Sub


    Private Sub InfoTestfase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim altesLayout As Boolean

        ' A working area taller than it is wide gets a top offset of 18 instead of 10.
        altesLayout = (Screen.PrimaryScreen.WorkingArea.Height > Screen.PrimaryScreen.WorkingArea.Width)
        If altesLayout Then 'EM510
            Me.Top = 18
        Else
            Me.Top = 10
        End If
    End Sub

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        If Not Me.Focused Then
            Me.Show()
        End If
    End Sub
End Class

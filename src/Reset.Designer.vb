Option Strict On
Option Explicit On 

Partial Public Class Reset
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang der Basisklasse, um Komponenten zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents cmdReset As System.Windows.Forms.Button
    Friend WithEvents cmdEnde As System.Windows.Forms.Button
    Friend WithEvents labLizenz As System.Windows.Forms.Label
    Friend WithEvents panLizenz As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdLizenz As System.Windows.Forms.Button
    Friend WithEvents labDummy As System.Windows.Forms.Label
    Friend WithEvents labSpeicher As System.Windows.Forms.Label
    Friend WithEvents labSpeicherTxT As System.Windows.Forms.Label
    Friend WithEvents panSpeicher As System.Windows.Forms.Panel
    Friend WithEvents panSpeicherWert As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Reset))
        Me.cmdReset = New System.Windows.Forms.Button
        Me.cmdEnde = New System.Windows.Forms.Button
        Me.labLizenz = New System.Windows.Forms.Label
        Me.panLizenz = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.cmdLizenz = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.labDummy = New System.Windows.Forms.Label
        Me.labSpeicherTxT = New System.Windows.Forms.Label
        Me.labSpeicher = New System.Windows.Forms.Label
        Me.panSpeicher = New System.Windows.Forms.Panel
        Me.panSpeicherWert = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        '
        'cmdReset
        '
        Me.cmdReset.Enabled = CBool(resources.GetObject("cmdReset.Enabled"))
        Me.cmdReset.Font = CType(resources.GetObject("cmdReset.Font"), System.Drawing.Font)
        Me.cmdReset.Location = CType(resources.GetObject("cmdReset.Location"), System.Drawing.Point)
        Me.cmdReset.Size = CType(resources.GetObject("cmdReset.Size"), System.Drawing.Size)
        Me.cmdReset.Text = resources.GetString("cmdReset.Text")
        Me.cmdReset.Visible = CBool(resources.GetObject("cmdReset.Visible"))
        '
        'cmdEnde
        '
        Me.cmdEnde.Enabled = CBool(resources.GetObject("cmdEnde.Enabled"))
        Me.cmdEnde.Font = CType(resources.GetObject("cmdEnde.Font"), System.Drawing.Font)
        Me.cmdEnde.Location = CType(resources.GetObject("cmdEnde.Location"), System.Drawing.Point)
        Me.cmdEnde.Size = CType(resources.GetObject("cmdEnde.Size"), System.Drawing.Size)
        Me.cmdEnde.Text = resources.GetString("cmdEnde.Text")
        Me.cmdEnde.Visible = CBool(resources.GetObject("cmdEnde.Visible"))
        '
        'labLizenz
        '
        Me.labLizenz.Enabled = CBool(resources.GetObject("labLizenz.Enabled"))
        Me.labLizenz.Font = CType(resources.GetObject("labLizenz.Font"), System.Drawing.Font)
        Me.labLizenz.ForeColor = System.Drawing.Color.FromArgb(CType(64, Byte), CType(64, Byte), CType(64, Byte))
        Me.labLizenz.Location = CType(resources.GetObject("labLizenz.Location"), System.Drawing.Point)
        Me.labLizenz.Size = CType(resources.GetObject("labLizenz.Size"), System.Drawing.Size)
        Me.labLizenz.Text = resources.GetString("labLizenz.Text")
        Me.labLizenz.TextAlign = CType(resources.GetObject("labLizenz.TextAlign"), System.Drawing.ContentAlignment)
        Me.labLizenz.Visible = CBool(resources.GetObject("labLizenz.Visible"))
        '
        'panLizenz
        '
        Me.panLizenz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panLizenz.Controls.Add(Me.Label4)
        Me.panLizenz.Controls.Add(Me.cmdHelp)
        Me.panLizenz.Controls.Add(Me.cmdLizenz)
        Me.panLizenz.Controls.Add(Me.labLizenz)
        Me.panLizenz.Enabled = CBool(resources.GetObject("panLizenz.Enabled"))
        Me.panLizenz.Location = CType(resources.GetObject("panLizenz.Location"), System.Drawing.Point)
        Me.panLizenz.Size = CType(resources.GetObject("panLizenz.Size"), System.Drawing.Size)
        Me.panLizenz.Text = resources.GetString("panLizenz.Text")
        Me.panLizenz.Visible = CBool(resources.GetObject("panLizenz.Visible"))
        '
        'Label4
        '
        Me.Label4.Enabled = CBool(resources.GetObject("Label4.Enabled"))
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(64, Byte), CType(64, Byte), CType(64, Byte))
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CBool(resources.GetObject("Label4.Visible"))
        '
        'cmdHelp
        '
        Me.cmdHelp.Enabled = CBool(resources.GetObject("cmdHelp.Enabled"))
        Me.cmdHelp.Font = CType(resources.GetObject("cmdHelp.Font"), System.Drawing.Font)
        Me.cmdHelp.Location = CType(resources.GetObject("cmdHelp.Location"), System.Drawing.Point)
        Me.cmdHelp.Size = CType(resources.GetObject("cmdHelp.Size"), System.Drawing.Size)
        Me.cmdHelp.Text = resources.GetString("cmdHelp.Text")
        Me.cmdHelp.Visible = CBool(resources.GetObject("cmdHelp.Visible"))
        '
        'cmdLizenz
        '
        Me.cmdLizenz.Enabled = CBool(resources.GetObject("cmdLizenz.Enabled"))
        Me.cmdLizenz.Font = CType(resources.GetObject("cmdLizenz.Font"), System.Drawing.Font)
        Me.cmdLizenz.Location = CType(resources.GetObject("cmdLizenz.Location"), System.Drawing.Point)
        Me.cmdLizenz.Size = CType(resources.GetObject("cmdLizenz.Size"), System.Drawing.Size)
        Me.cmdLizenz.Text = resources.GetString("cmdLizenz.Text")
        Me.cmdLizenz.Visible = CBool(resources.GetObject("cmdLizenz.Visible"))
        '
        'Label1
        '
        Me.Label1.Enabled = CBool(resources.GetObject("Label1.Enabled"))
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CBool(resources.GetObject("Label1.Visible"))
        '
        'Label2
        '
        Me.Label2.Enabled = CBool(resources.GetObject("Label2.Enabled"))
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CBool(resources.GetObject("Label2.Visible"))
        '
        'Label3
        '
        Me.Label3.Enabled = CBool(resources.GetObject("Label3.Enabled"))
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CBool(resources.GetObject("Label3.Visible"))
        '
        'Label5
        '
        Me.Label5.Enabled = CBool(resources.GetObject("Label5.Enabled"))
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CBool(resources.GetObject("Label5.Visible"))
        '
        'labDummy
        '
        Me.labDummy.Enabled = CBool(resources.GetObject("labDummy.Enabled"))
        Me.labDummy.Font = CType(resources.GetObject("labDummy.Font"), System.Drawing.Font)
        Me.labDummy.Location = CType(resources.GetObject("labDummy.Location"), System.Drawing.Point)
        Me.labDummy.Size = CType(resources.GetObject("labDummy.Size"), System.Drawing.Size)
        Me.labDummy.Text = resources.GetString("labDummy.Text")
        Me.labDummy.TextAlign = CType(resources.GetObject("labDummy.TextAlign"), System.Drawing.ContentAlignment)
        Me.labDummy.Visible = CBool(resources.GetObject("labDummy.Visible"))
        '
        'labSpeicherTxT
        '
        Me.labSpeicherTxT.Enabled = CBool(resources.GetObject("labSpeicherTxT.Enabled"))
        Me.labSpeicherTxT.Font = CType(resources.GetObject("labSpeicherTxT.Font"), System.Drawing.Font)
        Me.labSpeicherTxT.ForeColor = System.Drawing.Color.Gray
        Me.labSpeicherTxT.Location = CType(resources.GetObject("labSpeicherTxT.Location"), System.Drawing.Point)
        Me.labSpeicherTxT.Size = CType(resources.GetObject("labSpeicherTxT.Size"), System.Drawing.Size)
        Me.labSpeicherTxT.Text = resources.GetString("labSpeicherTxT.Text")
        Me.labSpeicherTxT.TextAlign = CType(resources.GetObject("labSpeicherTxT.TextAlign"), System.Drawing.ContentAlignment)
        Me.labSpeicherTxT.Visible = CBool(resources.GetObject("labSpeicherTxT.Visible"))
        '
        'labSpeicher
        '
        Me.labSpeicher.Enabled = CBool(resources.GetObject("labSpeicher.Enabled"))
        Me.labSpeicher.Font = CType(resources.GetObject("labSpeicher.Font"), System.Drawing.Font)
        Me.labSpeicher.ForeColor = System.Drawing.Color.FromArgb(CType(64, Byte), CType(64, Byte), CType(64, Byte))
        Me.labSpeicher.Location = CType(resources.GetObject("labSpeicher.Location"), System.Drawing.Point)
        Me.labSpeicher.Size = CType(resources.GetObject("labSpeicher.Size"), System.Drawing.Size)
        Me.labSpeicher.Text = resources.GetString("labSpeicher.Text")
        Me.labSpeicher.TextAlign = CType(resources.GetObject("labSpeicher.TextAlign"), System.Drawing.ContentAlignment)
        Me.labSpeicher.Visible = CBool(resources.GetObject("labSpeicher.Visible"))
        '
        'panSpeicher
        '
        Me.panSpeicher.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panSpeicher.Controls.Add(Me.panSpeicherWert)
        Me.panSpeicher.Enabled = CBool(resources.GetObject("panSpeicher.Enabled"))
        Me.panSpeicher.Location = CType(resources.GetObject("panSpeicher.Location"), System.Drawing.Point)
        Me.panSpeicher.Size = CType(resources.GetObject("panSpeicher.Size"), System.Drawing.Size)
        Me.panSpeicher.Text = resources.GetString("panSpeicher.Text")
        Me.panSpeicher.Visible = CBool(resources.GetObject("panSpeicher.Visible"))
        '
        'panSpeicherWert
        '
        Me.panSpeicherWert.BackColor = System.Drawing.SystemColors.Control
        Me.panSpeicherWert.Enabled = CBool(resources.GetObject("panSpeicherWert.Enabled"))
        Me.panSpeicherWert.Location = CType(resources.GetObject("panSpeicherWert.Location"), System.Drawing.Point)
        Me.panSpeicherWert.Size = CType(resources.GetObject("panSpeicherWert.Size"), System.Drawing.Size)
        Me.panSpeicherWert.Text = resources.GetString("panSpeicherWert.Text")
        Me.panSpeicherWert.Visible = CBool(resources.GetObject("panSpeicherWert.Visible"))
        '
        'Label6
        '
        Me.Label6.Enabled = CBool(resources.GetObject("Label6.Enabled"))
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(64, Byte), CType(64, Byte), CType(64, Byte))
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CBool(resources.GetObject("Label6.Visible"))
        '
        'Label7
        '
        Me.Label7.Enabled = CBool(resources.GetObject("Label7.Enabled"))
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(64, Byte), CType(64, Byte), CType(64, Byte))
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CBool(resources.GetObject("Label7.Visible"))
        '
        'Reset
        '
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.panSpeicher)
        Me.Controls.Add(Me.labSpeicherTxT)
        Me.Controls.Add(Me.labDummy)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.panLizenz)
        Me.Controls.Add(Me.cmdEnde)
        Me.Controls.Add(Me.cmdReset)
        Me.Controls.Add(Me.labSpeicher)
        Me.Controls.Add(Me.Label6)
        Me.Enabled = CBool(resources.GetObject("$this.Enabled"))
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CBool(resources.GetObject("$this.Visible"))
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

    End Sub

End Class

Partial Class Lizenzschlüssel
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents txtLizenz As System.Windows.Forms.TextBox
    Friend WithEvents Tastatur As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdEnde As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents labDummy As System.Windows.Forms.Label

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Sie kann mit dem Windows Form-Designer modifiziert werden.  
    'Die Prozedur darf nicht mit dem Code-Editor modifiziert werden.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Lizenzschlüssel))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Tastatur = New Microsoft.WindowsCE.Forms.InputPanel()
        Me.txtLizenz = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdEnde = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.Timer = New System.Windows.Forms.Timer()
        Me.labDummy = New System.Windows.Forms.Label()
        '
        'txtLizenz
        '
        Me.txtLizenz.Enabled = CType(resources.GetObject("txtLizenz.Enabled"), Boolean)
        Me.txtLizenz.Font = CType(resources.GetObject("txtLizenz.Font"), System.Drawing.Font)
        Me.txtLizenz.Location = CType(resources.GetObject("txtLizenz.Location"), System.Drawing.Point)
        Me.txtLizenz.MaxLength = CType(resources.GetObject("txtLizenz.MaxLength"), Integer)
        Me.txtLizenz.Multiline = CType(resources.GetObject("txtLizenz.Multiline"), Boolean)
        Me.txtLizenz.PasswordChar = CType(resources.GetObject("txtLizenz.PasswordChar"), Char)
        Me.txtLizenz.ScrollBars = CType(resources.GetObject("txtLizenz.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtLizenz.Size = CType(resources.GetObject("txtLizenz.Size"), System.Drawing.Size)
        Me.txtLizenz.Text = resources.GetString("txtLizenz.Text")
        Me.txtLizenz.TextAlign = CType(resources.GetObject("txtLizenz.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtLizenz.Visible = CType(resources.GetObject("txtLizenz.Visible"), Boolean)
        Me.txtLizenz.WordWrap = CType(resources.GetObject("txtLizenz.WordWrap"), Boolean)
        '
        'Label1
        '
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'cmdOK
        '
        Me.cmdOK.Enabled = CType(resources.GetObject("cmdOK.Enabled"), Boolean)
        Me.cmdOK.Font = CType(resources.GetObject("cmdOK.Font"), System.Drawing.Font)
        Me.cmdOK.Location = CType(resources.GetObject("cmdOK.Location"), System.Drawing.Point)
        Me.cmdOK.Size = CType(resources.GetObject("cmdOK.Size"), System.Drawing.Size)
        Me.cmdOK.Text = resources.GetString("cmdOK.Text")
        Me.cmdOK.Visible = CType(resources.GetObject("cmdOK.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'cmdEnde
        '
        Me.cmdEnde.Enabled = CType(resources.GetObject("cmdEnde.Enabled"), Boolean)
        Me.cmdEnde.Font = CType(resources.GetObject("cmdEnde.Font"), System.Drawing.Font)
        Me.cmdEnde.Location = CType(resources.GetObject("cmdEnde.Location"), System.Drawing.Point)
        Me.cmdEnde.Size = CType(resources.GetObject("cmdEnde.Size"), System.Drawing.Size)
        Me.cmdEnde.Text = resources.GetString("cmdEnde.Text")
        Me.cmdEnde.Visible = CType(resources.GetObject("cmdEnde.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'cmdHelp
        '
        Me.cmdHelp.Enabled = CType(resources.GetObject("cmdHelp.Enabled"), Boolean)
        Me.cmdHelp.Font = CType(resources.GetObject("cmdHelp.Font"), System.Drawing.Font)
        Me.cmdHelp.Location = CType(resources.GetObject("cmdHelp.Location"), System.Drawing.Point)
        Me.cmdHelp.Size = CType(resources.GetObject("cmdHelp.Size"), System.Drawing.Size)
        Me.cmdHelp.Text = resources.GetString("cmdHelp.Text")
        Me.cmdHelp.Visible = CType(resources.GetObject("cmdHelp.Visible"), Boolean)
        '
        'Timer
        '
        Me.Timer.Enabled = True
        Me.Timer.Interval = 250
        '
        'labDummy
        '
        Me.labDummy.Enabled = CType(resources.GetObject("labDummy.Enabled"), Boolean)
        Me.labDummy.Font = CType(resources.GetObject("labDummy.Font"), System.Drawing.Font)
        Me.labDummy.Location = CType(resources.GetObject("labDummy.Location"), System.Drawing.Point)
        Me.labDummy.Size = CType(resources.GetObject("labDummy.Size"), System.Drawing.Size)
        Me.labDummy.Text = resources.GetString("labDummy.Text")
        Me.labDummy.TextAlign = CType(resources.GetObject("labDummy.TextAlign"), System.Drawing.ContentAlignment)
        Me.labDummy.Visible = CType(resources.GetObject("labDummy.Visible"), Boolean)
        '
        'Lizenzschlüssel
        '
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.labDummy)
        Me.Controls.Add(Me.txtLizenz)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmdEnde)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Menu = Me.MainMenu1
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)

    End Sub

#End Region

End Class

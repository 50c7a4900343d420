<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMDI
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CodierschalterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LokAdresseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MagnetartikelAdresseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnsichtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FensterHorizontalAngeordnetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FensterVertikalAngeordnetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FensterÜberlappendToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlleFensterSchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusleisteAnzeigenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoÜberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TSSLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.CodierschalterToolStripMenuItem, Me.AnsichtToolStripMenuItem, Me.ToolStripMenuItem2, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(531, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.DateiToolStripMenuItem.Text = "&Datei"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.BeendenToolStripMenuItem.Text = "&Beenden"
        '
        'CodierschalterToolStripMenuItem
        '
        Me.CodierschalterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LokAdresseToolStripMenuItem, Me.MagnetartikelAdresseToolStripMenuItem})
        Me.CodierschalterToolStripMenuItem.Name = "CodierschalterToolStripMenuItem"
        Me.CodierschalterToolStripMenuItem.Size = New System.Drawing.Size(91, 20)
        Me.CodierschalterToolStripMenuItem.Text = "&Codierschalter "
        '
        'LokAdresseToolStripMenuItem
        '
        Me.LokAdresseToolStripMenuItem.Name = "LokAdresseToolStripMenuItem"
        Me.LokAdresseToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.LokAdresseToolStripMenuItem.Text = "Lock-Adresse (1-80)"
        '
        'MagnetartikelAdresseToolStripMenuItem
        '
        Me.MagnetartikelAdresseToolStripMenuItem.Name = "MagnetartikelAdresseToolStripMenuItem"
        Me.MagnetartikelAdresseToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.MagnetartikelAdresseToolStripMenuItem.Text = "Magnetartikel-Adresse (Weiche 1-256)"
        '
        'AnsichtToolStripMenuItem
        '
        Me.AnsichtToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FensterHorizontalAngeordnetToolStripMenuItem, Me.FensterVertikalAngeordnetToolStripMenuItem, Me.FensterÜberlappendToolStripMenuItem, Me.AlleFensterSchließenToolStripMenuItem, Me.StatusleisteAnzeigenToolStripMenuItem})
        Me.AnsichtToolStripMenuItem.Name = "AnsichtToolStripMenuItem"
        Me.AnsichtToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.AnsichtToolStripMenuItem.Text = "&Ansicht"
        '
        'FensterHorizontalAngeordnetToolStripMenuItem
        '
        Me.FensterHorizontalAngeordnetToolStripMenuItem.Name = "FensterHorizontalAngeordnetToolStripMenuItem"
        Me.FensterHorizontalAngeordnetToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.FensterHorizontalAngeordnetToolStripMenuItem.Text = "Fenster horizontal angeordnet"
        '
        'FensterVertikalAngeordnetToolStripMenuItem
        '
        Me.FensterVertikalAngeordnetToolStripMenuItem.Name = "FensterVertikalAngeordnetToolStripMenuItem"
        Me.FensterVertikalAngeordnetToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.FensterVertikalAngeordnetToolStripMenuItem.Text = "Fenster vertikal angeordnet"
        '
        'FensterÜberlappendToolStripMenuItem
        '
        Me.FensterÜberlappendToolStripMenuItem.Name = "FensterÜberlappendToolStripMenuItem"
        Me.FensterÜberlappendToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.FensterÜberlappendToolStripMenuItem.Text = "Fenster überlappend"
        '
        'AlleFensterSchließenToolStripMenuItem
        '
        Me.AlleFensterSchließenToolStripMenuItem.Name = "AlleFensterSchließenToolStripMenuItem"
        Me.AlleFensterSchließenToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.AlleFensterSchließenToolStripMenuItem.Text = "&Alle Fenster schließen"
        '
        'StatusleisteAnzeigenToolStripMenuItem
        '
        Me.StatusleisteAnzeigenToolStripMenuItem.Checked = True
        Me.StatusleisteAnzeigenToolStripMenuItem.CheckOnClick = True
        Me.StatusleisteAnzeigenToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusleisteAnzeigenToolStripMenuItem.Name = "StatusleisteAnzeigenToolStripMenuItem"
        Me.StatusleisteAnzeigenToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.StatusleisteAnzeigenToolStripMenuItem.Text = "&Statusleiste anzeigen"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(12, 20)
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoÜberToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(24, 20)
        Me.HilfeToolStripMenuItem.Text = "?"
        '
        'InfoÜberToolStripMenuItem
        '
        Me.InfoÜberToolStripMenuItem.Name = "InfoÜberToolStripMenuItem"
        Me.InfoÜberToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.InfoÜberToolStripMenuItem.Text = "Info über .."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSSLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 432)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(531, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TSSLabel1
        '
        Me.TSSLabel1.Name = "TSSLabel1"
        Me.TSSLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'frmMDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(531, 454)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMDI"
        Me.Text = "Modellbahn Codierschalter für Märklinsystem HO"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CodierschalterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LokAdresseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnsichtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FensterHorizontalAngeordnetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FensterVertikalAngeordnetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FensterÜberlappendToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MagnetartikelAdresseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TSSLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusleisteAnzeigenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlleFensterSchließenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoÜberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class

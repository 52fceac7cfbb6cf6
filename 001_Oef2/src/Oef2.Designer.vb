Partial Class Oef2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    Friend WithEvents MenuItemKader As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemBlauw As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemGroen As System.Windows.Forms.MenuItem
    Friend WithEvents lblTestGUI As System.Windows.Forms.Label
    Friend WithEvents chkKader As System.Windows.Forms.CheckBox
    Friend WithEvents MenuItemVoorgrond As System.Windows.Forms.MenuItem
    Friend WithEvents gbAchtergrondkleur As System.Windows.Forms.GroupBox
    Friend WithEvents gbVoorgrondkleur As System.Windows.Forms.GroupBox
    Friend WithEvents MenuItemGeel As System.Windows.Forms.MenuItem
    Friend WithEvents btnWit As System.Windows.Forms.RadioButton
    Friend WithEvents btnGeel As System.Windows.Forms.RadioButton
    Friend WithEvents MenuItemAchtergrond As System.Windows.Forms.MenuItem
    Friend WithEvents btnGroen As System.Windows.Forms.RadioButton
    Friend WithEvents MenuItemWit As System.Windows.Forms.MenuItem
    Friend WithEvents btnBlauw As System.Windows.Forms.RadioButton
    Friend WithEvents MenuItemOpmaak As System.Windows.Forms.MenuItem
    Friend WithEvents MainHoofdMenu As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItemAfsluiten As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemBestand As System.Windows.Forms.MenuItem

    Private Sub InitializeComponent()
        Me.lblTestGUI = New System.Windows.Forms.Label
        Me.chkKader = New System.Windows.Forms.CheckBox
        Me.gbAchtergrondkleur = New System.Windows.Forms.GroupBox
        Me.gbVoorgrondkleur = New System.Windows.Forms.GroupBox
        Me.btnWit = New System.Windows.Forms.RadioButton
        Me.btnGeel = New System.Windows.Forms.RadioButton
        Me.btnGroen = New System.Windows.Forms.RadioButton
        Me.btnBlauw = New System.Windows.Forms.RadioButton
        Me.MainHoofdMenu = New System.Windows.Forms.MainMenu
        Me.MenuItemBestand = New System.Windows.Forms.MenuItem
        Me.MenuItemAfsluiten = New System.Windows.Forms.MenuItem
        Me.MenuItemOpmaak = New System.Windows.Forms.MenuItem
        Me.MenuItemAchtergrond = New System.Windows.Forms.MenuItem
        Me.MenuItemWit = New System.Windows.Forms.MenuItem
        Me.MenuItemGeel = New System.Windows.Forms.MenuItem
        Me.MenuItemVoorgrond = New System.Windows.Forms.MenuItem
        Me.MenuItemGroen = New System.Windows.Forms.MenuItem
        Me.MenuItemBlauw = New System.Windows.Forms.MenuItem
        Me.MenuItemKader = New System.Windows.Forms.MenuItem
        Me.gbAchtergrondkleur.SuspendLayout()
        Me.gbVoorgrondkleur.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTestGUI
        '
        Me.lblTestGUI.Font = New System.Drawing.Font("Comic Sans MS", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestGUI.Location = New System.Drawing.Point(16, 8)
        Me.lblTestGUI.Name = "lblTestGUI"
        Me.lblTestGUI.Size = New System.Drawing.Size(264, 72)
        Me.lblTestGUI.TabIndex = 0
        Me.lblTestGUI.Text = "Test GUI"
        Me.lblTestGUI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkKader
        '
        Me.chkKader.Location = New System.Drawing.Point(24, 88)
        Me.chkKader.Name = "chkKader"
        Me.chkKader.Size = New System.Drawing.Size(120, 24)
        Me.chkKader.TabIndex = 1
        Me.chkKader.Text = "Kader"
        '
        'gbAchtergrondkleur
        '
        Me.gbAchtergrondkleur.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnGeel, Me.btnWit})
        Me.gbAchtergrondkleur.Location = New System.Drawing.Point(8, 120)
        Me.gbAchtergrondkleur.Name = "gbAchtergrondkleur"
        Me.gbAchtergrondkleur.Size = New System.Drawing.Size(136, 120)
        Me.gbAchtergrondkleur.TabIndex = 2
        Me.gbAchtergrondkleur.TabStop = False
        Me.gbAchtergrondkleur.Text = "Achtergrondkleur"
        '
        'gbVoorgrondkleur
        '
        Me.gbVoorgrondkleur.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnBlauw, Me.btnGroen})
        Me.gbVoorgrondkleur.Location = New System.Drawing.Point(152, 120)
        Me.gbVoorgrondkleur.Name = "gbVoorgrondkleur"
        Me.gbVoorgrondkleur.Size = New System.Drawing.Size(136, 120)
        Me.gbVoorgrondkleur.TabIndex = 3
        Me.gbVoorgrondkleur.TabStop = False
        Me.gbVoorgrondkleur.Text = "Voorgrondkleur"
        '
        'btnWit
        '
        Me.btnWit.Location = New System.Drawing.Point(16, 40)
        Me.btnWit.Name = "btnWit"
        Me.btnWit.Size = New System.Drawing.Size(96, 16)
        Me.btnWit.TabIndex = 0
        Me.btnWit.Text = "Wit"
        '
        'btnGeel
        '
        Me.btnGeel.Location = New System.Drawing.Point(16, 80)
        Me.btnGeel.Name = "btnGeel"
        Me.btnGeel.Size = New System.Drawing.Size(88, 16)
        Me.btnGeel.TabIndex = 1
        Me.btnGeel.Text = "Geel"
        '
        'btnGroen
        '
        Me.btnGroen.Location = New System.Drawing.Point(16, 40)
        Me.btnGroen.Name = "btnGroen"
        Me.btnGroen.Size = New System.Drawing.Size(96, 16)
        Me.btnGroen.TabIndex = 0
        Me.btnGroen.Text = "Groen"
        '
        'btnBlauw
        '
        Me.btnBlauw.Location = New System.Drawing.Point(16, 80)
        Me.btnBlauw.Name = "btnBlauw"
        Me.btnBlauw.Size = New System.Drawing.Size(96, 16)
        Me.btnBlauw.TabIndex = 1
        Me.btnBlauw.Text = "Blauw"
        '
        'MainHoofdMenu
        '
        Me.MainHoofdMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemBestand, Me.MenuItemOpmaak})
        '
        'MenuItemBestand
        '
        Me.MenuItemBestand.Index = 0
        Me.MenuItemBestand.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemAfsluiten})
        Me.MenuItemBestand.Shortcut = System.Windows.Forms.Shortcut.CtrlB
        Me.MenuItemBestand.Text = "&Bestand"
        '
        'MenuItemAfsluiten
        '
        Me.MenuItemAfsluiten.Index = 0
        Me.MenuItemAfsluiten.Shortcut = System.Windows.Forms.Shortcut.CtrlA
        Me.MenuItemAfsluiten.Text = "&Afsluiten"
        '
        'MenuItemOpmaak
        '
        Me.MenuItemOpmaak.Index = 1
        Me.MenuItemOpmaak.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemAchtergrond, Me.MenuItemVoorgrond, Me.MenuItemKader})
        Me.MenuItemOpmaak.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.MenuItemOpmaak.Text = "&Opmaak"
        '
        'MenuItemAchtergrond
        '
        Me.MenuItemAchtergrond.Index = 0
        Me.MenuItemAchtergrond.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemWit, Me.MenuItemGeel})
        Me.MenuItemAchtergrond.Text = "Achtergrond"
        '
        'MenuItemWit
        '
        Me.MenuItemWit.Index = 0
        Me.MenuItemWit.Text = "Wit"
        '
        'MenuItemGeel
        '
        Me.MenuItemGeel.Index = 1
        Me.MenuItemGeel.Text = "Geel"
        '
        'MenuItemVoorgrond
        '
        Me.MenuItemVoorgrond.Index = 1
        Me.MenuItemVoorgrond.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemGroen, Me.MenuItemBlauw})
        Me.MenuItemVoorgrond.Text = "Voorgrond"
        '
        'MenuItemGroen
        '
        Me.MenuItemGroen.Index = 0
        Me.MenuItemGroen.Text = "Groen"
        '
        'MenuItemBlauw
        '
        Me.MenuItemBlauw.Index = 1
        Me.MenuItemBlauw.Text = "Blauw"
        '
        'MenuItemKader
        '
        Me.MenuItemKader.Index = 2
        Me.MenuItemKader.Text = "Kader"
        '
        'Oef2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 254)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.gbVoorgrondkleur, Me.gbAchtergrondkleur, Me.chkKader, Me.lblTestGUI})
        Me.Menu = Me.MainHoofdMenu
        Me.Name = "Oef2"
        Me.Text = "Test GUI"
        Me.gbAchtergrondkleur.ResumeLayout(False)
        Me.gbVoorgrondkleur.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

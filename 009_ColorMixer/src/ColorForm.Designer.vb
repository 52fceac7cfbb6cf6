Partial Public Class ColorForm

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents cmdSluiten As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtRood = New System.Windows.Forms.TextBox
        Me.txtGroen = New System.Windows.Forms.TextBox
        Me.txtBlauw = New System.Windows.Forms.TextBox
        Me.lblRood = New System.Windows.Forms.Label
        Me.lblGroen = New System.Windows.Forms.Label
        Me.lblBlauw = New System.Windows.Forms.Label
        Me.cmdTonen = New System.Windows.Forms.Button
        Me.cmdSluiten = New System.Windows.Forms.Button
        Me.ErrorProviderKleur = New System.Windows.Forms.ErrorProvider
        Me.SuspendLayout()
        '
        'txtRood
        '
        Me.txtRood.Location = New System.Drawing.Point(96, 8)
        Me.txtRood.MaxLength = 3
        Me.txtRood.Name = "txtRood"
        Me.txtRood.Size = New System.Drawing.Size(104, 20)
        Me.txtRood.TabIndex = 0
        Me.txtRood.Text = ""
        '
        'txtGroen
        '
        Me.txtGroen.Location = New System.Drawing.Point(96, 32)
        Me.txtGroen.MaxLength = 3
        Me.txtGroen.Name = "txtGroen"
        Me.txtGroen.Size = New System.Drawing.Size(104, 20)
        Me.txtGroen.TabIndex = 1
        Me.txtGroen.Text = ""
        '
        'txtBlauw
        '
        Me.txtBlauw.Location = New System.Drawing.Point(96, 56)
        Me.txtBlauw.MaxLength = 3
        Me.txtBlauw.Name = "txtBlauw"
        Me.txtBlauw.Size = New System.Drawing.Size(104, 20)
        Me.txtBlauw.TabIndex = 2
        Me.txtBlauw.Text = ""
        '
        'lblRood
        '
        Me.lblRood.BackColor = System.Drawing.SystemColors.Control
        Me.lblRood.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRood.Location = New System.Drawing.Point(8, 8)
        Me.lblRood.Name = "lblRood"
        Me.lblRood.Size = New System.Drawing.Size(40, 16)
        Me.lblRood.TabIndex = 3
        Me.lblRood.Text = "&Rood"
        '
        'lblGroen
        '
        Me.lblGroen.BackColor = System.Drawing.SystemColors.Control
        Me.lblGroen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGroen.Location = New System.Drawing.Point(8, 32)
        Me.lblGroen.Name = "lblGroen"
        Me.lblGroen.Size = New System.Drawing.Size(40, 16)
        Me.lblGroen.TabIndex = 4
        Me.lblGroen.Text = "&Groen"
        '
        'lblBlauw
        '
        Me.lblBlauw.BackColor = System.Drawing.SystemColors.Control
        Me.lblBlauw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBlauw.Location = New System.Drawing.Point(8, 56)
        Me.lblBlauw.Name = "lblBlauw"
        Me.lblBlauw.Size = New System.Drawing.Size(40, 16)
        Me.lblBlauw.TabIndex = 5
        Me.lblBlauw.Text = "&Blauw"
        '
        'cmdTonen
        '
        Me.cmdTonen.Location = New System.Drawing.Point(8, 88)
        Me.cmdTonen.Name = "cmdTonen"
        Me.cmdTonen.Size = New System.Drawing.Size(88, 24)
        Me.cmdTonen.TabIndex = 6
        Me.cmdTonen.Text = "&Kleur Tonen"
        '
        'cmdSluiten
        '
        Me.cmdSluiten.Location = New System.Drawing.Point(104, 88)
        Me.cmdSluiten.Name = "cmdSluiten"
        Me.cmdSluiten.Size = New System.Drawing.Size(96, 24)
        Me.cmdSluiten.TabIndex = 7
        Me.cmdSluiten.Text = "&Sluiten"
        '
        'ErrorProviderKleur
        '
        Me.ErrorProviderKleur.DataMember = Nothing
        '
        'ColorForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(208, 118)
        Me.Controls.Add(Me.cmdSluiten)
        Me.Controls.Add(Me.cmdTonen)
        Me.Controls.Add(Me.lblBlauw)
        Me.Controls.Add(Me.lblGroen)
        Me.Controls.Add(Me.lblRood)
        Me.Controls.Add(Me.txtBlauw)
        Me.Controls.Add(Me.txtGroen)
        Me.Controls.Add(Me.txtRood)
        Me.Name = "ColorForm"
        Me.Text = "Rood Groen Blauw"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ErrorProviderKleur As System.Windows.Forms.ErrorProvider
    Friend WithEvents cmdTonen As System.Windows.Forms.Button
    Friend WithEvents lblBlauw As System.Windows.Forms.Label
    Friend WithEvents txtRood As System.Windows.Forms.TextBox
    Friend WithEvents lblGroen As System.Windows.Forms.Label
    Friend WithEvents txtGroen As System.Windows.Forms.TextBox
    Friend WithEvents txtBlauw As System.Windows.Forms.TextBox
    Friend WithEvents lblRood As System.Windows.Forms.Label
End Class

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

	Friend WithEvents lblBef As System.Windows.Forms.Label
	Friend WithEvents lblEuro As System.Windows.Forms.Label
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents txtBef As System.Windows.Forms.TextBox
    Friend WithEvents txtEuro As System.Windows.Forms.TextBox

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
	Private Sub InitializeComponent()
		Me.lblEuro = New System.Windows.Forms.Label
		Me.lblBef = New System.Windows.Forms.Label
		Me.txtEuro = New System.Windows.Forms.TextBox
		Me.txtBef = New System.Windows.Forms.TextBox
		Me.cmdOk = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'lblEuro
		'
		Me.lblEuro.Location = New System.Drawing.Point(16, 48)
		Me.lblEuro.Name = "lblEuro"
		Me.lblEuro.Size = New System.Drawing.Size(32, 16)
		Me.lblEuro.TabIndex = 0
		Me.lblEuro.Text = "Euro:"
		'
		'lblBef
		'
		Me.lblBef.Location = New System.Drawing.Point(8, 160)
		Me.lblBef.Name = "lblBef"
		Me.lblBef.Size = New System.Drawing.Size(32, 16)
		Me.lblBef.TabIndex = 1
		Me.lblBef.Text = "BEF:"
		'
		'txtEuro
		'
		Me.txtEuro.Location = New System.Drawing.Point(64, 48)
		Me.txtEuro.Name = "txtEuro"
		Me.txtEuro.Size = New System.Drawing.Size(56, 20)
		Me.txtEuro.TabIndex = 2
		Me.txtEuro.Text = "0"
		Me.txtEuro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtBef
		'
		Me.txtBef.Location = New System.Drawing.Point(64, 160)
		Me.txtBef.Name = "txtBef"
		Me.txtBef.Size = New System.Drawing.Size(56, 20)
		Me.txtBef.TabIndex = 3
		Me.txtBef.Text = "0"
		Me.txtBef.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'cmdOk
		'
		Me.cmdOk.Location = New System.Drawing.Point(64, 96)
		Me.cmdOk.Name = "cmdOk"
		Me.cmdOk.Size = New System.Drawing.Size(56, 32)
		Me.cmdOk.TabIndex = 4
		Me.cmdOk.Text = "OK!"
		'
		'Form1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(160, 206)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdOk, Me.txtBef, Me.txtEuro, Me.lblBef, Me.lblEuro})
		Me.Name = "Form1"
		Me.Text = "Form1"
		Me.ResumeLayout(False)

	End Sub

End Class

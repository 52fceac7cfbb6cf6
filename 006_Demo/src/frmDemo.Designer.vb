Partial Class frmDemo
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblWelkom As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents picAfbeelding As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblWelkom = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.picAfbeelding = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'lblWelkom
        '
        Me.lblWelkom.Location = New System.Drawing.Point(24, 24)
        Me.lblWelkom.Name = "lblWelkom"
        Me.lblWelkom.Size = New System.Drawing.Size(240, 24)
        Me.lblWelkom.TabIndex = 0
        Me.lblWelkom.Text = "Welkom!"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(24, 64)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        'picAfbeelding
        '
        Me.picAfbeelding.Location = New System.Drawing.Point(136, 64)
        Me.picAfbeelding.Name = "picAfbeelding"
        Me.picAfbeelding.Size = New System.Drawing.Size(128, 128)
        Me.picAfbeelding.TabIndex = 2
        Me.picAfbeelding.TabStop = False
        '
        'frmDemo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(288, 216)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.picAfbeelding, Me.btnOK, Me.lblWelkom})
        Me.Name = "frmDemo"
        Me.Text = "Demo"
        Me.ResumeLayout(False)

    End Sub
End Class

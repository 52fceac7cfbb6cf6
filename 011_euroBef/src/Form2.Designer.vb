Partial Public Class Form2
    Inherits euroBef.Form1

    Friend WithEvents txtFrf As System.Windows.Forms.TextBox
    Friend WithEvents lblNeg As System.Windows.Forms.Label
    Friend WithEvents txtNeg As System.Windows.Forms.TextBox
    Friend WithEvents lblFrF As System.Windows.Forms.Label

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
        Me.lblFrF = New System.Windows.Forms.Label
        Me.lblNeg = New System.Windows.Forms.Label
        Me.txtNeg = New System.Windows.Forms.TextBox
        Me.txtFrf = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblFrF
        '
        Me.lblFrF.Location = New System.Drawing.Point(8, 240)
        Me.lblFrF.Name = "lblFrF"
        Me.lblFrF.Size = New System.Drawing.Size(40, 16)
        Me.lblFrF.TabIndex = 5
        Me.lblFrF.Text = "FrF:"
        '
        'lblNeg
        '
        Me.lblNeg.Location = New System.Drawing.Point(8, 200)
        Me.lblNeg.Name = "lblNeg"
        Me.lblNeg.Size = New System.Drawing.Size(40, 16)
        Me.lblNeg.TabIndex = 6
        Me.lblNeg.Text = "Neg:"
        '
        'txtNeg
        '
        Me.txtNeg.Location = New System.Drawing.Point(64, 200)
        Me.txtNeg.Name = "txtNeg"
        Me.txtNeg.Size = New System.Drawing.Size(56, 20)
        Me.txtNeg.TabIndex = 7
        Me.txtNeg.Text = ""
        '
        'txtFrf
        '
        Me.txtFrf.Location = New System.Drawing.Point(64, 240)
        Me.txtFrf.Name = "txtFrf"
        Me.txtFrf.Size = New System.Drawing.Size(56, 20)
        Me.txtFrf.TabIndex = 8
        Me.txtFrf.Text = ""
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(144, 294)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtFrf, Me.txtNeg, Me.lblNeg, Me.lblFrF})
        Me.Name = "Form2"
        Me.ResumeLayout(False)

    End Sub

End Class

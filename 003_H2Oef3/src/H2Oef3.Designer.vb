Partial Class H2Oef3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtHours As System.Windows.Forms.TextBox
    Friend WithEvents cmdCalculate As System.Windows.Forms.Button
    Friend WithEvents lblWage As System.Windows.Forms.Label
    Friend WithEvents txtWage As System.Windows.Forms.TextBox
    Friend WithEvents lblHours As System.Windows.Forms.Label
    Friend WithEvents lblEarning As System.Windows.Forms.Label
    Friend WithEvents lblEarningResult As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblWage = New System.Windows.Forms.Label
        Me.lblHours = New System.Windows.Forms.Label
        Me.lblEarning = New System.Windows.Forms.Label
        Me.lblEarningResult = New System.Windows.Forms.Label
        Me.cmdCalculate = New System.Windows.Forms.Button
        Me.txtWage = New System.Windows.Forms.TextBox
        Me.txtHours = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblWage
        '
        Me.lblWage.Location = New System.Drawing.Point(24, 24)
        Me.lblWage.Name = "lblWage"
        Me.lblWage.Size = New System.Drawing.Size(72, 16)
        Me.lblWage.TabIndex = 0
        Me.lblWage.Text = "Wage"
        '
        'lblHours
        '
        Me.lblHours.Location = New System.Drawing.Point(24, 48)
        Me.lblHours.Name = "lblHours"
        Me.lblHours.Size = New System.Drawing.Size(72, 16)
        Me.lblHours.TabIndex = 1
        Me.lblHours.Text = "Hours"
        '
        'lblEarning
        '
        Me.lblEarning.Location = New System.Drawing.Point(24, 88)
        Me.lblEarning.Name = "lblEarning"
        Me.lblEarning.Size = New System.Drawing.Size(72, 16)
        Me.lblEarning.TabIndex = 2
        Me.lblEarning.Text = "Earning"
        '
        'lblEarningResult
        '
        Me.lblEarningResult.Location = New System.Drawing.Point(176, 88)
        Me.lblEarningResult.Name = "lblEarningResult"
        Me.lblEarningResult.Size = New System.Drawing.Size(88, 16)
        Me.lblEarningResult.TabIndex = 3
        '
        'cmdCalculate
        '
        Me.cmdCalculate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCalculate.Location = New System.Drawing.Point(24, 120)
        Me.cmdCalculate.Name = "cmdCalculate"
        Me.cmdCalculate.Size = New System.Drawing.Size(240, 112)
        Me.cmdCalculate.TabIndex = 4
        Me.cmdCalculate.Text = "Calculate"
        '
        'txtWage
        '
        Me.txtWage.Location = New System.Drawing.Point(176, 16)
        Me.txtWage.Name = "txtWage"
        Me.txtWage.Size = New System.Drawing.Size(88, 20)
        Me.txtWage.TabIndex = 5
        Me.txtWage.Text = ""
        '
        'txtHours
        '
        Me.txtHours.Location = New System.Drawing.Point(176, 48)
        Me.txtHours.Name = "txtHours"
        Me.txtHours.Size = New System.Drawing.Size(88, 20)
        Me.txtHours.TabIndex = 6
        Me.txtHours.Text = ""
        '
        'H2Oef3
        '
        Me.AcceptButton = Me.cmdCalculate
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(288, 266)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtHours, Me.txtWage, Me.cmdCalculate, Me.lblEarningResult, Me.lblEarning, Me.lblHours, Me.lblWage})
        Me.Name = "H2Oef3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "H2Oef3"
        Me.ResumeLayout(False)

    End Sub
End Class

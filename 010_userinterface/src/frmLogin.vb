' Login form that starts the application from Main; its OK button is enabled only while both the
' name and password boxes hold text, OK echoes both entries in a message box, and Cancel shows a
' goodbye message and exits.
Partial Public Class frmLogin

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Application.Run shows the form and blocks until it closes or Application.Exit is called.
    ''' </summary>
    Shared Sub Main()
        Application.Run(New frmLogin)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        MessageBox.Show("user Name =" + txtNaam.Text + ", Password =" + txtPassword.Text)

    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        MessageBox.Show("bye bye")
        Application.Exit()

    End Sub


    Private Sub txtNaam_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNaam.TextChanged

        ' For example, name "a" with an empty password leaves OK disabled, and any text in both
        ' boxes enables it.
        If txtNaam.Text <> "" And txtPassword.Text <> "" Then
            btnOK.Enabled = True
        Else
            btnOK.Enabled = False
        End If

    End Sub

    Private Sub txtPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged
        ' Reuses the name handler, so an edit in either box re-checks the same rule.
        txtNaam_TextChanged(sender, e)
    End Sub
End Class

Partial Public Class ColorForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    <STAThread()> Shared Sub Main()
        System.Windows.Forms.Application.Run(New ColorForm)
    End Sub

    Public Sub txtAlgemeen_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBlauw.Validating, txtGroen.Validating, txtRood.Validating
        Dim txt As TextBox = CType(sender, TextBox)
        Try
            Dim B As Byte
            ' Implicit conversion to Byte throws on empty, non-numeric or out-of-range text such
            ' as 256, and the catch flags it.
            B = txt.Text
            ErrorProviderKleur.SetError(txt, "")
        Catch ex As Exception
            ErrorProviderKleur.SetError(txt, "tik een getal tussen 0 en 255")
            ' Cancelling keeps focus in the box until the value is corrected.
            e.Cancel = True
        End Try
    End Sub

    Private Sub cmdTonen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTonen.Click
        ' ValidateChildren flags each box that holds no value from 0 to 255; only when none is
        ' flagged are the three converted.
        If ValidateChildren() Then
            BackColor = Color.FromArgb(CType(txtRood.Text, Byte), CType(txtGroen.Text, Byte), CType(txtBlauw.Text, Byte))
        End If
    End Sub

    Private Sub cmdSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSluiten.Click
        Me.Close()
    End Sub

    Private Sub rgb_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub rgb_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Display a Message asking if you really want to close
        If MessageBox.Show("wilt u afsluiten", "sluiten", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            ' Also reached from cmdSluiten, since Close raises this event.
            e.Cancel = True
        End If
    End Sub
End Class

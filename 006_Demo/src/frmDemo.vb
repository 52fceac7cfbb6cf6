Public Class frmDemo
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for COM features such as clipboard and
    ''' common dialogs.
    ''' </summary>
    <System.STAThread()> Public Shared Sub Main()

        ' Blocks until this form closes, which then ends the program.
        Application.Run(New frmDemo())
    End Sub
#End Region

    Private Sub frmDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        lblWelkom.Text = "Tetten!"
    End Sub

End Class

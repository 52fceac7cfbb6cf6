Public Class Form1

	Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1())
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Overridable Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click

        Dim euro As Decimal
        Dim bef As Decimal

		' Val reads only the leading number, so "abc" gives 0 and "2,5" gives 2.
		euro = Val(txtEuro.Text)
        ' Example: 10 euro gives 403.399 BEF.
        bef = euro * 40.3399
        txtBef.Text = bef.ToString()

    End Sub

End Class

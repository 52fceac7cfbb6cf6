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

        Dim temp As Decimal
        Dim neg As Decimal

		' Val reads only the leading number, so "abc" gives 0 and "2,5" gives 2.
		temp = Val(txtEuro.Text)
		neg = Val(txtEuro.Text)
        ' Example: 10 euro gives 403.399 BEF.
        neg = temp * 40.3399
        txtBef.Text = neg.ToString()

    End Sub

End Class

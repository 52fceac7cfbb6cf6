' Computes pay on button click as the hourly wage for up to 40 hours plus 1.5 times the wage for
' each hour beyond that, and shows it as currency.
Option Strict Off
Option Explicit On
Public Class H2Oef3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    <STAThread()> Public Shared Sub Main()
        Application.Run(New H2Oef3)
    End Sub

    Private Sub cmdCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalculate.Click
        ' Val yields 0 for text with no leading number.
        Dim contHours As Double = Val(txtHours.Text)
        Dim contEarning As Decimal
        Dim contWage As Decimal = Val(txtWage.Text)
        If contHours <= 40 Then
            contEarning = contWage * contHours
        Else
            ' Example: 45 hours at 10 gives 400 + 5 * 15 = 475.
            contEarning = (contWage * 40) + (contHours - 40) * (1.5 * contWage)
        End If
        lblEarningResult.Text = String.Format("{0:C}", contEarning)
    End Sub
End Class

Imports System.Math
Public Class Form2

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' The base Handles clause already routes each click to this override.
    ''' </summary>
    Public Overrides Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Shows BEF; Neg and FrF below read the box with Val as it does.
        MyBase.cmdOk_Click(sender, e)

        'Calculate Neg
        txtNeg.Text = CStr(Val(txtEuro.Text) * 2.20371)

        'Calculate FrF
        txtFrf.Text = CStr(Val(txtEuro.Text) * 6.55957)

    End Sub
End Class

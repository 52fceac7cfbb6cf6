' Loads the Brouwers rows into a dataset through an OLE DB data adapter and steps through them
' with first, previous, next and last buttons via the form's BindingContext. The record label is
' rebuilt whenever txtBrouwer's text changes.
Imports System.Data.OleDb


Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    <System.STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1())
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub lblBrouwers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBrouwers.Click

    End Sub

    Private Sub cmdGegOphalen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGegOphalen.Click
        ' Clearing first stops a repeated fetch from adding rows on top of those already loaded.
        Me.DsBrouwers1.Clear()
        Me.daBrouwers.Fill(Me.DsBrouwers1)
    End Sub

    Private Sub cmdEerste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEerste.Click
        BindingContext(Me.DsBrouwers1, "Brouwers").Position = 0
    End Sub

    Private Sub cmdVolgende_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVolgende.Click
        ' The currency manager clamps Position, so pressing next on the last row leaves it there.
        BindingContext(Me.DsBrouwers1, "Brouwers").Position += 1
    End Sub

    Private Sub cmdVorige_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVorige.Click
        BindingContext(Me.DsBrouwers1, "Brouwers").Position -= 1
    End Sub

    Private Sub cmdLaatste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLaatste.Click
        ' Count is one past the last index and gets clamped, so with 5 rows the position becomes
        ' 4.
        BindingContext(Me.DsBrouwers1, "Brouwers").Position = BindingContext(Me.DsBrouwers1, "Brouwers").Count()
    End Sub

    Private Sub lblPositie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRecord.Click

    End Sub

    Private Sub txtBrouwer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBrouwer.TextChanged
        ' Position is zero-based and + binds tighter than &, so the first of 5 rows shows "Record
        ' 1 van 5".
        lblRecord.Text = "Record " & BindingContext(Me.DsBrouwers1, "Brouwers").Position + 1 & " van " & BindingContext(Me.DsBrouwers1, "Brouwers").Count
    End Sub
End Class

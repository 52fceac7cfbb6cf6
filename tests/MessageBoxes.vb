Imports System.Reflection

' Under Mono a message box is an open form: a timer on the test's own thread reads each one that the
' code under test shows, and closes it with the button that a user would click.
Module MessageBoxes
    Function Answer(ByVal action As Action, Optional ByVal button As String = "OK") As List(Of String)
        Dim shown As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing AndAlso answered.Add(box) Then
                        shown.Add(box.Text & ": " & CStr(text.GetValue(box)))
                        CType(box.Controls.Cast(Of Control)().First(Function(c) c.Text.Replace("&", "") = button), Button).PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return shown
    End Function
End Module

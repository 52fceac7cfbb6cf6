' Computes the square root of 9 and shows the result, 3, in a message box.
Imports System.Windows.Forms

Module modSquareRoot
Sub Main()
Dim dblResult As Double

dblResult = Math.Sqrt(9)
MessageBox.Show("the square root of 9 is: " & dblResult, "the square root of 9")
End Sub
End Module

''' <summary>
''' Computes a 1000 deposit's balance at 5% yearly compound interest for years 1 to 10, and shows
''' the results as a tab-separated table in a message box.
''' </summary>
Module ModInterestberekening

    Sub Main()
        Dim amount As Decimal
        Dim principal As Decimal = 1000.0
        Dim rate As Double = 0.05
        Dim i As Integer
        Dim output As String

        output = "Year" & ControlChars.Tab & _
        "Amount on deposit" & ControlChars.CrLf


        For i = 1 To 10
            ' Year 2 gives 1000 × 1.05² = 1102.50; the Double result is converted to Decimal on
            ' assignment.
            amount = principal * (1.0 + rate) ^ i
            output &= i & ControlChars.Tab & _
               String.Format("{0:C}", amount) & ControlChars.CrLf
        Next

        MessageBox.Show(output, "Compound Interest", _
           MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub


End Module

Module ModEnterGrades
    Sub Main()
        Dim grade As Integer = 0   ' Create integer variable to store grade
        Dim countA As Integer         ' All integer variables set to zero
        Dim countB As Integer
        Dim countC As Integer
        Dim countD As Integer
        Dim countF As Integer
        countA = 0    ' Set all totals to 0
        countB = 0
        countC = 0
        countD = 0
        countF = 0
        Console.Write("Enter a grade, -1 to quit: ") ' Prompt for grade
        ' The string converts implicitly to Integer, so empty or non-numeric input throws and ends
        ' the program.
        grade = Console.ReadLine()
        ' -1 only stops input and is never counted; entering it first prints every total as zero.
        Do While (grade <> -1)   ' While the grade entered is not -1
            Select Case grade    ' Case statement to determine grade and letter grade
                Case 100
                    Console.WriteLine("Perfect Score!" & vbCrLf & "Letter grade: A" & vbCrLf)
                    countA = countA + 1   ' If 100, count as A
                Case 90 To 99
                    Console.WriteLine("Letter Grade: A" & vbCrLf)
                    countA = countA + 1   ' If between 90 and 99 count as A
                Case 80 To 89
                    Console.WriteLine("Letter Grade: B" & vbCrLf)
                    countB = countB + 1   ' If between 80 and 89 count as B
                Case 70 To 79
                    Console.WriteLine("Letter Grade: C" & vbCrLf)
                    countC = countC + 1   ' If between 70 and 79 count as C
                Case 60 To 69
                    Console.WriteLine("Letter Grade: D" & vbCrLf)
                    countD = countD + 1    ' If between 60 and 69 count as D
                Case 0 To 59
                    Console.WriteLine("Letter Grade: F" & vbCrLf)
                    countF = countF + 1   ' If between 0 and 59 count as F
                ' Reached for negatives other than -1 and scores above 100; nothing is counted.
                Case Else
                    Console.WriteLine("Invalid Input. Please enter a valid grade." & vbCrLf)
            End Select

            Console.Write("Enter a grade, -1 to quit: ")
            grade = Console.ReadLine() ' Do loop until user enters -1
        Loop
        ' Display totals for each letter grade
        Console.WriteLine(vbCrLf + "Totals for each letter grade are: " + vbCrLf + "A: " + CStr(countA) + vbCrLf + "B: " + CStr(countB) + vbCrLf + "C: " + CStr(countC) + vbCrLf + "D: " + CStr(countD) + vbCrLf + "F: " + CStr(countF))

    End Sub
End Module

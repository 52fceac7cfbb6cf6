Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The Sub Main programs, run through their own entry point.
Public Class ModuleTests
    ''' <summary>
    ''' Loads the program's assembly by its simple name and invokes the entry point with no
    ''' arguments, which fits a Sub Main without parameters; anything it throws arrives wrapped in
    ''' TargetInvocationException.
    ''' </summary>
    Private Shared Sub Run(ByVal program As String)
        Assembly.Load(program).EntryPoint.Invoke(Nothing, Nothing)
    End Sub

    <Fact>
    Public Sub IntrestberekeningListsTenYears()
        Dim shown = Answer(Sub() Run("intrestberekening"))
        Assert.Single(shown)
        Assert.StartsWith("Compound Interest: Year", shown(0))
        ' Rows are split by vbCrLf and columns by a tab; wrapping the year in vbCrLf keeps "2"
        ' from matching inside "12".
        Assert.Contains(vbCrLf & "2" & vbTab & String.Format("{0:C}", 1102.5D) & vbCrLf, shown(0))
        Assert.Contains(vbCrLf & "10" & vbTab, shown(0))
        Assert.DoesNotContain(vbCrLf & "11" & vbTab, shown(0))
    End Sub

    <Fact>
    Public Sub OefConsoleShowsSquareRoot()
        Assert.Equal({"the square root of 9: the square root of 9 is: 3"}, Answer(Sub() Run("OefConsole")))
    End Sub

    <Fact>
    Public Sub RekeningShowsAccountsAndDeposit()
        Dim shown = Answer(Sub() Run("rekening"))
        Assert.Single(shown)
        Assert.StartsWith("rekening: rekening: " & vbCrLf & "-----------------" & vbCrLf & "nummer: 1" & vbCrLf & "saldo: 500" & vbCrLf, shown(0))
        ' The current and savings accounts show their own number, balance and date.
        Dim own = "-----------------" & vbCrLf & "nummer: 0" & vbCrLf & "saldo: 0" & vbCrLf & "creatiedatum: " & Date.Today & vbCrLf
        Assert.Contains("zichtrekening:" & vbCrLf & own & "Maximum krediet: 200", shown(0))
        Assert.Contains("spaarrekening:" & vbCrLf & own & "intrest: 6", shown(0))
        Assert.EndsWith("na het sorten: " & vbCrLf & "-----------------" & vbCrLf & "saldo: 1000", shown(0))
    End Sub

    Private Shared Function Grades(ByVal input As String) As String
        ' Swaps the console's input and output for one run and restores both in Finally, so a
        ' program that throws does not leave later tests reading this input.
        Dim oldIn = Console.In, oldOut = Console.Out
        Dim output As New StringWriter()
        Console.SetIn(New StringReader(input))
        Console.SetOut(output)
        Try
            Run("EnterGrades")
        Finally
            Console.SetIn(oldIn)
            Console.SetOut(oldOut)
        End Try
        Return output.ToString()
    End Function

    <Fact>
    Public Sub EnterGradesGivesLettersAndTotals()
        ' Traced: 100 and 95 are A, 85 B, 75 C, 65 D, 0 and 5 F, while 101 and -2 are rejected; -1
        ' ends the input, matching the totals and the two error messages below.
        Dim output = Grades(String.Join(vbLf, "100", "95", "85", "75", "65", "0", "5", "101", "-2", "-1", ""))
        Assert.Contains("Perfect Score!" & vbCrLf & "Letter grade: A", output)
        ' Splitting on the message gives one piece more than it occurs.
        Assert.Equal(2, output.Split({"Invalid Input. Please enter a valid grade."}, StringSplitOptions.None).Length - 1)
        Assert.EndsWith("Totals for each letter grade are: " & vbCrLf & "A: 2" & vbCrLf & "B: 1" & vbCrLf & "C: 1" & vbCrLf & "D: 1" & vbCrLf & "F: 2" & Environment.NewLine, output)
    End Sub

    <Fact>
    Public Sub EnterGradesEndsOnNonNumericInput()
        ' The InvalidCastException from a non-numeric line comes out as the inner exception of the
        ' reflection call.
        Dim e = Assert.Throws(Of TargetInvocationException)(Sub() Grades("abc" & vbLf))
        Assert.IsType(Of InvalidCastException)(e.InnerException)
    End Sub
End Class

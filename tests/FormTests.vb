Imports System.Drawing
Imports System.Reflection

' The forms that a Sub Main starts with Application.Run(New form), created the same way.
Public Class FormTests
    ''' <summary>
    ''' Creates the form as Application.Run(New form) would and shows it, so its Load handler has
    ''' run and its controls exist before a test reads or sets them; the New constraint lets one
    ''' helper serve every form type.
    ''' </summary>
    Private Shared Function Start(Of T As {Form, New})() As T
        Dim form As New T()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Looks only among the form's top-level controls by name, so a button inside a container is
    ''' not found; a missing name gives Nothing and the click then throws.
    ''' </summary>
    Private Shared Sub Click(ByVal form As Form, ByVal name As String)
        CType(form.Controls(name), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub H2Oef3EarningsWithOvertime()
        Dim form = Start(Of H2Oef3.H2Oef3)()
        ' Each call fills both boxes, clicks Calculate and reads the result label back, so the
        ' asserts below run one after another on the same form.
        Dim earnings As Func(Of String, String, String) =
            Function(wage, hours)
                form.Controls("txtWage").Text = wage
                form.Controls("txtHours").Text = hours
                Click(form, "cmdCalculate")
                Return form.Controls("lblEarningResult").Text
            End Function
        ' Expected texts use the current culture's currency format; 40 hours at 10 give 400, and
        ' 45 hours give 475, which is 400 plus the 5 hours past 40 at 15 each.
        Assert.Equal(String.Format("{0:C}", 400D), earnings("10", "40"))
        Assert.Equal(String.Format("{0:C}", 475D), earnings("10", "45"))
        ' An empty wage gives a zero amount rather than an exception.
        Assert.Equal(String.Format("{0:C}", 0D), earnings("", "45"))
        form.Close()
    End Sub

    <Fact>
    Public Sub DemoOkGreets()
        Dim form = Start(Of Demo.frmDemo)()
        Click(form, "btnOK")
        Assert.Equal("Tetten!", form.Controls("lblWelkom").Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub BrouwersLoadAndMoveClamped()
        ' The form loads four brewers through the OleDb data adapter; each step clicks a
        ' navigation button and reads the record label and three bound boxes.
        Dim form = Start(Of eersteOefening.Form1)()
        Dim shows As Func(Of String, String) =
            Function(button)
                Click(form, button)
                Return form.Controls("lblRecord").Text & ": " & form.Controls("txtBrouwer").Text & ", " & form.Controls("txtNaam").Text & ", " & form.Controls("txtGemeente").Text
            End Function
        Assert.Equal("Record 1 van 4: 1, Brouwerij De Eik, Leuven", shows("cmdGegOphalen"))
        Assert.Equal("Record 2 van 4: 2, Brouwerij Het Anker, Antwerpen", shows("cmdVolgende"))
        Assert.Equal("Record 1 van 4: 1, Brouwerij De Eik, Leuven", shows("cmdVorige"))
        ' A second Vorige on record 1 stays on record 1: moving before the first row is clamped,
        ' not wrapped round.
        Assert.Equal("Record 1 van 4: 1, Brouwerij De Eik, Leuven", shows("cmdVorige"))
        Assert.Equal("Record 4 van 4: 4, Brouwerij Sint-Jan, Leuven", shows("cmdLaatste"))
        ' Volgende on the last record stays there, the same clamp at the other end.
        Assert.Equal("Record 4 van 4: 4, Brouwerij Sint-Jan, Leuven", shows("cmdVolgende"))
        Assert.Equal("Record 1 van 4: 1, Brouwerij De Eik, Leuven", shows("cmdEerste"))
        Click(form, "cmdLaatste")
        ' Loading again after jumping to the last record shows record 1, so a reload resets the
        ' position.
        Assert.Equal("Record 1 van 4: 1, Brouwerij De Eik, Leuven", shows("cmdGegOphalen"))
        form.Close()
    End Sub

    ''' <summary>
    ''' Puts 255, 0 and 0 in the three boxes, so every colour test starts from values that pass
    ''' validation.
    ''' </summary>
    Private Shared Function ColorMixer() As ColorMixer.ColorForm
        Dim form = Start(Of ColorMixer.ColorForm)()
        form.Controls("txtRood").Text = "255"
        form.Controls("txtGroen").Text = "0"
        form.Controls("txtBlauw").Text = "0"
        Return form
    End Function

    Private Shared Sub CloseColorMixer(ByVal form As Form)
        ' Closing this form shows a confirmation box; Answer clicks Yes so the close goes through
        ' instead of hanging on the box.
        Answer(Sub() form.Close(), "Yes")
    End Sub

    <Fact>
    Public Sub ColorMixerShowsColour()
        Dim form = ColorMixer()
        Dim before = form.BackColor
        form.Controls("txtBlauw").Text = ""
        Click(form, "cmdTonen")
        ' With an empty blue box the back colour is left as it was.
        Assert.Equal(before, form.BackColor)
        form.Controls("txtBlauw").Text = "0"
        Click(form, "cmdTonen")
        ' Compared through ToArgb because a colour built from components does not equal the named
        ' Color.Red, even with the same channels.
        Assert.Equal(Color.Red.ToArgb(), form.BackColor.ToArgb())
        CloseColorMixer(form)
    End Sub

    <Fact>
    Public Sub ColorMixerFlagsBoxesOutOfRange()
        Dim form = ColorMixer()
        ' ErrorProviderKleur is a non-public instance property of the form, so it is read by
        ' reflection.
        Dim errors = CType(form.GetType().GetProperty("ErrorProviderKleur", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), ErrorProvider)
        Dim groen = form.Controls("txtGroen")
        Assert.True(form.ValidateChildren())
        Assert.Equal("", errors.GetError(groen))
        ' Both 256, one past the top, and an empty box fail with the same message.
        For Each wrong In {"256", ""}
            groen.Text = wrong
            Assert.False(form.ValidateChildren())
            Assert.Equal("tik een getal tussen 0 en 255", errors.GetError(groen))
        Next
        groen.Text = "128"
        ' A valid value again clears the error text instead of leaving the old one.
        Assert.True(form.ValidateChildren())
        Assert.Equal("", errors.GetError(groen))
        CloseColorMixer(form)
    End Sub

    <Fact>
    Public Sub ColorMixerAsksBeforeClosing()
        Dim form = ColorMixer()
        ' Answer returns each box's caption and text; No keeps the form open, Yes disposes it, so
        ' this test needs no Close.
        Assert.Equal({"sluiten: wilt u afsluiten"}, Answer(Sub() Click(form, "cmdSluiten"), "No"))
        Assert.False(form.IsDisposed)
        Assert.True(form.Visible)
        Assert.Equal({"sluiten: wilt u afsluiten"}, Answer(Sub() Click(form, "cmdSluiten"), "Yes"))
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub LoginOkOnlyWithNameAndPassword()
        Dim form = Start(Of userinterface.frmLogin)()
        Dim ok = form.Controls("btnOK")
        Assert.False(ok.Enabled)
        form.Controls("txtNaam").Text = "jan"
        Assert.False(ok.Enabled)
        form.Controls("txtPassword").Text = "geheim"
        Assert.True(ok.Enabled)
        ' The box has an empty caption, hence the leading ": ".
        Assert.Equal({": user Name =jan, Password =geheim"}, Answer(Sub() Click(form, "btnOK")))
        form.Controls("txtNaam").Text = ""
        Assert.False(ok.Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub LoginCancelSaysByeBye()
        Dim form = Start(Of userinterface.frmLogin)()
        Assert.Equal({": bye bye"}, Answer(Sub() Click(form, "btnCancel")))
        Assert.True(form.IsDisposed)
        ' Application.Exit also posts the quit message that would end a program's loop: the tests
        ' go on, so it is taken off the queue here.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub EuroBefStartsForm2AndConverts()
        ' The form type is the declaring type of the assembly's entry point, so the test starts
        ' whatever class the project starts with; Activator needs its parameterless constructor.
        Dim form = CType(Activator.CreateInstance(GetType(euroBef.Form2).Assembly.EntryPoint.DeclaringType), Form)
        form.Show()
        form.Controls("txtEuro").Text = "10"
        Click(form, "cmdOk")
        ' Expected texts go through ToString and CStr in the current culture, so the decimal
        ' separator matches the one the form writes.
        Assert.Equal(403.399D.ToString(), form.Controls("txtBef").Text)
        Assert.Equal(CStr(22.0371), form.Controls("txtNeg").Text)
        Assert.Equal(CStr(65.5957), form.Controls("txtFrf").Text)
        form.Controls("txtEuro").Text = ""
        Click(form, "cmdOk")
        ' An empty euro box puts "0" in all three result boxes.
        Assert.Equal({"0", "0", "0"}, {form.Controls("txtBef").Text, form.Controls("txtNeg").Text, form.Controls("txtFrf").Text})
        form.Close()
    End Sub
End Class

Imports System.Drawing

' 001: the "Test GUI" form, as the project's start (its startup object) creates it.
Public Class Oef2Tests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own form, created from the
    ''' project's startup type.
    ''' </summary>
    Private ReadOnly form As Form = CType(Activator.CreateInstance(GetType(Oef2.Oef2).Assembly.EntryPoint.DeclaringType), Form)
    Private ReadOnly label As Label

    Public Sub New()
        form.Show()
        label = CType(form.Controls("lblTestGUI"), Label)
    End Sub

    Private Sub Click(ByVal name As String)
        ' Find with True searches nested controls too, since these radio buttons may sit inside a
        ' container.
        CType(form.Controls.Find(name, True)(0), RadioButton).PerformClick()
    End Sub

    ''' <summary>
    ''' Walks the main menu caption by caption, ignoring the ampersand of access keys, and clicks
    ''' the last item reached; an empty path leaves item as Nothing.
    ''' </summary>
    Private Sub Menu(ByVal ParamArray path As String())
        Dim items = form.Menu.MenuItems
        Dim item As MenuItem = Nothing
        For Each caption In path
            item = items.Cast(Of MenuItem)().First(Function(m) m.Text.Replace("&", "") = caption)
            items = item.MenuItems
        Next
        item.PerformClick()
    End Sub

    <Fact>
    Public Sub AchtergrondkleurFromButtonsAndMenu()
        Click("btnWit")
        Assert.Equal(Color.White, label.BackColor)
        Click("btnGeel")
        Assert.Equal(Color.Yellow, label.BackColor)
        Menu("Opmaak", "Achtergrond", "Wit")
        Assert.Equal(Color.White, label.BackColor)
        Menu("Opmaak", "Achtergrond", "Geel")
        Assert.Equal(Color.Yellow, label.BackColor)
        form.Close()
    End Sub

    <Fact>
    Public Sub VoorgrondkleurFromButtonsAndMenu()
        Click("btnGroen")
        Assert.Equal(Color.Green, label.ForeColor)
        Click("btnBlauw")
        Assert.Equal(Color.Blue, label.ForeColor)
        Menu("Opmaak", "Voorgrond", "Groen")
        Assert.Equal(Color.Green, label.ForeColor)
        Menu("Opmaak", "Voorgrond", "Blauw")
        Assert.Equal(Color.Blue, label.ForeColor)
        form.Close()
    End Sub

    <Fact>
    Public Sub KaderFromCheckboxAndMenuInStep()
        Dim kader = CType(form.Controls("chkKader"), CheckBox)
        kader.Checked = True
        Assert.Equal(BorderStyle.FixedSingle, label.BorderStyle)
        Menu("Opmaak", "Kader")
        ' The Kader menu item toggles the border and also unchecks the box, keeping both in step.
        Assert.Equal(BorderStyle.None, label.BorderStyle)
        Assert.False(kader.Checked)
        Menu("Opmaak", "Kader")
        Assert.Equal(BorderStyle.FixedSingle, label.BorderStyle)
        Assert.True(kader.Checked)
        kader.Checked = False
        Assert.Equal(BorderStyle.None, label.BorderStyle)
        form.Close()
    End Sub

    <Fact>
    Public Sub AfsluitenClosesTheForm()
        Menu("Bestand", "Afsluiten")
        ' Closing through the menu disposes the form, so no Close follows.
        Assert.True(form.IsDisposed)
    End Sub
End Class

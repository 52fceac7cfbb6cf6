Public Class Oef2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub


    Private Sub gbAchtergrondkleur_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gbAchtergrondkleur.Enter

    End Sub

    ' de procedure kaderken wordt opgeroepen bij een verandering van de checkbox
    Private Sub chkKader_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKader.CheckedChanged
        kaderken()
    End Sub


#Region "Kleuren lbl"

    'witte achtergrond
    Private Sub btnWit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWit.CheckedChanged

        ' CheckedChanged also fires when this button loses its check, and Checked is not tested
        ' here, so the colour is set on both changes.
        achtergrondwit()

    End Sub

    'gele achtergrond
    Private Sub btnGeel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGeel.CheckedChanged

        achtergrondgeel()

    End Sub

    'groene voorgrondkleur
    Private Sub btnGroen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroen.CheckedChanged

        voorgrondgroen()

    End Sub

    'blauwe voorgrondkleur
    Private Sub btnBlauw_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBlauw.CheckedChanged

        voorgrondblauw()

    End Sub


#End Region

#Region "Menu's"

    Private Sub MenuItemAfsluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAfsluiten.Click

        afsluiten()

    End Sub

    ' De procedure wordt opgeroepen bij het afsluiten van het programma
    Private Sub afsluiten()
        ' Closing the form raises its closing events, which can still cancel the close.
        Me.Close()
    End Sub


    Private Sub MenuItemWit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemWit.Click

        ' Only the label colour changes here; the option buttons keep whatever state they had.
        achtergrondwit()

    End Sub

    ' De procedure wordt opgeroepen bij het kleuren van de achtergrond
    Private Sub achtergrondwit()
        lblTestGUI.BackColor = Color.White
    End Sub

    Private Sub MenuItemGeel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemGeel.Click

        achtergrondgeel()

    End Sub

    ' De procedure wordt opgeroepen bij het kleuren van de achtergrond
    Private Sub achtergrondgeel()
        lblTestGUI.BackColor = Color.Yellow
    End Sub

    Private Sub MenuItemGroen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemGroen.Click

        voorgrondgroen()

    End Sub

    ' De procedure wordt opgeroepen bij het kleuren van de voorgrond
    Private Sub voorgrondgroen()
        lblTestGUI.ForeColor = Color.Green
    End Sub

    Private Sub MenuItemBlauw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemBlauw.Click

        voorgrondblauw()

    End Sub

    ' De procedure wordt opgeroepen bij het kleuren van de voorgrond
    Private Sub voorgrondblauw()
        lblTestGUI.ForeColor = Color.Blue

    End Sub

    Private Sub MenuItemKader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemKader.Click
        ' Als het vakje aangevinkt staat wordt het uitgevinkt en de procedure kaderken wordt opgeroepen, 
        ' anders wordt het aangevinkt en de procedure kaderken wordt tevens opgeroepen

        If chkKader.Checked = True Then
            ' Setting Checked raises chkKader_CheckedChanged, which already calls kaderken, so the
            ' menu and the checkbox always agree on the border.
            chkKader.Checked = False
        Else
            chkKader.Checked = True
        End If

        kaderken()
    End Sub

    ' De procedure wordt opgeroepen bij aan- of uitvink van het kader
    Private Sub kaderken()
        ' The checkbox state is the single source for the border, whether the change came from the
        ' checkbox or the menu.
        If chkKader.Checked = True Then 'als het kader op on staat wordt er een kader getekend, anders wordt het kader verwijderd
            lblTestGUI.BorderStyle = BorderStyle.FixedSingle
        Else
            lblTestGUI.BorderStyle = BorderStyle.None
        End If
    End Sub

#End Region

End Class

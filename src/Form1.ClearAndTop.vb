' Resets and adjusts the form's state for seven rows. Each row has hour, minute and second text
' boxes, a raw counter, a divided counter and a coefficient chosen from six buttons. The Clear
' handler runs nettoyage, which puts every row back to zero, coefficient 1 and its first button
' highlighted. Each of the XA5 to XG5 handlers sets one row's coefficient to 5, recomputes that
' row's divided counter from its raw counter and refreshes the display through affiche_compteurs.
' All of these resets and coefficient changes happen only when route is 0. Top_Click separately
' toggles whether the window stays above other windows.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub nettoyage()
        ' Nothing is reset unless route is 0, so a Clear click while route holds any other value
        ' leaves times, counters and highlights as they are.
        If (route = 0) Then
            ' The hour, minute and second boxes get two-digit "00" text, while the Dizieme label
            ' gets a single "0".
            Heure01.Text = "00"
            Heure02.Text = "00"
            Heure03.Text = "00"
            Heure04.Text = "00"
            Heure05.Text = "00"
            Heure06.Text = "00"
            Heure07.Text = "00"
            Minute01.Text = "00"
            Minute02.Text = "00"
            Minute03.Text = "00"
            Minute04.Text = "00"
            Minute05.Text = "00"
            Minute06.Text = "00"
            Minute07.Text = "00"
            Seconde01.Text = "00"
            Seconde02.Text = "00"
            Seconde03.Text = "00"
            Seconde04.Text = "00"
            Seconde05.Text = "00"
            Seconde06.Text = "00"
            Seconde07.Text = "00"
            Dizieme.Text = "0"
            ' The numeric fields behind the boxes are zeroed separately, because clearing only the
            ' Text would leave the old values in these variables.
            heure1 = 0
            minute1 = 0
            seconde1 = 0
            heure2 = 0
            minute2 = 0
            seconde2 = 0
            heure3 = 0
            minute3 = 0
            seconde3 = 0
            heure4 = 0
            minute4 = 0
            seconde4 = 0
            heure5 = 0
            minute5 = 0
            seconde5 = 0
            heure6 = 0
            minute6 = 0
            seconde6 = 0
            heure7 = 0
            minute7 = 0
            seconde7 = 0
            ' Only rows 2 to 7 have their foreground set back to black; this method never changes
            ' row 1's ForeColor.
            Heure02.ForeColor = Color.Black
            Minute02.ForeColor = Color.Black
            Seconde02.ForeColor = Color.Black
            Heure03.ForeColor = Color.Black
            Minute03.ForeColor = Color.Black
            Seconde03.ForeColor = Color.Black
            Heure04.ForeColor = Color.Black
            Minute04.ForeColor = Color.Black
            Seconde04.ForeColor = Color.Black
            Heure05.ForeColor = Color.Black
            Minute05.ForeColor = Color.Black
            Seconde05.ForeColor = Color.Black
            Heure06.ForeColor = Color.Black
            Minute06.ForeColor = Color.Black
            Seconde06.ForeColor = Color.Black
            Heure07.ForeColor = Color.Black
            Minute07.ForeColor = Color.Black
            Seconde07.ForeColor = Color.Black
            ' Each raw counter and its divided counter compteurx are zeroed together, which keeps
            ' the pair consistent with compteurx = compteur / coeff.
            compteur1 = 0 : compteurx1 = 0
            compteur2 = 0 : compteurx2 = 0
            compteur3 = 0 : compteurx3 = 0
            compteur4 = 0 : compteurx4 = 0
            compteur5 = 0 : compteurx5 = 0
            compteur6 = 0 : compteurx6 = 0
            compteur7 = 0 : compteurx7 = 0
            ' A coefficient of 1 makes compteurx equal compteur, which matches the Gold highlight
            ' given to button 1 of each row below.
            coeff1 = 1 : coeff2 = 1 : coeff3 = 1 : coeff4 = 1
            coeff5 = 1 : coeff6 = 1 : coeff7 = 1
            ' In each row A to G, exactly one of the six buttons is Gold to mark the selected
            ' coefficient, and the other five are WhiteSmoke; the reset selects button 1.
            XA1.BackColor = Color.Gold
            XA2.BackColor = Color.WhiteSmoke
            XA3.BackColor = Color.WhiteSmoke
            XA4.BackColor = Color.WhiteSmoke
            XA5.BackColor = Color.WhiteSmoke
            XA6.BackColor = Color.WhiteSmoke
            XB1.BackColor = Color.Gold
            XB2.BackColor = Color.WhiteSmoke
            XB3.BackColor = Color.WhiteSmoke
            XB4.BackColor = Color.WhiteSmoke
            XB5.BackColor = Color.WhiteSmoke
            XB6.BackColor = Color.WhiteSmoke
            XC1.BackColor = Color.Gold
            XC2.BackColor = Color.WhiteSmoke
            XC3.BackColor = Color.WhiteSmoke
            XC4.BackColor = Color.WhiteSmoke
            XC5.BackColor = Color.WhiteSmoke
            XC6.BackColor = Color.WhiteSmoke
            XD1.BackColor = Color.Gold
            XD2.BackColor = Color.WhiteSmoke
            XD3.BackColor = Color.WhiteSmoke
            XD4.BackColor = Color.WhiteSmoke
            XD5.BackColor = Color.WhiteSmoke
            XD6.BackColor = Color.WhiteSmoke
            XE1.BackColor = Color.Gold
            XE2.BackColor = Color.WhiteSmoke
            XE3.BackColor = Color.WhiteSmoke
            XE4.BackColor = Color.WhiteSmoke
            XE5.BackColor = Color.WhiteSmoke
            XE6.BackColor = Color.WhiteSmoke
            XF1.BackColor = Color.Gold
            XF2.BackColor = Color.WhiteSmoke
            XF3.BackColor = Color.WhiteSmoke
            XF4.BackColor = Color.WhiteSmoke
            XF5.BackColor = Color.WhiteSmoke
            XF6.BackColor = Color.WhiteSmoke
            XG1.BackColor = Color.Gold
            XG2.BackColor = Color.WhiteSmoke
            XG3.BackColor = Color.WhiteSmoke
            XG4.BackColor = Color.WhiteSmoke
            XG5.BackColor = Color.WhiteSmoke
            XG6.BackColor = Color.WhiteSmoke
            ' Only rows 2 to 7 have an ok flag to clear; no ok1 is assigned here.
            ok2 = 0
            ok3 = 0
            ok4 = 0
            ok5 = 0
            ok6 = 0
            ok7 = 0
            ' All 21 time boxes are made editable again, so any ReadOnly state they had is undone.
            Heure01.ReadOnly = False
            Minute01.ReadOnly = False
            Seconde01.ReadOnly = False
            Heure02.ReadOnly = False
            Minute02.ReadOnly = False
            Seconde02.ReadOnly = False
            Heure03.ReadOnly = False
            Minute03.ReadOnly = False
            Seconde03.ReadOnly = False
            Heure04.ReadOnly = False
            Minute04.ReadOnly = False
            Seconde04.ReadOnly = False
            Heure05.ReadOnly = False
            Minute05.ReadOnly = False
            Seconde05.ReadOnly = False
            Heure06.ReadOnly = False
            Minute06.ReadOnly = False
            Seconde06.ReadOnly = False
            Heure07.ReadOnly = False
            Minute07.ReadOnly = False
            Seconde07.ReadOnly = False
        End If
    End Sub
    ''' <summary>
    ''' The handler has no logic of its own, so a Clear click also depends on the route = 0 check
    ''' inside nettoyage.
    ''' </summary>
    Private Sub Clear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Clear.Click
        nettoyage()
    End Sub
    ''' <summary>
    ''' tope tracks the current state, with 0 meaning not topmost. The caption shows the action the
    ''' next click will perform: "DeTop" while the window is pinned and "Top" while it is not.
    ''' </summary>
    Private Sub Top_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Top.Click
        If tope = 0 Then
            Me.TopMost = True : Top.Text = "DeTop" : tope = 1
        Else
            Me.TopMost = False : tope = 0 : Top.Text = "Top"
        End If
    End Sub

    ''' <summary>
    ''' Selects coefficient 5 for row 1. The six button colours are rewritten so only XA5 is Gold,
    ''' and compteurx1 is recomputed from compteur1, which stays unchanged. For example, compteur1 =
    ''' 12 gives 12 / 5 = 2.4, because VB's / operator always produces a floating result. The
    ''' declared type of compteurx1 decides whether that fraction is kept or rounded when it is
    ''' stored.
    ''' </summary>
    Private Sub XA5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XA5.Click
        If (route = 0) Then
            coeff1 = 5
            XA1.BackColor = Color.WhiteSmoke
            XA2.BackColor = Color.WhiteSmoke
            XA3.BackColor = Color.WhiteSmoke
            XA4.BackColor = Color.WhiteSmoke
            XA5.BackColor = Color.Gold
            XA6.BackColor = Color.WhiteSmoke
            ' The recompute must come before affiche_compteurs so the display shows the value
            ' under the new coefficient. The two values this code assigns to a coeff, 1 and 5, are
            ' both nonzero.
            compteurx1 = compteur1 / coeff1
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same pattern as XA5_Click for row 2, with coeff2, compteur2, compteurx2 and the XB
    ''' buttons. The handlers below repeat it for rows 3 to 7.
    ''' </summary>
    Private Sub XB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XB5.Click
        If (route = 0) Then
            coeff2 = 5
            XB1.BackColor = Color.WhiteSmoke
            XB2.BackColor = Color.WhiteSmoke
            XB3.BackColor = Color.WhiteSmoke
            XB4.BackColor = Color.WhiteSmoke
            XB5.BackColor = Color.Gold
            XB6.BackColor = Color.WhiteSmoke
            ' With compteur2 = 10, compteurx2 becomes 10 / 5 = 2; going back to coefficient 1
            ' would need another handler, because this one sets the value to 5 only.
            compteurx2 = compteur2 / coeff2
            affiche_compteurs()
        End If
    End Sub

    Private Sub XC5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XC5.Click
        If (route = 0) Then
            coeff3 = 5
            XC1.BackColor = Color.WhiteSmoke
            XC2.BackColor = Color.WhiteSmoke
            XC3.BackColor = Color.WhiteSmoke
            XC4.BackColor = Color.WhiteSmoke
            XC5.BackColor = Color.Gold
            XC6.BackColor = Color.WhiteSmoke
            compteurx3 = compteur3 / coeff3
            affiche_compteurs()
        End If
    End Sub

    Private Sub XD5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XD5.Click
        If (route = 0) Then
            coeff4 = 5
            XD1.BackColor = Color.WhiteSmoke
            XD2.BackColor = Color.WhiteSmoke
            XD3.BackColor = Color.WhiteSmoke
            XD4.BackColor = Color.WhiteSmoke
            XD5.BackColor = Color.Gold
            XD6.BackColor = Color.WhiteSmoke
            compteurx4 = compteur4 / coeff4
            affiche_compteurs()
        End If
    End Sub

    Private Sub XE5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XE5.Click
        If (route = 0) Then
            coeff5 = 5
            XE1.BackColor = Color.WhiteSmoke
            XE2.BackColor = Color.WhiteSmoke
            XE3.BackColor = Color.WhiteSmoke
            XE4.BackColor = Color.WhiteSmoke
            XE5.BackColor = Color.Gold
            XE6.BackColor = Color.WhiteSmoke
            compteurx5 = compteur5 / coeff5
            affiche_compteurs()
        End If
    End Sub

    Private Sub XF5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XF5.Click
        If (route = 0) Then
            coeff6 = 5
            XF1.BackColor = Color.WhiteSmoke
            XF2.BackColor = Color.WhiteSmoke
            XF3.BackColor = Color.WhiteSmoke
            XF4.BackColor = Color.WhiteSmoke
            XF5.BackColor = Color.Gold
            XF6.BackColor = Color.WhiteSmoke
            compteurx6 = compteur6 / coeff6
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' This is the last row's version of the handler; like the others, it does nothing while route
    ''' is nonzero.
    ''' </summary>
    Private Sub XG5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XG5.Click
        If (route = 0) Then
            coeff7 = 5
            XG1.BackColor = Color.WhiteSmoke
            XG2.BackColor = Color.WhiteSmoke
            XG3.BackColor = Color.WhiteSmoke
            XG4.BackColor = Color.WhiteSmoke
            XG5.BackColor = Color.Gold
            XG6.BackColor = Color.WhiteSmoke
            compteurx7 = compteur7 / coeff7
            affiche_compteurs()
        End If
    End Sub

End Class

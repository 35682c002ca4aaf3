Option Explicit On
Imports System
Imports System.Drawing


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when focus leaves the Seconde06 box and rebuilds both channel 6 counters from heure6,
    ''' minute6 and the seconds typed here, overwriting whatever compteur6 and compteurx6 held
    ''' before. heure6 and minute6 are read as they stand, so they must already hold the hours and
    ''' minutes for the total to match the screen. Unlike the XF buttons there is no route test, and
    ''' affiche_compteurs is not called from this handler.
    ''' </summary>
    Private Sub seconde06_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles Seconde06.Leave

        ' Val takes the leading number of the text and gives 0 for empty or non-numeric text. A
        ' fractional entry is rounded when it is stored in the Byte.
        seconde6 = Val(Seconde06.Text)
        ' A seconds value above 59 is replaced by 0 rather than capped at 59.
        If seconde6 > 59 Or seconde6 < 0 Then
            ' This reset happens before the total is built, so an entry of 75 adds no seconds at
            ' all. With 0 h 1 min it gives (60 + 0) * 10 = 600, and the box then shows "00".
            seconde6 = 0
        End If
        ' Str puts a leading space before a non-negative number, and the Trim removes it so the
        ' length test below sees only digits.
        m = Str(seconde6).Trim(" "c)
        ' Pads a single digit so the box always shows two, for example 5 becomes "05".
        If Len(m) = 1 Then
            ' Both operands are strings, so + joins them. A stored 0 becomes "00" and 9 becomes
            ' "09", while two-digit values pass through unchanged.
            m = "0" + m
        End If
        ' Writes the normalised value back, so the box shows the seconds actually used in the
        ' count.
        Seconde06.Text = m
        ' Converts the entered time to tenths of a second. For example, 1 h 2 min 5 s gives (3600
        ' + 120 + 5) * 10 = 37250. Even with every part at the Byte maximum of 255 the result is
        ' 9335550, well inside the Integer range.
        compteurx6 = (heure6 * 3600 + minute6 * 60 + seconde6) * 10
        ' compteur6 is always the tenths multiplied by the current factor, and the XF handlers
        ' divide it back out. For example, 37250 with factor 2 stores 74500.
        compteur6 = compteurx6 * coeff6
        ' A total of zero leaves ok6 at whatever value it already had; only a nonzero time clears
        ' it.
        If compteurx6 > 0 Then
            ' ok6 is cleared only after compteur6 has been written, so whenever this line runs
            ' both counters already hold the new time.
            ok6 = 0
        End If
    End Sub

    ''' <summary>
    ''' Same steps as seconde06_Leave, applied to channel 7 with heure7, minute7, coeff7 and ok7.
    ''' </summary>
    Private Sub seconde07_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles Seconde07.Leave


        ' The text is read before any check, so an entry such as "7abc" yields 7 through Val and
        ' is then shown as "07" below.
        seconde7 = Val(Seconde07.Text)
        If seconde7 > 59 Or seconde7 < 0 Then
            seconde7 = 0
        End If
        ' The Trim matters for the length test. Without it Str(7) gives " 7", whose length is 2,
        ' and the leading zero would never be added.
        m = Str(seconde7).Trim(" "c)
        If Len(m) = 1 Then
            m = "0" + m
        End If
        ' The box is rewritten even when the entry was already valid, so a typed "8" is displayed
        ' as "08" once focus leaves.
        Seconde07.Text = m
        ' For this channel, 0 h 10 min 30 s gives (0 + 600 + 30) * 10 = 6300 tenths.
        compteurx7 = (heure7 * 3600 + minute7 * 60 + seconde7) * 10
        ' With coeff7 at 3, those 6300 tenths are stored as 18900. A later XG6 click keeps that
        ' 18900 and re-derives compteurx7 as 18900 / 6 = 3150. Changing the factor after entering
        ' a time therefore changes the tenths, not the stored product.
        compteur7 = compteurx7 * coeff7
        ' A zero total, such as 0 h 0 min with the seconds left empty, skips this and leaves ok7
        ' untouched.
        If compteurx7 > 0 Then
            ok7 = 0
        End If
    End Sub

    ''' <summary>
    ''' Each XA button sets channel 1's factor to the number in its name. It turns itself Gold and
    ''' every other XA button WhiteSmoke, so exactly one button in the row stays highlighted. The XB
    ''' to XG rows do the same for channels 2 to 7.
    ''' </summary>
    Private Sub XA1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XA1.Click
        ' While route is not 0 a click does nothing at all, so the factor, the colours and both
        ' counters stay as they were.
        If route = 0 Then
            ' With a factor of 1 the division below leaves compteurx1 equal to compteur1, so 37250
            ' stays 37250.
            coeff1 = 1
            ' All six XA buttons are written on every click. The row ends in the same colour state
            ' whatever it showed before, including after repeated clicks on the same button.
            XA1.BackColor = Color.Gold
            XA2.BackColor = Color.WhiteSmoke
            XA3.BackColor = Color.WhiteSmoke
            XA4.BackColor = Color.WhiteSmoke
            XA5.BackColor = Color.WhiteSmoke
            XA6.BackColor = Color.WhiteSmoke
            ' compteur1 stays fixed and compteurx1 is derived from the factor just chosen, so
            ' coeff1 must be assigned first. The division is floating point, and the result is
            ' rounded into the Long with halves going to the even number: 37250 / 4 = 9312.5 gives
            ' 9312, and 10 / 3 gives 3.
            compteurx1 = compteur1 / coeff1
            ' Called last so the display shows the recomputed compteurx1.
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 2: a compteur1 of 74500 gives compteurx1 = 37250, the tenths for 1 h 2 min 5 s.
    ''' </summary>
    Private Sub XA2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XA2.Click
        If route = 0 Then
            coeff1 = 2
            XA1.BackColor = Color.WhiteSmoke
            XA2.BackColor = Color.Gold
            XA3.BackColor = Color.WhiteSmoke
            XA4.BackColor = Color.WhiteSmoke
            XA5.BackColor = Color.WhiteSmoke
            XA6.BackColor = Color.WhiteSmoke
            ' Clicking XA2 twice gives the same result both times, because these buttons only read
            ' compteur1 and never change it.
            compteurx1 = compteur1 / coeff1
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 3: a compteur1 of 18900 gives compteurx1 = 6300.
    ''' </summary>
    Private Sub XA3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XA3.Click
        If route = 0 Then
            coeff1 = 3
            XA1.BackColor = Color.WhiteSmoke
            XA2.BackColor = Color.WhiteSmoke
            XA3.BackColor = Color.Gold
            XA4.BackColor = Color.WhiteSmoke
            XA5.BackColor = Color.WhiteSmoke
            XA6.BackColor = Color.WhiteSmoke
            ' compteur1 is left untouched, so going from XA3 back to XA1 restores compteurx1
            ' exactly: 18900 gives 6300, then 18900 again. No rounding error builds up across
            ' clicks, because each result is computed afresh from compteur1.
            compteurx1 = compteur1 / coeff1
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 4: a compteur1 of 74500 gives compteurx1 = 18625.
    ''' </summary>
    Private Sub XA4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XA4.Click
        If route = 0 Then
            coeff1 = 4
            XA1.BackColor = Color.WhiteSmoke
            XA2.BackColor = Color.WhiteSmoke
            XA3.BackColor = Color.WhiteSmoke
            XA4.BackColor = Color.Gold
            XA5.BackColor = Color.WhiteSmoke
            XA6.BackColor = Color.WhiteSmoke
            ' Every X handler repeats this computation, and only the channel and the factor
            ' differ. A change to how the tenths are derived has to be made in each of them to
            ' keep the rows consistent.
            compteurx1 = compteur1 / coeff1
            affiche_compteurs()
        End If
    End Sub
    ''' <summary>
    ''' Factor 6: a compteur1 of 18900 gives compteurx1 = 3150, half of what XA3 gives for the same
    ''' compteur1.
    ''' </summary>
    Private Sub XA6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XA6.Click
        If route = 0 Then
            coeff1 = 6
            XA1.BackColor = Color.WhiteSmoke
            XA2.BackColor = Color.WhiteSmoke
            XA3.BackColor = Color.WhiteSmoke
            XA4.BackColor = Color.WhiteSmoke
            XA5.BackColor = Color.WhiteSmoke
            XA6.BackColor = Color.Gold
            compteurx1 = compteur1 / coeff1
            affiche_compteurs()
        End If
    End Sub


    ''' <summary>
    ''' The XB row works on channel 2 through coeff2, compteur2 and compteurx2 and touches no
    ''' channel 1 state. Each row can therefore hold a different factor at the same time.
    ''' </summary>
    Private Sub XB1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XB1.Click
        If route = 0 Then
            coeff2 = 1
            XB1.BackColor = Color.Gold
            XB2.BackColor = Color.WhiteSmoke
            XB3.BackColor = Color.WhiteSmoke
            XB4.BackColor = Color.WhiteSmoke
            XB5.BackColor = Color.WhiteSmoke
            XB6.BackColor = Color.WhiteSmoke
            ' Factor 1 copies compteur2 into compteurx2 unchanged.
            compteurx2 = compteur2 / coeff2
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 2: a compteur2 of 12000 gives compteurx2 = 6000.
    ''' </summary>
    Private Sub XB2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XB2.Click
        If route = 0 Then
            coeff2 = 2
            XB1.BackColor = Color.WhiteSmoke
            XB2.BackColor = Color.Gold
            XB3.BackColor = Color.WhiteSmoke
            XB4.BackColor = Color.WhiteSmoke
            XB5.BackColor = Color.WhiteSmoke
            XB6.BackColor = Color.WhiteSmoke
            compteurx2 = compteur2 / coeff2
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 3: a compteur2 of 12000 gives compteurx2 = 4000.
    ''' </summary>
    Private Sub XB3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XB3.Click
        If route = 0 Then
            coeff2 = 3
            XB1.BackColor = Color.WhiteSmoke
            XB2.BackColor = Color.WhiteSmoke
            XB3.BackColor = Color.Gold
            XB4.BackColor = Color.WhiteSmoke
            XB5.BackColor = Color.WhiteSmoke
            XB6.BackColor = Color.WhiteSmoke
            compteurx2 = compteur2 / coeff2
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 4: a compteur2 of 12000 gives compteurx2 = 3000.
    ''' </summary>
    Private Sub XB4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XB4.Click
        If route = 0 Then
            coeff2 = 4
            XB1.BackColor = Color.WhiteSmoke
            XB2.BackColor = Color.WhiteSmoke
            XB3.BackColor = Color.WhiteSmoke
            XB4.BackColor = Color.Gold
            XB5.BackColor = Color.WhiteSmoke
            XB6.BackColor = Color.WhiteSmoke
            compteurx2 = compteur2 / coeff2
            affiche_compteurs()
        End If
    End Sub
    ''' <summary>
    ''' Factor 6: a compteur2 of 12000 gives compteurx2 = 2000, half of what XB3 gives.
    ''' </summary>
    Private Sub XB6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XB6.Click
        If route = 0 Then
            coeff2 = 6
            XB1.BackColor = Color.WhiteSmoke
            XB2.BackColor = Color.WhiteSmoke
            XB3.BackColor = Color.WhiteSmoke
            XB4.BackColor = Color.WhiteSmoke
            XB5.BackColor = Color.WhiteSmoke
            XB6.BackColor = Color.Gold
            ' affiche_compteurs runs only after compteurx2 is written, so it never shows the value
            ' derived from the previous factor.
            compteurx2 = compteur2 / coeff2
            affiche_compteurs()
        End If
    End Sub



    ''' <summary>
    ''' The XC row works on channel 3 alone, with the same route test, colours and division as the
    ''' XA row.
    ''' </summary>
    Private Sub XC1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XC1.Click
        If route = 0 Then
            coeff3 = 1
            XC1.BackColor = Color.Gold
            XC2.BackColor = Color.WhiteSmoke
            XC3.BackColor = Color.WhiteSmoke
            XC4.BackColor = Color.WhiteSmoke
            XC5.BackColor = Color.WhiteSmoke
            XC6.BackColor = Color.WhiteSmoke
            ' With coeff3 at 1 nothing can be rounded, so compteurx3 reproduces compteur3 exactly.
            compteurx3 = compteur3 / coeff3
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 2: a compteur3 of 9000 gives compteurx3 = 4500.
    ''' </summary>
    Private Sub XC2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XC2.Click
        If route = 0 Then
            coeff3 = 2
            XC1.BackColor = Color.WhiteSmoke
            XC2.BackColor = Color.Gold
            XC3.BackColor = Color.WhiteSmoke
            XC4.BackColor = Color.WhiteSmoke
            XC5.BackColor = Color.WhiteSmoke
            XC6.BackColor = Color.WhiteSmoke
            compteurx3 = compteur3 / coeff3
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 3: a compteur3 of 9000 gives compteurx3 = 3000.
    ''' </summary>
    Private Sub XC3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XC3.Click
        If route = 0 Then
            coeff3 = 3
            XC1.BackColor = Color.WhiteSmoke
            XC2.BackColor = Color.WhiteSmoke
            XC3.BackColor = Color.Gold
            XC4.BackColor = Color.WhiteSmoke
            XC5.BackColor = Color.WhiteSmoke
            XC6.BackColor = Color.WhiteSmoke
            compteurx3 = compteur3 / coeff3
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 4: a compteur3 of 9000 gives compteurx3 = 2250.
    ''' </summary>
    Private Sub XC4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XC4.Click
        If route = 0 Then
            coeff3 = 4
            XC1.BackColor = Color.WhiteSmoke
            XC2.BackColor = Color.WhiteSmoke
            XC3.BackColor = Color.WhiteSmoke
            XC4.BackColor = Color.Gold
            XC5.BackColor = Color.WhiteSmoke
            XC6.BackColor = Color.WhiteSmoke
            compteurx3 = compteur3 / coeff3
            affiche_compteurs()
        End If
    End Sub
    ''' <summary>
    ''' Factor 6: a compteur3 of 9000 gives compteurx3 = 1500.
    ''' </summary>
    Private Sub XC6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XC6.Click
        If route = 0 Then
            coeff3 = 6
            XC1.BackColor = Color.WhiteSmoke
            XC2.BackColor = Color.WhiteSmoke
            XC3.BackColor = Color.WhiteSmoke
            XC4.BackColor = Color.WhiteSmoke
            XC5.BackColor = Color.WhiteSmoke
            XC6.BackColor = Color.Gold
            compteurx3 = compteur3 / coeff3
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' The XD row applies the same steps to channel 4, setting coeff4 and deriving compteurx4 from
    ''' compteur4.
    ''' </summary>
    Private Sub XD1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XD1.Click
        If route = 0 Then
            coeff4 = 1
            XD1.BackColor = Color.Gold
            XD2.BackColor = Color.WhiteSmoke
            XD3.BackColor = Color.WhiteSmoke
            XD4.BackColor = Color.WhiteSmoke
            XD5.BackColor = Color.WhiteSmoke
            XD6.BackColor = Color.WhiteSmoke
            compteurx4 = compteur4 / coeff4
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 2: a compteur4 of 36000 gives compteurx4 = 18000.
    ''' </summary>
    Private Sub XD2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XD2.Click
        If route = 0 Then
            coeff4 = 2
            XD1.BackColor = Color.WhiteSmoke
            XD2.BackColor = Color.Gold
            XD3.BackColor = Color.WhiteSmoke
            XD4.BackColor = Color.WhiteSmoke
            XD5.BackColor = Color.WhiteSmoke
            XD6.BackColor = Color.WhiteSmoke
            compteurx4 = compteur4 / coeff4
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 3: a compteur4 of 36000 gives compteurx4 = 12000.
    ''' </summary>
    Private Sub XD3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XD3.Click
        If route = 0 Then
            coeff4 = 3
            XD1.BackColor = Color.WhiteSmoke
            XD2.BackColor = Color.WhiteSmoke
            XD3.BackColor = Color.Gold
            XD4.BackColor = Color.WhiteSmoke
            XD5.BackColor = Color.WhiteSmoke
            XD6.BackColor = Color.WhiteSmoke
            compteurx4 = compteur4 / coeff4
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 4: a compteur4 of 36000 gives compteurx4 = 9000.
    ''' </summary>
    Private Sub XD4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XD4.Click
        If route = 0 Then
            coeff4 = 4
            XD1.BackColor = Color.WhiteSmoke
            XD2.BackColor = Color.WhiteSmoke
            XD3.BackColor = Color.WhiteSmoke
            XD4.BackColor = Color.Gold
            XD5.BackColor = Color.WhiteSmoke
            XD6.BackColor = Color.WhiteSmoke
            compteurx4 = compteur4 / coeff4
            affiche_compteurs()
        End If
    End Sub
    ''' <summary>
    ''' Factor 6: a compteur4 of 36000 gives compteurx4 = 6000.
    ''' </summary>
    Private Sub XD6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XD6.Click
        If route = 0 Then
            coeff4 = 6
            XD1.BackColor = Color.WhiteSmoke
            XD2.BackColor = Color.WhiteSmoke
            XD3.BackColor = Color.WhiteSmoke
            XD4.BackColor = Color.WhiteSmoke
            XD5.BackColor = Color.WhiteSmoke
            XD6.BackColor = Color.Gold
            compteurx4 = compteur4 / coeff4
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' The XE row does the same for channel 5 through coeff5, compteur5 and compteurx5, under the
    ''' same route test.
    ''' </summary>
    Private Sub XE1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XE1.Click
        If route = 0 Then
            coeff5 = 1
            XE1.BackColor = Color.Gold
            XE2.BackColor = Color.WhiteSmoke
            XE3.BackColor = Color.WhiteSmoke
            XE4.BackColor = Color.WhiteSmoke
            XE5.BackColor = Color.WhiteSmoke
            XE6.BackColor = Color.WhiteSmoke
            compteurx5 = compteur5 / coeff5
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 2: a compteur5 of 6000 gives compteurx5 = 3000.
    ''' </summary>
    Private Sub XE2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XE2.Click
        If route = 0 Then
            coeff5 = 2
            XE1.BackColor = Color.WhiteSmoke
            XE2.BackColor = Color.Gold
            XE3.BackColor = Color.WhiteSmoke
            XE4.BackColor = Color.WhiteSmoke
            XE5.BackColor = Color.WhiteSmoke
            XE6.BackColor = Color.WhiteSmoke
            compteurx5 = compteur5 / coeff5
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 3: a compteur5 of 6000 gives compteurx5 = 2000.
    ''' </summary>
    Private Sub XE3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XE3.Click
        If route = 0 Then
            coeff5 = 3
            XE1.BackColor = Color.WhiteSmoke
            XE2.BackColor = Color.WhiteSmoke
            XE3.BackColor = Color.Gold
            XE4.BackColor = Color.WhiteSmoke
            XE5.BackColor = Color.WhiteSmoke
            XE6.BackColor = Color.WhiteSmoke
            compteurx5 = compteur5 / coeff5
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' Factor 4: a compteur5 of 6000 gives compteurx5 = 1500.
    ''' </summary>
    Private Sub XE4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XE4.Click
        If route = 0 Then
            coeff5 = 4
            XE1.BackColor = Color.WhiteSmoke
            XE2.BackColor = Color.WhiteSmoke
            XE3.BackColor = Color.WhiteSmoke
            XE4.BackColor = Color.Gold
            XE5.BackColor = Color.WhiteSmoke
            XE6.BackColor = Color.WhiteSmoke
            compteurx5 = compteur5 / coeff5
            affiche_compteurs()
        End If
    End Sub
    ''' <summary>
    ''' Factor 6: a compteur5 of 6000 gives compteurx5 = 1000.
    ''' </summary>
    Private Sub XE6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XE6.Click
        If route = 0 Then
            coeff5 = 6
            XE1.BackColor = Color.WhiteSmoke
            XE2.BackColor = Color.WhiteSmoke
            XE3.BackColor = Color.WhiteSmoke
            XE4.BackColor = Color.WhiteSmoke
            XE5.BackColor = Color.WhiteSmoke
            XE6.BackColor = Color.Gold
            compteurx5 = compteur5 / coeff5
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' The XF row is the counterpart of seconde06_Leave. That handler multiplies the tenths by
    ''' coeff6 to set compteur6, and these buttons divide compteur6 by the new factor. If compteur6
    ''' was last set there, pressing the button for the factor already in coeff6 gives back the same
    ''' compteurx6.
    ''' </summary>
    Private Sub XF1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XF1.Click
        If route = 0 Then
            coeff6 = 1
            XF1.BackColor = Color.Gold
            XF2.BackColor = Color.WhiteSmoke
            XF3.BackColor = Color.WhiteSmoke
            XF4.BackColor = Color.WhiteSmoke
            XF5.BackColor = Color.WhiteSmoke
            XF6.BackColor = Color.WhiteSmoke
            compteurx6 = compteur6 / coeff6
            affiche_compteurs()
        End If
    End Sub

    Private Sub XF2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XF2.Click
        If route = 0 Then
            coeff6 = 2
            XF1.BackColor = Color.WhiteSmoke
            XF2.BackColor = Color.Gold
            XF3.BackColor = Color.WhiteSmoke
            XF4.BackColor = Color.WhiteSmoke
            XF5.BackColor = Color.WhiteSmoke
            XF6.BackColor = Color.WhiteSmoke
            ' A time of 1 h 2 min 5 s entered with factor 2 leaves compteur6 at 74500, and this
            ' line gives 37250 again.
            compteurx6 = compteur6 / coeff6
            affiche_compteurs()
        End If
    End Sub

    Private Sub XF3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XF3.Click
        If route = 0 Then
            coeff6 = 3
            XF1.BackColor = Color.WhiteSmoke
            XF2.BackColor = Color.WhiteSmoke
            XF3.BackColor = Color.Gold
            XF4.BackColor = Color.WhiteSmoke
            XF5.BackColor = Color.WhiteSmoke
            XF6.BackColor = Color.WhiteSmoke
            ' With that same 74500, factor 3 gives 24833.33, which is rounded as described at XA1.
            ' compteurx6 then no longer matches the time shown in the boxes until the seconds box
            ' is left again.
            compteurx6 = compteur6 / coeff6
            affiche_compteurs()
        End If
    End Sub

    Private Sub XF4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XF4.Click
        If route = 0 Then
            coeff6 = 4
            XF1.BackColor = Color.WhiteSmoke
            XF2.BackColor = Color.WhiteSmoke
            XF3.BackColor = Color.WhiteSmoke
            XF4.BackColor = Color.Gold
            XF5.BackColor = Color.WhiteSmoke
            XF6.BackColor = Color.WhiteSmoke
            ' Factor 4 with compteur6 at 74500 gives exactly 18625.
            compteurx6 = compteur6 / coeff6
            affiche_compteurs()
        End If
    End Sub
    Private Sub XF6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XF6.Click
        If route = 0 Then
            coeff6 = 6
            XF1.BackColor = Color.WhiteSmoke
            XF2.BackColor = Color.WhiteSmoke
            XF3.BackColor = Color.WhiteSmoke
            XF4.BackColor = Color.WhiteSmoke
            XF5.BackColor = Color.WhiteSmoke
            XF6.BackColor = Color.Gold
            ' Factor 6 with compteur6 at 74500 gives 12416.67, which is rounded before
            ' affiche_compteurs shows it.
            compteurx6 = compteur6 / coeff6
            affiche_compteurs()
        End If
    End Sub

    ''' <summary>
    ''' The XG row pairs with seconde07_Leave in the same way: the handler stores the tenths times
    ''' coeff7, and these buttons divide compteur7 by the factor picked.
    ''' </summary>
    Private Sub XG1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XG1.Click
        If route = 0 Then
            coeff7 = 1
            XG1.BackColor = Color.Gold
            XG2.BackColor = Color.WhiteSmoke
            XG3.BackColor = Color.WhiteSmoke
            XG4.BackColor = Color.WhiteSmoke
            XG5.BackColor = Color.WhiteSmoke
            XG6.BackColor = Color.WhiteSmoke
            compteurx7 = compteur7 / coeff7
            affiche_compteurs()
        End If
    End Sub

    Private Sub XG2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XG2.Click
        If route = 0 Then
            coeff7 = 2
            XG1.BackColor = Color.WhiteSmoke
            XG2.BackColor = Color.Gold
            XG3.BackColor = Color.WhiteSmoke
            XG4.BackColor = Color.WhiteSmoke
            XG5.BackColor = Color.WhiteSmoke
            XG6.BackColor = Color.WhiteSmoke
            ' Factor 2: a compteur7 of 18900 gives compteurx7 = 9450.
            compteurx7 = compteur7 / coeff7
            affiche_compteurs()
        End If
    End Sub

    Private Sub XG3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XG3.Click
        If route = 0 Then
            coeff7 = 3
            XG1.BackColor = Color.WhiteSmoke
            XG2.BackColor = Color.WhiteSmoke
            XG3.BackColor = Color.Gold
            XG4.BackColor = Color.WhiteSmoke
            XG5.BackColor = Color.WhiteSmoke
            XG6.BackColor = Color.WhiteSmoke
            ' Factor 3: a compteur7 of 18900 gives compteurx7 = 6300, the tenths for 10 min 30 s.
            compteurx7 = compteur7 / coeff7
            affiche_compteurs()
        End If
    End Sub

    Private Sub XG4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XG4.Click
        If route = 0 Then
            coeff7 = 4
            XG1.BackColor = Color.WhiteSmoke
            XG2.BackColor = Color.WhiteSmoke
            XG3.BackColor = Color.WhiteSmoke
            XG4.BackColor = Color.Gold
            XG5.BackColor = Color.WhiteSmoke
            XG6.BackColor = Color.WhiteSmoke
            ' Factor 4: a compteur7 of 18900 gives compteurx7 = 4725.
            compteurx7 = compteur7 / coeff7
            affiche_compteurs()
        End If
    End Sub
    Private Sub XG6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XG6.Click
        If route = 0 Then
            coeff7 = 6
            XG1.BackColor = Color.WhiteSmoke
            XG2.BackColor = Color.WhiteSmoke
            XG3.BackColor = Color.WhiteSmoke
            XG4.BackColor = Color.WhiteSmoke
            XG5.BackColor = Color.WhiteSmoke
            XG6.BackColor = Color.Gold
            ' Factor 6: a compteur7 of 18900 gives compteurx7 = 3150.
            compteurx7 = compteur7 / coeff7
            affiche_compteurs()
        End If
    End Sub

End Class

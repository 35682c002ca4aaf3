' Converts seven time counters between a single tick value and the hours, minutes and seconds text
' boxes that show them, in both directions. Each counter keeps its total in compteurxN, at ten
' ticks per second, and its h/m/s parts in heureN, minuteN and secondeN. affiche_compteurs splits
' every total into parts and writes zero-padded two-digit text to the boxes. Each Leave handler
' does the reverse for one box: it parses and range-checks the typed part, rewrites it padded, and
' rebuilds the total from the stored parts. It then scales the total by coeffN into compteurN. The
' form-level fields h, m, s, temp and dec are scratch buffers that each routine overwrites.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the same split for counters 1 to 7 in turn, reusing temp as the running remainder, so
    ''' each block must set temp from its own counter first. It also refreshes heureN, minuteN and
    ''' secondeN, which the Leave handlers later combine, so calling it keeps those parts in step
    ''' with the totals.
    ''' </summary>
    Private Sub affiche_compteurs()
        temp = compteurx1
        ' Int floors, so each step keeps only whole units and leaves the rest in temp. For 45678
        ' ticks: hours = Int(45678/36000) = 1, remainder 9678; minutes = Int(9678/600) = 16,
        ' remainder 78; seconds = Int(78/10) = 7, remainder 8, shown as 01:16:07.
        heure1 = Int(temp / (3600 * 10))
        temp = temp - heure1 * 3600 * 10
        minute1 = Int(temp / (60 * 10))
        temp = temp - minute1 * 60 * 10
        ' Guards the seconds step so it never works from a negative remainder.
        If temp < 0 Then temp = 0
        seconde1 = Int(temp / 10)
        ' What is left after this is the tick count below one second, 0 to 9 for whole inputs, and
        ' it goes into dec.
        temp = temp - seconde1 * 10
        ' Str puts a leading space before a non-negative number, and the Trim removes it so the
        ' length check below sees only digits.
        h = Str(heure1).Trim(" ")
        ' Pads single digits to two, so 7 becomes "07". A value of 100 or more keeps all its
        ' digits, so a total of 100 hours or more shows three hour digits.
        If Len(h) = 1 Then h = "0" & h
        m = Str(minute1).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        s = Str(seconde1).Trim(" ")
        If Len(s) = 1 Then s = "0" & s
        dec = Str(temp).Trim(" ")
        Heure01.Text = h
        Minute01.Text = m
        Seconde01.Text = s

        ' Counter 2 uses the same steps as counter 1, with its own part fields and boxes.
        temp = compteurx2
        heure2 = Int(temp / (3600 * 10))
        temp = temp - heure2 * 3600 * 10
        minute2 = Int(temp / (60 * 10))
        temp = temp - minute2 * 60 * 10
        If temp < 0 Then temp = 0
        seconde2 = Int(temp / 10)
        temp = temp - seconde2 * 10
        h = Str(heure2).Trim(" ")
        If Len(h) = 1 Then h = "0" & h
        m = Str(minute2).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        s = Str(seconde2).Trim(" ")
        If Len(s) = 1 Then s = "0" & s
        dec = Str(temp).Trim(" ")
        Heure02.Text = h
        Minute02.Text = m
        Seconde02.Text = s

        ' Counter 3, same split and padding.
        temp = compteurx3
        heure3 = Int(temp / (3600 * 10))
        temp = temp - heure3 * 3600 * 10
        minute3 = Int(temp / (60 * 10))
        temp = temp - minute3 * 60 * 10
        If temp < 0 Then temp = 0
        seconde3 = Int(temp / 10)
        temp = temp - seconde3 * 10
        h = Str(heure3).Trim(" ")
        If Len(h) = 1 Then h = "0" & h
        m = Str(minute3).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        s = Str(seconde3).Trim(" ")
        If Len(s) = 1 Then s = "0" & s
        dec = Str(temp).Trim(" ")
        Heure03.Text = h
        Minute03.Text = m
        Seconde03.Text = s

        ' Counter 4, same split and padding.
        temp = compteurx4
        heure4 = Int(temp / (3600 * 10))
        temp = temp - heure4 * 3600 * 10
        minute4 = Int(temp / (60 * 10))
        temp = temp - minute4 * 60 * 10
        If temp < 0 Then temp = 0
        seconde4 = Int(temp / 10)
        temp = temp - seconde4 * 10
        h = Str(heure4).Trim(" ")
        If Len(h) = 1 Then h = "0" & h
        m = Str(minute4).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        s = Str(seconde4).Trim(" ")
        If Len(s) = 1 Then s = "0" & s
        dec = Str(temp).Trim(" ")
        Heure04.Text = h
        Minute04.Text = m
        Seconde04.Text = s

        ' Counter 5, same split and padding.
        temp = compteurx5
        heure5 = Int(temp / (3600 * 10))
        temp = temp - heure5 * 3600 * 10
        minute5 = Int(temp / (60 * 10))
        temp = temp - minute5 * 60 * 10
        If temp < 0 Then temp = 0
        seconde5 = Int(temp / 10)
        temp = temp - seconde5 * 10
        h = Str(heure5).Trim(" ")
        If Len(h) = 1 Then h = "0" & h
        m = Str(minute5).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        s = Str(seconde5).Trim(" ")
        If Len(s) = 1 Then s = "0" & s
        dec = Str(temp).Trim(" ")
        Heure05.Text = h
        Minute05.Text = m
        Seconde05.Text = s

        ' Counter 6, same split and padding.
        temp = compteurx6
        heure6 = Int(temp / (3600 * 10))
        temp = temp - heure6 * 3600 * 10
        minute6 = Int(temp / (60 * 10))
        temp = temp - minute6 * 60 * 10
        If temp < 0 Then temp = 0
        seconde6 = Int(temp / 10)
        temp = temp - seconde6 * 10
        h = Str(heure6).Trim(" ")
        If Len(h) = 1 Then h = "0" & h
        m = Str(minute6).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        s = Str(seconde6).Trim(" ")
        If Len(s) = 1 Then s = "0" & s
        dec = Str(temp).Trim(" ")
        Heure06.Text = h
        Minute06.Text = m
        Seconde06.Text = s

        ' Counter 7, the last block, same split and padding.
        temp = compteurx7
        heure7 = Int(temp / (3600 * 10))
        temp = temp - heure7 * 3600 * 10
        minute7 = Int(temp / (60 * 10))
        temp = temp - minute7 * 60 * 10
        If temp < 0 Then temp = 0
        seconde7 = Int(temp / 10)
        temp = temp - seconde7 * 10
        h = Str(heure7).Trim(" ")
        If Len(h) = 1 Then h = "0" & h
        m = Str(minute7).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        s = Str(seconde7).Trim(" ")
        If Len(s) = 1 Then s = "0" & s
        dec = Str(temp).Trim(" ")
        Heure07.Text = h
        Minute07.Text = m
        Seconde07.Text = s
    End Sub

    ''' <summary>
    ''' When focus leaves the hours box of counter 1, the typed hours are stored and the total is
    ''' rebuilt from them plus the minute1 and seconde1 already held. If those fields are stale, for
    ''' example because affiche_compteurs has not yet run for a changed total, the rebuilt total
    ''' carries the stale parts.
    ''' </summary>
    Private Sub Heure01_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Heure01.Leave
        ' Val reads the leading number of the text and returns 0 for empty or non-numeric text, so
        ' "12h" gives 12 and "abc" gives 0.
        heure1 = Val(Heure01.Text)
        ' An out-of-range entry is reset to 0, not clamped to the limit, so typing 150 shows "00".
        If heure1 > 99 Or heure1 < 0 Then heure1 = 0
        h = Str(heure1).Trim(" ")
        If Len(h) = 1 Then h = "0" & h
        Heure01.Text = h
        ' Ten ticks per second, so 1 h 16 min 7 s gives (3600 + 960 + 7) * 10 = 44670.
        compteurx1 = ((heure1 * 3600) + (minute1 * 60) + seconde1) * 10
        ' compteur1 is always recomputed right after compteurx1, so the scaled copy never lags the
        ' edit.
        compteur1 = compteurx1 * coeff1
    End Sub

    ''' <summary>
    ''' Same as the counter 1 hours handler, plus an update of the ok2 flag.
    ''' </summary>
    Private Sub Heure02_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Heure02.Leave
        heure2 = Val(Heure02.Text)
        If heure2 > 99 Or heure2 < 0 Then heure2 = 0
        h = Str(heure2).Trim(" ")
        If Len(h) = 1 Then h = "0" & h
        Heure02.Text = h
        compteurx2 = ((heure2 * 3600) + (minute2 * 60) + seconde2) * 10
        compteur2 = compteurx2 * coeff2
        ' ok2 is reset to 0 only when the new total is above zero; a total of zero leaves ok2
        ' unchanged. Counter 1 handlers have no such flag.
        If compteurx2 > 0 Then ok2 = 0
    End Sub

    ''' <summary>
    ''' Hours handler for counter 3, same steps, with ok3 reset on a positive total.
    ''' </summary>
    Private Sub Heure03_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Heure03.Leave
        heure3 = Val(Heure03.Text)
        If heure3 > 99 Or heure3 < 0 Then heure3 = 0
        h = Str(heure3).Trim(" ")
        If Len(h) = 1 Then h = "0" & h
        Heure03.Text = h
        compteurx3 = ((heure3 * 3600) + (minute3 * 60) + seconde3) * 10
        compteur3 = compteurx3 * coeff3
        If compteurx3 > 0 Then ok3 = 0
    End Sub

    Private Sub Heure04_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Heure04.Leave
        heure4 = Val(Heure04.Text)
        If heure4 > 99 Or heure4 < 0 Then heure4 = 0
        h = Str(heure4).Trim(" ")
        If Len(h) = 1 Then h = "0" & h
        Heure04.Text = h
        compteurx4 = ((heure4 * 3600) + (minute4 * 60) + seconde4) * 10
        compteur4 = compteurx4 * coeff4
        If compteurx4 > 0 Then ok4 = 0
    End Sub

    ''' <summary>
    ''' Hours handler for counter 5, same steps, with ok5 reset.
    ''' </summary>
    Private Sub Heure05_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Heure05.Leave
        heure5 = Val(Heure05.Text)
        If heure5 > 99 Or heure5 < 0 Then heure5 = 0
        h = Str(heure5).Trim(" ")
        If Len(h) = 1 Then h = "0" & h
        Heure05.Text = h
        compteurx5 = ((heure5 * 3600) + (minute5 * 60) + seconde5) * 10
        compteur5 = compteurx5 * coeff5
        If compteurx5 > 0 Then ok5 = 0
    End Sub

    Private Sub Heure06_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Heure06.Leave
        heure6 = Val(Heure06.Text)
        If heure6 > 99 Or heure6 < 0 Then heure6 = 0
        h = Str(heure6).Trim(" ")
        If Len(h) = 1 Then h = "0" & h
        Heure06.Text = h
        compteurx6 = ((heure6 * 3600) + (minute6 * 60) + seconde6) * 10
        compteur6 = compteurx6 * coeff6
        If compteurx6 > 0 Then ok6 = 0
    End Sub

    ''' <summary>
    ''' Hours handler for counter 7, same steps, with ok7 reset.
    ''' </summary>
    Private Sub Heure07_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Heure07.Leave
        heure7 = Val(Heure07.Text)
        If heure7 > 99 Or heure7 < 0 Then heure7 = 0
        h = Str(heure7).Trim(" ")
        If Len(h) = 1 Then h = "0" & h
        Heure07.Text = h
        compteurx7 = ((heure7 * 3600) + (minute7 * 60) + seconde7) * 10
        compteur7 = compteurx7 * coeff7
        If compteurx7 > 0 Then ok7 = 0
    End Sub

    ''' <summary>
    ''' Minutes handler for counter 1. It follows the same parse, check, pad and rebuild order as
    ''' the hours handler, using heure1 and seconde1 as stored.
    ''' </summary>
    Private Sub minute01_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minute01.Leave
        minute1 = Val(Minute01.Text)
        ' Minutes are limited to 0 to 59, and anything else becomes 0. For example, 75 does not
        ' carry over into an extra hour.
        If minute1 > 59 Or minute1 < 0 Then minute1 = 0
        m = Str(minute1).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        Minute01.Text = m
        ' The formula matches the hours handler, so entering 30 in this box with 1 h and 7 s
        ' stored gives (3600 + 1800 + 7) * 10 = 54070.
        compteurx1 = ((heure1 * 3600) + (minute1 * 60) + seconde1) * 10
        compteur1 = compteurx1 * coeff1
    End Sub

    ''' <summary>
    ''' Minutes handler for counter 2, also resetting ok2 on a positive total.
    ''' </summary>
    Private Sub minute02_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minute02.Leave
        minute2 = Val(Minute02.Text)
        If minute2 > 59 Or minute2 < 0 Then minute2 = 0
        m = Str(minute2).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        Minute02.Text = m
        compteurx2 = ((heure2 * 3600) + (minute2 * 60) + seconde2) * 10
        compteur2 = compteurx2 * coeff2
        If compteurx2 > 0 Then ok2 = 0
    End Sub

    Private Sub minute03_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minute03.Leave
        minute3 = Val(Minute03.Text)
        If minute3 > 59 Or minute3 < 0 Then minute3 = 0
        m = Str(minute3).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        Minute03.Text = m
        compteurx3 = ((heure3 * 3600) + (minute3 * 60) + seconde3) * 10
        compteur3 = compteurx3 * coeff3
        If compteurx3 > 0 Then ok3 = 0
    End Sub

    Private Sub minute04_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minute04.Leave
        minute4 = Val(Minute04.Text)
        If minute4 > 59 Or minute4 < 0 Then minute4 = 0
        m = Str(minute4).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        Minute04.Text = m
        compteurx4 = ((heure4 * 3600) + (minute4 * 60) + seconde4) * 10
        compteur4 = compteurx4 * coeff4
        If compteurx4 > 0 Then ok4 = 0
    End Sub

    ''' <summary>
    ''' Minutes handler for counter 5, same steps.
    ''' </summary>
    Private Sub minute05_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minute05.Leave
        minute5 = Val(Minute05.Text)
        If minute5 > 59 Or minute5 < 0 Then minute5 = 0
        m = Str(minute5).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        Minute05.Text = m
        compteurx5 = ((heure5 * 3600) + (minute5 * 60) + seconde5) * 10
        compteur5 = compteurx5 * coeff5
        If compteurx5 > 0 Then ok5 = 0
    End Sub

    Private Sub minute06_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minute06.Leave
        minute6 = Val(Minute06.Text)
        If minute6 > 59 Or minute6 < 0 Then minute6 = 0
        m = Str(minute6).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        Minute06.Text = m
        compteurx6 = ((heure6 * 3600) + (minute6 * 60) + seconde6) * 10
        compteur6 = compteurx6 * coeff6
        If compteurx6 > 0 Then ok6 = 0
    End Sub

    ''' <summary>
    ''' Minutes handler for counter 7, same steps, with ok7 reset.
    ''' </summary>
    Private Sub minute07_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minute07.Leave
        minute7 = Val(Minute07.Text)
        If minute7 > 59 Or minute7 < 0 Then minute7 = 0
        m = Str(minute7).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        Minute07.Text = m
        compteurx7 = ((heure7 * 3600) + (minute7 * 60) + seconde7) * 10
        compteur7 = compteurx7 * coeff7
        If compteurx7 > 0 Then ok7 = 0
    End Sub

    ''' <summary>
    ''' Seconds handler for counter 1, with the same parse, range check, padding and rebuild.
    ''' </summary>
    Private Sub seconde01_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seconde01.Leave
        seconde1 = Val(Seconde01.Text)
        ' Seconds are limited to 0 to 59, and any other value becomes 0.
        If seconde1 > 59 Or seconde1 < 0 Then seconde1 = 0
        ' The minutes buffer m is reused for the seconds text, so after this handler m no longer
        ' holds the last minutes string.
        m = Str(seconde1).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        Seconde01.Text = m
        compteurx1 = ((heure1 * 3600) + (minute1 * 60) + seconde1) * 10
        compteur1 = compteurx1 * coeff1
    End Sub

    ''' <summary>
    ''' Seconds handler for counter 2, with ok2 reset on a positive total.
    ''' </summary>
    Private Sub seconde02_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seconde02.Leave
        seconde2 = Val(Seconde02.Text)
        If seconde2 > 59 Or seconde2 < 0 Then seconde2 = 0
        m = Str(seconde2).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        Seconde02.Text = m
        compteurx2 = ((heure2 * 3600) + (minute2 * 60) + seconde2) * 10
        compteur2 = compteurx2 * coeff2
        If compteurx2 > 0 Then ok2 = 0
    End Sub

    Private Sub seconde03_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seconde03.Leave
        seconde3 = Val(Seconde03.Text)
        If seconde3 > 59 Or seconde3 < 0 Then seconde3 = 0
        m = Str(seconde3).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        Seconde03.Text = m
        compteurx3 = ((heure3 * 3600) + (minute3 * 60) + seconde3) * 10
        compteur3 = compteurx3 * coeff3
        If compteurx3 > 0 Then ok3 = 0
    End Sub

    ''' <summary>
    ''' Seconds handler for counter 4, same steps, with ok4 reset.
    ''' </summary>
    Private Sub seconde04_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seconde04.Leave
        seconde4 = Val(Seconde04.Text)
        If seconde4 > 59 Or seconde4 < 0 Then seconde4 = 0
        m = Str(seconde4).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        Seconde04.Text = m
        compteurx4 = ((heure4 * 3600) + (minute4 * 60) + seconde4) * 10
        compteur4 = compteurx4 * coeff4
        If compteurx4 > 0 Then ok4 = 0
    End Sub

    ''' <summary>
    ''' Seconds handler for counter 5, same steps.
    ''' </summary>
    Private Sub seconde05_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seconde05.Leave
        seconde5 = Val(Seconde05.Text)
        If seconde5 > 59 Or seconde5 < 0 Then seconde5 = 0
        m = Str(seconde5).Trim(" ")
        If Len(m) = 1 Then m = "0" & m
        Seconde05.Text = m
        compteurx5 = ((heure5 * 3600) + (minute5 * 60) + seconde5) * 10
        compteur5 = compteurx5 * coeff5
        ' A total of zero, such as 00:00:00, leaves ok5 as it was, the same as in the other
        ' handlers.
        If compteurx5 > 0 Then ok5 = 0
    End Sub

End Class

' Runs a main countdown and six stage times, all in tenths of a second, where each stage fires as
' the main countdown reaches it. Depart01 toggles between starting and pausing. Starting stamps a
' tick-count baseline and enables Timer01. Pausing rereads every time box into the compteurx
' fields, so the next start counts down from what is shown. Each Timer01 tick subtracts elapsed
' tenths from compteurx1, redraws the main display and moves each stage's ok state from 0 through
' alert (1) and lag (2) to done (3), with a sound and a colour change at each step. Form1_Load
' runs first: it checks that the three sound files exist in the working directory and resets the
' coefficients and stage states.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Protected Friend WithEvents Clear As System.Windows.Forms.Button
    Protected Friend WithEvents Top As System.Windows.Forms.Button


#Region "Départ"
    'Depart
    Private Sub Depart01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Depart01.Click
        ' route 0 means stopped and the button starts; route 1 means running and the button
        ' pauses.
        Select Case route
            Case 0
                ' Val returns 0 for empty or non-numeric text, so blank main boxes count as zero
                ' and are refused.
                If Val(Heure01.Text) = 0 And Val(Minute01.Text) = 0 And Val(Seconde01.Text) = 0 Then MsgBox("Le temps le plus long ne peut être égal à 0") : Exit Sub
                ' Stage times may not exceed the main time, because every stage fires while the
                ' main countdown passes it.
                If (compteurx2 > compteurx1 Or compteurx3 > compteurx1 Or compteurx4 > compteurx1 Or compteurx5 > compteurx1 Or compteurx6 > compteurx1 Or compteurx7 > compteurx1) Then MsgBox("Le temps le plus long doit être mis dans les champs supérieurs.") : Exit Sub
                ' Times are in tenths: 36000 per hour, 600 per minute, 10 per second. An empty or
                ' zero entry starts in state 3 and is skipped; a skipped entry that now holds a time
                ' restarts at 0. The others keep their state, so a stage paused after its alert still
                ' gives its lag and end.
                If Val(Heure02.Text) * 36000 + Val(Minute02.Text) * 600 + Val(Seconde02.Text) * 10 = 0 Then ok2 = 3 Else If ok2 = 3 Then ok2 = 0
                If Val(Heure03.Text) * 36000 + Val(Minute03.Text) * 600 + Val(Seconde03.Text) * 10 = 0 Then ok3 = 3 Else If ok3 = 3 Then ok3 = 0
                If Val(Heure04.Text) * 36000 + Val(Minute04.Text) * 600 + Val(Seconde04.Text) * 10 = 0 Then ok4 = 3 Else If ok4 = 3 Then ok4 = 0
                If Val(Heure05.Text) * 36000 + Val(Minute05.Text) * 600 + Val(Seconde05.Text) * 10 = 0 Then ok5 = 3 Else If ok5 = 3 Then ok5 = 0
                If Val(Heure06.Text) * 36000 + Val(Minute06.Text) * 600 + Val(Seconde06.Text) * 10 = 0 Then ok6 = 3 Else If ok6 = 3 Then ok6 = 0
                If Val(Heure07.Text) * 36000 + Val(Minute07.Text) * 600 + Val(Seconde07.Text) * 10 = 0 Then ok7 = 3 Else If ok7 = 3 Then ok7 = 0


                ' The baseline is taken on every start, so after a pause the elapsed time counts
                ' again from zero against the remaining time stored at the pause.
                tick = GetTickCount()
                Timer01.Enabled = True
                Depart01.Text = "Pause"
                route = 1
            Case 1
                Timer01.Enabled = False
                Depart01.Text = "Départ"
                route = 0
                ' While running, the main boxes show the remaining time, so rereading them stores
                ' the remaining tenths. The tenth digit is dropped. For example, a display of
                ' 00:01:05 with tenth 7 stores 650, and the next start resumes from 1:05.0.
                compteurx1 = ((Val(Heure01.Text)) * 3600 + (Val(Minute01.Text)) * 60 + (Val(Seconde01.Text))) * 10
                compteurx2 = ((Val(Heure02.Text)) * 3600 + (Val(Minute02.Text)) * 60 + (Val(Seconde02.Text))) * 10
                compteurx3 = ((Val(Heure03.Text)) * 3600 + (Val(Minute03.Text)) * 60 + (Val(Seconde03.Text))) * 10
                compteurx4 = ((Val(Heure04.Text)) * 3600 + (Val(Minute04.Text)) * 60 + (Val(Seconde04.Text))) * 10
                compteurx5 = ((Val(Heure05.Text)) * 3600 + (Val(Minute05.Text)) * 60 + (Val(Seconde05.Text))) * 10
                compteurx6 = ((Val(Heure06.Text)) * 3600 + (Val(Minute06.Text)) * 60 + (Val(Seconde06.Text))) * 10
                compteurx7 = ((Val(Heure07.Text)) * 3600 + (Val(Minute07.Text)) * 60 + (Val(Seconde07.Text))) * 10
                ' Each compteur is its compteurx value scaled by its coefficient, which Load sets
                ' to 1. The tick handler reads only the compteurx values.
                compteur1 = compteurx1 * coeff1
                compteur2 = compteurx2 * coeff2
                compteur3 = compteurx3 * coeff3
                compteur4 = compteurx4 * coeff4
                compteur5 = compteurx5 * coeff5
                compteur6 = compteurx6 * coeff6
                compteur7 = compteurx7 * coeff7
        End Select
    End Sub
#End Region

#Region "Mise à zéro des coefficients et OK"
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        XA1.BackColor = Color.Gold
        XB1.BackColor = Color.Gold
        XC1.BackColor = Color.Gold
        XD1.BackColor = Color.Gold
        XE1.BackColor = Color.Gold
        XF1.BackColor = Color.Gold

        ' The paths are relative, so the wav files are looked up in the current working directory.
        ' Closing the form here skips the resets below.
        If Not System.IO.File.Exists("fin.wav") Then MsgBox("Manque fichier fin.wav") : Me.Close() : Exit Sub
        If Not System.IO.File.Exists("alarm.wav") Then MsgBox("Manque fichier alarm.wav") : Me.Close() : Exit Sub
        If Not System.IO.File.Exists("lag.wav") Then MsgBox("Manque fichier lag.wav") : Me.Close() : Exit Sub


        coeff1 = 1
        coeff2 = 1
        coeff3 = 1
        coeff4 = 1
        coeff5 = 1
        coeff6 = 1
        coeff7 = 1

        XA1.BackColor = Color.Gold
        XB1.BackColor = Color.Gold
        XC1.BackColor = Color.Gold
        XD1.BackColor = Color.Gold
        XE1.BackColor = Color.Gold
        XF1.BackColor = Color.Gold
        XG1.BackColor = Color.Gold

        ' State 0 means that no stage event has fired yet. Depart01 later sets state 3 for stages
        ' whose time is zero.
        ok2 = 0
        ok3 = 0
        ok4 = 0
        ok5 = 0
        ok6 = 0
        ok7 = 0
    End Sub
#End Region

#Region "Timer01"
    Private Sub Timer01_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer01.Tick
        tock = GetTickCount()
        ' Milliseconds since the last start, kept modulo 2^32 across the tick count's wrap, divided
        ' by 100 and rounded down, give elapsed tenths. For example, 2590 ms gives 25, so the
        ' first tick after a start still shows the tenth it started on.
        diff = Int(((tock - tick) And &HFFFFFFFFL) / 100)

        ' Lag and Alerte are entered in seconds and converted to tenths. They are reread on every
        ' tick, so edits take effect while the countdown runs.
        lags = Val(Lag.Text) * 10
        alertes = Val(Alerte.Text) * 10

        'Compteur1
        If compteurx1 - diff < 1 Then
            ' When less than one tenth remains, Exit Sub leaves the tick after the end sound,
            ' timer stop and nettoyage, so no stage check runs on that final tick.
            Heure01.Text = "--" : Minute01.Text = "--" : Seconde01.Text = "--"
            My.Computer.Audio.Play("fin.wav")
            Timer01.Enabled = False
            nettoyage()
            Exit Sub
        End If
        ' Worked example: compteurx1 = 36610 and diff = 25 give temp 36585, then 1 hour and 585
        ' left, 0 minutes, 58 seconds and 5 tenths, shown as 01:00:58 with tenth 5.
        temp = (compteurx1 - diff)
        heure1 = Int(temp / 36000)
        temp = temp - heure1 * 36000
        minute1 = Int(temp / 600)
        temp = temp - minute1 * 600
        ' Guards the seconds step against a negative remainder.
        If temp < 0 Then temp = 0
        seconde1 = Int(temp / 10)
        temp = temp - (seconde1 * 10)
        ' Str puts a leading space before a non-negative number, so the text is trimmed and then
        ' padded to two digits.
        h = Str(heure1).Trim(" ")
        If Len(h) = 1 Then h = "0" + h
        m = Str(minute1).Trim(" ")
        If Len(m) = 1 Then m = "0" + m
        s = Str(seconde1).Trim(" ")
        If Len(s) = 1 Then s = "0" + s
        ' The remainder is 0 to 9 here, so the tenth display takes a single digit without padding.
        dec = Str(temp).Trim(" ")
        Heure01.Text = h
        Minute01.Text = m
        Seconde01.Text = s
        Dizieme.Text = dec
        'Compteur2
        If compteurx2 + alertes = compteurx1 - diff And ok2 = 0 Then My.Computer.Audio.Play("alarm.wav") : Heure02.ForeColor = Color.Blue : Minute02.ForeColor = Color.Blue : Seconde02.ForeColor = Color.Blue : ok2 = 1
        ' The lag needs state 1, and the countdown reaches the larger offset first, so the alert
        ' offset must be larger than the lag offset for the lag and end steps to fire.
        If compteurx2 + lags = compteurx1 - diff And ok2 = 1 Then My.Computer.Audio.Play("lag.wav") : Heure02.ForeColor = Color.Red : Minute02.ForeColor = Color.Red : Seconde02.ForeColor = Color.Red : ok2 = 2
        ' The stage boxes show dashes once the stage is done. Val reads the dashes as 0, so the
        ' next pause stores 0 and the next start marks the stage as skipped.
        If compteurx2 = compteurx1 - diff And ok2 = 2 Then My.Computer.Audio.Play("fin.wav") : Heure02.ForeColor = Color.Black : Minute02.ForeColor = Color.Black : Seconde02.ForeColor = Color.Black : Heure02.Text = "--" : Minute02.Text = "--" : Seconde02.Text = "--" : ok2 = 3
        'Compteur3
        If compteurx3 + alertes = compteurx1 - diff And ok3 = 0 Then My.Computer.Audio.Play("alarm.wav") : Heure03.ForeColor = Color.Blue : Minute03.ForeColor = Color.Blue : Seconde03.ForeColor = Color.Blue : ok3 = 1
        If compteurx3 + lags = compteurx1 - diff And ok3 = 1 Then My.Computer.Audio.Play("lag.wav") : Heure03.ForeColor = Color.Red : Minute03.ForeColor = Color.Red : Seconde03.ForeColor = Color.Red : ok3 = 2
        If compteurx3 = compteurx1 - diff And ok3 = 2 Then My.Computer.Audio.Play("fin.wav") : Heure03.ForeColor = Color.Black : Minute03.ForeColor = Color.Black : Seconde03.ForeColor = Color.Black : Heure03.Text = "--" : Minute03.Text = "--" : Seconde03.Text = "--" : ok3 = 3
        'Compteur4
        If compteurx4 + alertes = compteurx1 - diff And ok4 = 0 Then My.Computer.Audio.Play("alarm.wav") : Heure04.ForeColor = Color.Blue : Minute04.ForeColor = Color.Blue : Seconde04.ForeColor = Color.Blue : ok4 = 1
        If compteurx4 + lags = compteurx1 - diff And ok4 = 1 Then My.Computer.Audio.Play("lag.wav") : Heure04.ForeColor = Color.Red : Minute04.ForeColor = Color.Red : Seconde04.ForeColor = Color.Red : ok4 = 2
        If compteurx4 = compteurx1 - diff And ok4 = 2 Then My.Computer.Audio.Play("fin.wav") : Heure04.ForeColor = Color.Black : Minute04.ForeColor = Color.Black : Seconde04.ForeColor = Color.Black : Heure04.Text = "--" : Minute04.Text = "--" : Seconde04.Text = "--" : ok4 = 3
        'Compteur5
        If compteurx5 + alertes = compteurx1 - diff And ok5 = 0 Then My.Computer.Audio.Play("alarm.wav") : Heure05.ForeColor = Color.Blue : Minute05.ForeColor = Color.Blue : Seconde05.ForeColor = Color.Blue : ok5 = 1
        If compteurx5 + lags = compteurx1 - diff And ok5 = 1 Then My.Computer.Audio.Play("lag.wav") : Heure05.ForeColor = Color.Red : Minute05.ForeColor = Color.Red : Seconde05.ForeColor = Color.Red : ok5 = 2
        If compteurx5 = compteurx1 - diff And ok5 = 2 Then My.Computer.Audio.Play("fin.wav") : Heure05.ForeColor = Color.Black : Minute05.ForeColor = Color.Black : Seconde05.ForeColor = Color.Black : Heure05.Text = "--" : Minute05.Text = "--" : Seconde05.Text = "--" : ok5 = 3
        'Compteur6
        If compteurx6 + alertes = compteurx1 - diff And ok6 = 0 Then My.Computer.Audio.Play("alarm.wav") : Heure06.ForeColor = Color.Blue : Minute06.ForeColor = Color.Blue : Seconde06.ForeColor = Color.Blue : ok6 = 1
        If compteurx6 + lags = compteurx1 - diff And ok6 = 1 Then My.Computer.Audio.Play("lag.wav") : Heure06.ForeColor = Color.Red : Minute06.ForeColor = Color.Red : Seconde06.ForeColor = Color.Red : ok6 = 2
        If compteurx6 = compteurx1 - diff And ok6 = 2 Then My.Computer.Audio.Play("fin.wav") : Heure06.ForeColor = Color.Black : Minute06.ForeColor = Color.Black : Seconde06.ForeColor = Color.Black : Heure06.Text = "--" : Minute06.Text = "--" : Seconde06.Text = "--" : ok6 = 3
        'Compteur7
        If compteurx7 + alertes = compteurx1 - diff And ok7 = 0 Then My.Computer.Audio.Play("alarm.wav") : Heure07.ForeColor = Color.Blue : Minute07.ForeColor = Color.Blue : Seconde07.ForeColor = Color.Blue : ok7 = 1
        If compteurx7 + lags = compteurx1 - diff And ok7 = 1 Then My.Computer.Audio.Play("lag.wav") : Heure07.ForeColor = Color.Red : Minute07.ForeColor = Color.Red : Seconde07.ForeColor = Color.Red : ok7 = 2
        ' Each stage is checked on its own, so several stages sharing a target time all fire on
        ' the same tick, and their sounds follow one another in stage order.
        If compteurx7 = compteurx1 - diff And ok7 = 2 Then My.Computer.Audio.Play("fin.wav") : Heure07.ForeColor = Color.Black : Minute07.ForeColor = Color.Black : Seconde07.ForeColor = Color.Black : Heure07.Text = "--" : Minute07.Text = "--" : Seconde07.Text = "--" : ok7 = 3
    End Sub
#End Region

End Class

''' <summary>
''' Runs a memory game of flag pairs on 24 clickable fields. Form1_Load links field numbers 0–23 and
''' flag numbers 0–12 to their picture boxes by list order. Each field's click handler locks that
''' field and passes its number to KlickAuswerten, and the second click of a turn compares the flag
''' numbers of both fields. That comparison starts one of two one-shot timers: Timer2 (0.5 s)
''' removes a matching pair and checks for the end, while Timer1 (2 s) redraws the green fields
''' after a miss; Timer3 (3 s) ends the preview. intKlicks, intAuswahl and intVersuche carry the
''' turn and attempt state between these handlers.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' intKlicks counts the clicks of the current turn (0, 1 or 2) and also serves as the write
    ''' index into intAuswahl; intVersuche counts finished turns, whether they matched or not.
    ''' </summary>
    Private intVersuche, intKlicks As Integer
    ''' <summary>
    ''' Holds the field numbers of the first and second click at indices 1 and 2; index 0 is never
    ''' written because intKlicks is raised before it is used as the index.
    ''' </summary>
    Private intAuswahl(2) As Integer
    ''' <summary>
    ''' Looked up in the program's startup folder by ZeigeSpielAnleitung.
    ''' </summary>
    Private Const strSPIELANLEITUNG As String = "sp_flaggen.pdf"

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The list index must equal the field number, since the click handlers, ProbeEnde and
        ' Timer2_Tick address fields by that index.
        ZeichneBilder.Add(Pic0)         'Bildfeld-Nr. 0
        ZeichneBilder.Add(Pic1)         '1
        ZeichneBilder.Add(Pic2)         '2
        ZeichneBilder.Add(Pic3)         '3
        ZeichneBilder.Add(Pic4)         '4
        ZeichneBilder.Add(Pic5)         '5
        ZeichneBilder.Add(Pic6)         '6
        ZeichneBilder.Add(Pic7)         '7
        ZeichneBilder.Add(Pic8)         '8
        ZeichneBilder.Add(Pic9)         '9
        ZeichneBilder.Add(Pic10)        '10
        ZeichneBilder.Add(Pic11)        '11
        ZeichneBilder.Add(Pic12)        '12
        ZeichneBilder.Add(Pic13)        '13
        ZeichneBilder.Add(Pic14)        '14
        ZeichneBilder.Add(Pic15)        '15
        ZeichneBilder.Add(Pic16)        '16
        ZeichneBilder.Add(Pic17)        '17
        ZeichneBilder.Add(Pic18)        '18
        ZeichneBilder.Add(Pic19)        '19
        ZeichneBilder.Add(Pic20)        '20
        ZeichneBilder.Add(Pic21)        '21
        ZeichneBilder.Add(Pic22)        '22
        ZeichneBilder.Add(Pic23)        '23

        ' Likewise the list index is the flag number that intBildFeldPosition yields for a field,
        ' so two fields match exactly when they map to the same index here.
        BildNr.Add(FrmFlaggen.PicFlagge0)     'Flaggen-Nr. 0
        BildNr.Add(FrmFlaggen.PicFlagge1)     '1
        BildNr.Add(FrmFlaggen.PicFlagge2)     '2
        BildNr.Add(FrmFlaggen.PicFlagge3)     '3
        BildNr.Add(FrmFlaggen.PicFlagge4)     '4
        BildNr.Add(FrmFlaggen.PicFlagge5)     '5
        BildNr.Add(FrmFlaggen.PicFlagge6)     '6
        BildNr.Add(FrmFlaggen.PicFlagge7)     '7
        BildNr.Add(FrmFlaggen.PicFlagge8)     '8
        BildNr.Add(FrmFlaggen.PicFlagge9)     '9
        BildNr.Add(FrmFlaggen.PicFlagge10)    '10
        BildNr.Add(FrmFlaggen.PicFlagge11)    '11
        BildNr.Add(FrmFlaggen.PicFlagge12)    '12

        CmdEnde.Text = "B&eenden"
        CmdHilfe.Text = "&Spielanleitung"
        CmdVorschau.Text = "&Vorschau"
        CmdNeu.Text = "&Neues Spiel"
        Me.Text = "Flaggenspiel"
        ' The Integer 0 is converted to the text "0" on assignment.
        LblVersuche.Text = 0
        ' Runs last, once both lists hold all their entries.
        StarteSpiel()
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        BeendeDasSpiel()
    End Sub

    Private Sub BeendeDasSpiel()                        'Ausgelagert (Sub)
        ' Button2 (No) is the default, so pressing Enter keeps the game open; only Yes closes the
        ' form.
        Dim msgReturn = MessageBox.Show _
            ("Bist Du sicher," & vbCrLf & "dass Du das Spiel beenden möchtest?" _
             , "Spiel beenden", MessageBoxButtons.YesNo _
             , MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If msgReturn = vbYes Then Me.Close()
    End Sub

    Private Sub KlickAuswerten(intPosition As Integer)
        ' Preview is allowed only before the first click of a game; from here it stays off until
        ' StarteEinNeuesSpiel turns it back on.
        CmdVorschau.Enabled = False     'Vorschau-Schutz
        MnuVorschau.Enabled = False     'Vorschau-Schutz
        ' Precondition: intKlicks is 0 or 1 on entry. After the second click SperreKlicks is
        ' called, and only AuswertungBilder or a new game sets intKlicks back to 0, which keeps
        ' the index within intAuswahl's bounds 0–2.
        intKlicks += 1
        intAuswahl(intKlicks) = intPosition
        ' Shows the flag behind the field: the field number picks the picture box,
        ' intBildFeldPosition turns it into a flag number, and BildNr supplies that flag's image.
        ZeichneBilder(intPosition).Image = BildNr(intBildFeldPosition(intPosition)).Image    'Klick-Position-Bild=Bild in Feldposition
        LblInfo.Text = "Klicke auf ein weiteres grünes Feld."
        If intKlicks = 2 Then
            SperreKlicks()                          'Alle Klicks sperren
            'intAuswahl(0) spielt keine Rolle
            If intBildFeldPosition(intAuswahl(1)) = intBildFeldPosition(intAuswahl(2)) Then         'Gleiche Positionsnummer der Bilder?
                LblInfo.Text = "Übereinstimmung:" & vbCrLf & "Die Flaggen sind identisch."
                ' The short delay lets the player see the second flag before Timer2_Tick removes
                ' the pair.
                Timer2.Interval = 500       'Timer auf 0,5 Sekunden setzen
                Timer2.Start()
                If MnuSoundAn.Checked = True Then
                    ' Errors from playing the sound, such as a missing file, are swallowed so the
                    ' match is still scored.
                    Try
                        My.Computer.Audio.Play("TADA.WAV", AudioPlayMode.Background)        'Besonderheit VB.NET: TADA.WAV muss im Debug-Ordner liegen!
                    Catch ex As Exception
                    End Try
                End If
            Else
                LblInfo.Text = "Keine Übereinstimmung:" & vbCrLf & "Merke Dir die Positionen der Flaggen."
                ' The longer delay gives time to memorise both flags before Timer1_Tick ends the
                ' turn.
                Timer1.Interval = 2000      '2 Sekunden
                Timer1.Start()
            End If
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Windows Forms timers repeat until stopped, so stopping first makes each turn end only
        ' once.
        Timer1.Stop()
        ZeichneGrueneFelder()       'Felder zeichnen
        AuswertungBilder()         'Versuche erhöhen
    End Sub

    ''' <summary>
    ''' Match path: after 0.5 s the pair is removed. ProbeEnde then counts the attempt and, once
    ''' no tile is left, ends the game.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Timer2.Stop()
        ' intAuswahl(1) and intAuswahl(2) still name this turn's two fields; they are overwritten
        ' only by the next turn's clicks.
        ZeichneBilder(intAuswahl(1)).Visible = False        'Bilder löschen/wegnehmen
        ZeichneBilder(intAuswahl(2)).Visible = False
        Call ProbeEnde()
        Timer1.Stop()
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ' Stopped first for the same reason as in Timer1_Tick: the preview ends after a single
        ' 3-second tick.
        Timer3.Stop()
        ZeichneGrueneFelder()       'Felder zeichnen
        ' Unlike Timer1_Tick, no attempt is counted here, and intKlicks is still 0 because the
        ' preview is only reachable before the first click of a game.
        GibKlicksFrei()             'Alle Klicks freigeben
        LblInfo.Text = "Klicke auf ein grünes Feld," & vbCrLf & "um eine Flagge aufzudecken."
    End Sub

    Private Sub Pic0_Click(sender As Object, e As EventArgs) Handles Pic0.Click
        ' booGesperrt blocks a second click on a field that is already open, and the lock is set
        ' before KlickAuswerten so the same field cannot fill both slots of intAuswahl. Each of
        ' the 24 field handlers follows this pattern with its own field number.
        If booGesperrt(0) = True Then Exit Sub
        booGesperrt(0) = True
        KlickAuswerten(0)
    End Sub

    Private Sub Pic1_Click(sender As Object, e As EventArgs) Handles Pic1.Click
        If booGesperrt(1) = True Then Exit Sub
        booGesperrt(1) = True
        KlickAuswerten(1)
    End Sub

    Private Sub Pic2_Click(sender As Object, e As EventArgs) Handles Pic2.Click
        If booGesperrt(2) = True Then Exit Sub
        booGesperrt(2) = True
        KlickAuswerten(2)
    End Sub

    Private Sub Pic3_Click(sender As Object, e As EventArgs) Handles Pic3.Click
        If booGesperrt(3) = True Then Exit Sub
        booGesperrt(3) = True
        KlickAuswerten(3)
    End Sub

    Private Sub Pic4_Click(sender As Object, e As EventArgs) Handles Pic4.Click
        If booGesperrt(4) = True Then Exit Sub
        booGesperrt(4) = True
        KlickAuswerten(4)
    End Sub

    Private Sub Pic5_Click(sender As Object, e As EventArgs) Handles Pic5.Click
        If booGesperrt(5) = True Then Exit Sub
        booGesperrt(5) = True
        KlickAuswerten(5)
    End Sub

    Private Sub Pic6_Click(sender As Object, e As EventArgs) Handles Pic6.Click
        If booGesperrt(6) = True Then Exit Sub
        booGesperrt(6) = True
        KlickAuswerten(6)
    End Sub

    Private Sub Pic7_Click(sender As Object, e As EventArgs) Handles Pic7.Click
        If booGesperrt(7) = True Then Exit Sub
        booGesperrt(7) = True
        KlickAuswerten(7)
    End Sub

    Private Sub Pic8_Click(sender As Object, e As EventArgs) Handles Pic8.Click
        If booGesperrt(8) = True Then Exit Sub
        booGesperrt(8) = True
        KlickAuswerten(8)
    End Sub

    Private Sub Pic9_Click(sender As Object, e As EventArgs) Handles Pic9.Click
        If booGesperrt(9) = True Then Exit Sub
        booGesperrt(9) = True
        KlickAuswerten(9)
    End Sub

    Private Sub Pic10_Click(sender As Object, e As EventArgs) Handles Pic10.Click
        If booGesperrt(10) = True Then Exit Sub
        booGesperrt(10) = True
        KlickAuswerten(10)
    End Sub

    Private Sub Pic11_Click(sender As Object, e As EventArgs) Handles Pic11.Click
        If booGesperrt(11) = True Then Exit Sub
        booGesperrt(11) = True
        KlickAuswerten(11)
    End Sub

    Private Sub Pic12_Click(sender As Object, e As EventArgs) Handles Pic12.Click
        If booGesperrt(12) = True Then Exit Sub
        booGesperrt(12) = True
        KlickAuswerten(12)
    End Sub

    Private Sub Pic13_Click(sender As Object, e As EventArgs) Handles Pic13.Click
        If booGesperrt(13) = True Then Exit Sub
        booGesperrt(13) = True
        KlickAuswerten(13)
    End Sub

    Private Sub Pic14_Click(sender As Object, e As EventArgs) Handles Pic14.Click
        If booGesperrt(14) = True Then Exit Sub
        booGesperrt(14) = True
        KlickAuswerten(14)
    End Sub

    Private Sub Pic15_Click(sender As Object, e As EventArgs) Handles Pic15.Click
        If booGesperrt(15) = True Then Exit Sub
        booGesperrt(15) = True
        KlickAuswerten(15)
    End Sub

    Private Sub AuswertungBilder()          'Prozedur zum Ergebnistext und Versuchszähler ausgelagert
        intKlicks = 0       'für nächste Prüfung wieder auf VORHER setzen
        ' Reached both after a mismatch and after a non-final match, so every completed turn adds
        ' exactly one attempt; the final match is counted in ProbeEnde instead.
        intVersuche += 1
        ' Pairs with the SperreKlicks call made on the second click of the turn.
        GibKlicksFrei()
        LblVersuche.Text = intVersuche.ToString     'Versuchszähler erhöhen
        LblInfo.Text = "Klicke auf ein grünes Feld," & vbCrLf & "um eine Flagge aufzudecken."
    End Sub

    Private Sub ProbeEnde()                  'Prozedur sollte Bilder auswerten
        Dim intZaehler As Integer = 0
        ' Example: with 11 pairs removed, 22 fields are hidden and the game continues; removing
        ' the 12th pair makes the count 24 and ends it.
        For I As Integer = 0 To 23      'Alle 24 Bilder prüfen
            If Not ZeichneBilder(I).Visible Then intZaehler += 1        'Sichtbarkeit prüfen, falls NICHT sichtbar, hochzählen
        Next
        If intZaehler < 24 Then         'Wenn nicht alle unsichtbar, übergeordnetes Sub aufrufen
            Call AuswertungBilder()
        Else
            ' The final turn bypasses AuswertungBilder, so its attempt is added here; intKlicks
            ' stays at 2 until StarteEinNeuesSpiel resets it.
            intVersuche += 1
            LblVersuche.Text = intVersuche.ToString
            MessageBox.Show("Du hast " & intVersuche.ToString & " Versuche benötigt!", "Flaggenspiel")
            CmdNeu.Enabled = True
            LblInfo.Text = "Klicke auf >Neues Spiel<," & vbCrLf & "falls Du noch einmal spielen möchtest."
        End If
    End Sub

    Private Sub CmdVorschau_Click(sender As Object, e As EventArgs) Handles CmdVorschau.Click
        ZeigeVorschau()
    End Sub

    Private Sub ZeigeVorschau()
        LblInfo.Text = "Die Vorschau ist aktiv."
        ' Re-enabled only in StarteEinNeuesSpiel, so the preview can be used once per game; Timer3
        ' releases the clicks after 3 seconds.
        CmdVorschau.Enabled = False     'Vorschau-Schutz
        MnuVorschau.Enabled = False     'Vorschau-Schutz
        SperreKlicks()
        Vorschau()
        Timer3.Interval = 3000
        Timer3.Start()
    End Sub

    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click
        StarteEinNeuesSpiel()
    End Sub

    Private Sub StarteEinNeuesSpiel()
        ' StarteSpiel runs before the counters are reset. Setting intKlicks to 0 and stopping the
        ' timers also drops a half-finished turn or preview.
        Timer1.Stop()
        Timer2.Stop()
        Timer3.Stop()
        StarteSpiel()
        ZeichneGrueneFelder()
        GibKlicksFrei()
        ' The only place the preview is switched back on after KlickAuswerten or ZeigeVorschau
        ' turned it off.
        CmdVorschau.Enabled = True      'Vorschau-Schutz
        MnuVorschau.Enabled = True      'Vorschau-Schutz
        intVersuche = 0
        LblVersuche.Text = 0
        intKlicks = 0
    End Sub

    Private Sub Pic16_Click(sender As Object, e As EventArgs) Handles Pic16.Click
        If booGesperrt(16) = True Then Exit Sub
        booGesperrt(16) = True
        KlickAuswerten(16)
    End Sub

    Private Sub Pic17_Click(sender As Object, e As EventArgs) Handles Pic17.Click
        If booGesperrt(17) = True Then Exit Sub
        booGesperrt(17) = True
        KlickAuswerten(17)
    End Sub

    Private Sub Pic18_Click(sender As Object, e As EventArgs) Handles Pic18.Click
        If booGesperrt(18) = True Then Exit Sub
        booGesperrt(18) = True
        KlickAuswerten(18)
    End Sub

    Private Sub Pic19_Click(sender As Object, e As EventArgs) Handles Pic19.Click
        If booGesperrt(19) = True Then Exit Sub
        booGesperrt(19) = True
        KlickAuswerten(19)
    End Sub

    Private Sub Pic20_Click(sender As Object, e As EventArgs) Handles Pic20.Click
        If booGesperrt(20) = True Then Exit Sub
        booGesperrt(20) = True
        KlickAuswerten(20)
    End Sub

    Private Sub Pic21_Click(sender As Object, e As EventArgs) Handles Pic21.Click
        If booGesperrt(21) = True Then Exit Sub
        booGesperrt(21) = True
        KlickAuswerten(21)
    End Sub

    Private Sub Pic22_Click(sender As Object, e As EventArgs) Handles Pic22.Click
        If booGesperrt(22) = True Then Exit Sub
        booGesperrt(22) = True
        KlickAuswerten(22)
    End Sub

    Private Sub Pic23_Click(sender As Object, e As EventArgs) Handles Pic23.Click
        If booGesperrt(23) = True Then Exit Sub
        booGesperrt(23) = True
        KlickAuswerten(23)
    End Sub

    Private Sub MnuVorschau_Click(sender As Object, e As EventArgs) Handles MnuVorschau.Click
        ZeigeVorschau()
    End Sub

    Private Sub MnuSpielNeu_Click(sender As Object, e As EventArgs) Handles MnuSpielNeu.Click
        StarteEinNeuesSpiel()
    End Sub

    Private Sub MnuSpielEnde_Click(sender As Object, e As EventArgs) Handles MnuSpielEnde.Click
        BeendeDasSpiel()
    End Sub

    Private Sub SoundEinstellungen()
        ' Flips the setting. Each menu item calls it only while its own item is unchecked, so
        ' choosing the current setting changes nothing and the two check marks stay opposite.
        If MnuSoundAn.Checked = True Then
            MnuSoundAn.Checked = False
            MnuSoundAus.Checked = True
        Else
            MnuSoundAn.Checked = True
            MnuSoundAus.Checked = False
        End If
    End Sub

    Private Sub CmdHilfe_Click(sender As Object, e As EventArgs) Handles CmdHilfe.Click
        ZeigeSpielAnleitung()
    End Sub

    Private Sub ZeigeSpielAnleitung()
        Try
            ' UseShellExecute lets the operating system open the PDF with its associated program;
            ' any failure, such as a missing file or no viewer, is shown as a message instead of
            ' ending the program.
            Process.Start(New ProcessStartInfo(IO.Path.Combine(Application.StartupPath, strSPIELANLEITUNG)) With {.UseShellExecute = True})
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' F1 opens the same guide as the button and the menu item.
        If e.KeyCode = Keys.F1 Then ZeigeSpielAnleitung()        'Taste F1 gefunden
    End Sub

    Private Sub MnuSoundAn_Click(sender As Object, e As EventArgs) Handles MnuSoundAn.Click
        If Not MnuSoundAn.Checked Then SoundEinstellungen()
    End Sub

    Private Sub MnuSoundAus_Click(sender As Object, e As EventArgs) Handles MnuSoundAus.Click
        If Not MnuSoundAus.Checked Then SoundEinstellungen()
    End Sub

    Private Sub MnuSpielAnleitung_Click(sender As Object, e As EventArgs) Handles MnuSpielAnleitung.Click
        ZeigeSpielAnleitung()
    End Sub

End Class

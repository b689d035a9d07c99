''' <summary>
''' Drives Flaggenspiel's Form1 the way a player would, through the Spielhilfe and Fensterhilfe
''' modules. Every test starts from a fresh default instance, with modFlaggen cleared by
''' SetzeZurueck or ZeigeForm1, because the board lives in shared module state. Pairs are found
''' through intBildFeldPosition, so the tests know the board without looking at it. Waiting is done
''' with Warte, which pumps messages so the form's timers can fire.
''' </summary>
Public Class FlaggenspielTests
    <Fact>
    Public Sub Start_zeigt_24_gruene_Felder_und_verteilt_12_Paare()
        ' Without this reset, the program's start would meet a used default instance and old tiles
        ' in modFlaggen.
        SetzeZurueck()
        Dim blnGezeigt, blnGruen As Boolean
        Dim strVersuche As String = Nothing
        ' The check runs inside the program's message loop and must not throw, so it only records
        ' values; the asserts come after Run returns.
        StarteProgramm(Programm.Application,
            Sub()
                Dim frm = Programm.Forms.Form1
                blnGezeigt = frm.Visible
                ' IstGruen reads the top-left pixel of a tile, so a hidden tile is green and an
                ' open one shows its flag.
                blnGruen = Enumerable.Range(0, 24).All(AddressOf IstGruen)
                strVersuche = frm.LblVersuche.Text
                frm.Close()
            End Sub)
        Assert.True(blnGezeigt AndAlso blnGruen)
        Assert.Equal("0", strVersuche)
        ' Each pair number 1 to 12 must sit in exactly two of the 24 positions.
        For intPaar = 1 To 12
            Assert.Equal(2, PaarFelder(intPaar).Length)
        Next
    End Sub

    <Fact>
    Public Sub Gleiche_Flaggen_verschwinden_nach_einer_halben_Sekunde()
        Dim frm = ZeigeForm1()
        Dim paar = PaarFelder(1)
        OeffnePaar(1)
        ' Assert.Same checks for the very Image object of FrmFlaggen, so pair 1 must show
        ' PicFlagge1.
        Assert.Same(Programm.Forms.FrmFlaggen.PicFlagge1.Image, Feld(paar(0)).Image)
        Assert.Same(Programm.Forms.FrmFlaggen.PicFlagge1.Image, Feld(paar(1)).Image)
        ' The tiles are still up at 300 ms and gone at 700 ms, so the match is removed in between.
        Warte(300)
        Assert.True(Feld(paar(0)).Visible)
        Warte(400)
        Assert.False(Feld(paar(0)).Visible)
        Assert.False(Feld(paar(1)).Visible)
        Assert.Equal("1", frm.LblVersuche.Text)
    End Sub

    <Fact>
    Public Sub Verschiedene_Flaggen_werden_nach_zwei_Sekunden_wieder_gruen()
        Dim frm = ZeigeForm1()
        ' These are the first fields of pairs 1 and 2, so their flags always differ.
        Dim a = PaarFelder(1)(0), b = PaarFelder(2)(0)
        Klicke(Feld(a))
        Klicke(Feld(b))
        Assert.Same(Programm.Forms.FrmFlaggen.PicFlagge2.Image, Feld(b).Image)
        ' The tiles are still open at 1.5 s and green again at 2.2 s.
        Warte(1500)
        Assert.False(IstGruen(a))
        Warte(700)
        Assert.True(IstGruen(a) AndAlso IstGruen(b) AndAlso Feld(a).Visible AndAlso Feld(b).Visible)
        Assert.Equal("1", frm.LblVersuche.Text)
        ' A field that was turned back must take clicks again.
        Klicke(Feld(a))
        Assert.False(IstGruen(a))
    End Sub

    <Fact>
    Public Sub Klick_auf_ein_offenes_Feld_und_ein_dritter_Klick_werden_ignoriert()
        ZeigeForm1()
        Dim a = PaarFelder(1)(0), b = PaarFelder(2)(0), c = PaarFelder(3)(0)
        Klicke(Feld(a))
        ' The second click on the same field must not count as the second pick, so b still opens
        ' and c, a third pick, stays green.
        Klicke(Feld(a))
        Klicke(Feld(b))
        Assert.False(IstGruen(b))
        Klicke(Feld(c))
        Assert.True(IstGruen(c))
    End Sub

    <Fact>
    Public Sub Letztes_Paar_beendet_das_Spiel_mit_der_Zahl_der_Versuche()
        Dim frm = ZeigeForm1()
        ' Each pair costs one attempt, so a flawless game counts 12; the last box is answered by
        ' SpieleAllePaare.
        SpieleAllePaare()
        Assert.Equal("Du hast 12 Versuche benötigt!", Meldung)
        Assert.Equal("12", frm.LblVersuche.Text)
        Assert.Contains(">Neues Spiel<", frm.LblInfo.Text)
    End Sub

    <Fact>
    Public Sub Vorschau_zeigt_alle_Flaggen_drei_Sekunden_lang_und_sperrt_die_Felder()
        Dim frm = ZeigeForm1()
        frm.MnuVorschau.PerformClick()
        Assert.All(Enumerable.Range(0, 24), Sub(n) Assert.False(IstGruen(n)))
        ' A click during the preview only shows a hint and opens nothing.
        Klicke(Feld(0))
        Assert.Equal("Die Vorschau ist aktiv.", frm.LblInfo.Text)
        ' Three seconds plus 300 ms of margin.
        Warte(3300)
        Assert.All(Enumerable.Range(0, 24), Sub(n) Assert.True(IstGruen(n)))
        Klicke(Feld(0))
        Assert.False(IstGruen(0))
    End Sub

    <Fact>
    Public Sub Erster_Klick_schaltet_die_Vorschau_ab()
        Dim frm = ZeigeForm1()
        Klicke(Feld(0))
        Assert.False(frm.CmdVorschau.Enabled)
        Assert.False(frm.MnuVorschau.Enabled)
    End Sub

    <Fact>
    Public Sub Neues_Spiel_nach_dem_Spielende_gibt_alle_Felder_frei()
        Dim frm = ZeigeForm1()
        SpieleAllePaare()
        ' After the game ends all tiles are hidden; a new game must show them, reshuffle, and take
        ' clicks again.
        frm.MnuSpielNeu.PerformClick()
        Assert.All(Enumerable.Range(0, 24), Sub(n) Assert.True(Feld(n).Visible AndAlso IstGruen(n)))
        Assert.Equal("0", frm.LblVersuche.Text)
        Assert.True(frm.CmdVorschau.Enabled AndAlso frm.MnuVorschau.Enabled)
        For intPaar = 1 To 12
            Assert.Equal(2, PaarFelder(intPaar).Length)
        Next
        Klicke(Feld(0))
        Assert.False(IstGruen(0))
    End Sub

    <Fact>
    Public Sub Neues_Spiel_bricht_einen_offenen_Zug_ab()
        Dim frm = ZeigeForm1()
        OeffnePaar(1)
        ' The new game starts while a found pair is still waiting to vanish; the 700 ms wait lets
        ' that removal fire, and it must not hide tiles of the new board.
        frm.CmdNeu.PerformClick()
        Warte(700)
        Assert.All(Enumerable.Range(0, 24), Sub(n) Assert.True(Feld(n).Visible AndAlso IstGruen(n)))
        Assert.Equal("0", frm.LblVersuche.Text)
    End Sub

    <Fact>
    Public Sub Beenden_fragt_nach_und_schliesst_nur_bei_Ja()
        Dim frm = ZeigeForm1()
        ' The message box blocks PerformClick, so the answer has to be armed before the click.
        BeantworteMeldung(DialogResult.No)
        frm.MnuSpielEnde.PerformClick()
        Assert.Equal("Bist Du sicher," & vbCrLf & "dass Du das Spiel beenden möchtest?", Meldung)
        Assert.False(frm.IsDisposed)
        BeantworteMeldung(DialogResult.Yes)
        frm.CmdEnde.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub Sound_Menue_tauscht_die_Haken_und_TADA_klingt_nur_bei_Sound_an()
        Dim frm = ZeigeForm1()
        ' SpieltTada sets TADA.WAV's access time back and reports whether the action read the
        ' file.
        frm.MnuSoundAus.PerformClick()
        Assert.False(frm.MnuSoundAn.Checked)
        Assert.True(frm.MnuSoundAus.Checked)
        Assert.False(SpieltTada(Sub() OeffnePaar(1)))
        ' Lets the first pair vanish before the sound is switched back on.
        Warte(300)
        frm.MnuSoundAn.PerformClick()
        Assert.True(frm.MnuSoundAn.Checked)
        Assert.False(frm.MnuSoundAus.Checked)
        Assert.True(SpieltTada(Sub() OeffnePaar(2)))
    End Sub

    <Fact>
    Public Sub F1_uebergibt_die_Spielanleitung_auch_wenn_ein_Knopf_den_Fokus_hat()
        Dim frm = ZeigeForm1()
        BeantworteMeldung(DialogResult.OK)
        ' The key message goes to a button, so F1 must reach the form even when a button has the
        ' focus.
        DrueckeTaste(frm.CmdHilfe, Keys.F1)
        ' Under Mono the shell does not open the document: the code shows its error message.
        Assert.NotNull(Meldung)
        ' The manual has to be in the output folder for F1 to find it.
        Assert.True(IO.File.Exists(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sp_flaggen.pdf")))
    End Sub
End Class

''' <summary>
''' Tests the number-guessing Form1 through its keypad: the digit buttons CmdZ0 to CmdZ9 in
''' GroupBox1 fill TxtEingabe, CmdRichtig checks the guess, CmdCE clears it and CmdNeu draws a new
''' number. ZeigeForm1 gives each test a fresh default instance. Rate types a number and checks it
''' in one step. Fensterhilfe supplies the program start, message box answers and the TADA check.
''' </summary>
Public Class ZahlenratenTests
    Private Const strHinweis As String = "Gib eine Zahl zwischen 1 und 999 ein."

    ''' <summary>
    ''' Shows a fresh default instance of Form1, as the program's start does.
    ''' </summary>
    Private Function ZeigeForm1() As Form1
        ' After the reset, the next read of the default instance creates a new Form1.
        Programm.Forms.Form1 = Nothing
        Programm.Forms.Form1.Show()
        ' Lets the form finish showing before the test reads its controls.
        Application.DoEvents()
        Return Programm.Forms.Form1
    End Function

    ''' <summary>
    ''' Types strZiffern on the keypad.
    ''' </summary>
    Private Sub Tippe(frm As Form1, strZiffern As String)
        For Each ziffer In strZiffern
            ' The button name is built from each character, so strZiffern may hold digits only.
            CType(frm.GroupBox1.Controls("CmdZ" & ziffer), Button).PerformClick()
        Next
    End Sub

    Private Sub Rate(frm As Form1, intZahl As Integer)
        Tippe(frm, intZahl.ToString())
        frm.CmdRichtig.PerformClick()
    End Sub

    <Fact>
    Public Sub Start_zieht_eine_Zahl_von_1_bis_999_und_wartet_auf_die_Eingabe()
        Programm.Forms.Form1 = Nothing
        Dim blnGezeigt, blnPruefenAn As Boolean
        Dim strZahl As String = Nothing, strEingabe As String = Nothing, strInfo As String = Nothing
        StarteProgramm(Programm.Application,
            Sub()
                Dim frm = Programm.Forms.Form1
                blnGezeigt = frm.Visible
                blnPruefenAn = frm.CmdRichtig.Enabled
                ' The drawn number is read from LblZufall, which the other tests also use as the
                ' answer.
                strZahl = frm.LblZufall.Text
                strEingabe = frm.TxtEingabe.Text
                strInfo = frm.LblInfo.Text
                frm.Close()
            End Sub)
        Assert.True(blnGezeigt)
        Assert.InRange(CInt(strZahl), 1, 999)
        Assert.Equal("0", strEingabe)
        Assert.False(blnPruefenAn)
        Assert.Equal(strHinweis, strInfo)
    End Sub

    <Fact>
    Public Sub Ziffern_ergeben_hoechstens_drei_Stellen()
        Dim frm = ZeigeForm1()
        Tippe(frm, "12")
        Assert.Equal("12", frm.TxtEingabe.Text)
        Assert.True(frm.CmdRichtig.Enabled)
        Assert.StartsWith("Gib eine weitere Zahl ein", frm.LblInfo.Text)
        Tippe(frm, "34")
        ' With "12" already there, only "3" fits; the fourth digit is dropped.
        Assert.Equal("123", frm.TxtEingabe.Text)
        Assert.Equal("Klicke auf >Richtige Zahl?<", frm.LblInfo.Text)
    End Sub

    <Fact>
    Public Sub Fuehrende_Nullen_zaehlen_als_Stellen()
        Dim frm = ZeigeForm1()
        Tippe(frm, "0078")
        ' "0078" keeps its first three digits, so the starting "0" is replaced and not kept as a
        ' digit.
        Assert.Equal("007", frm.TxtEingabe.Text)
        Assert.StartsWith("Gib eine weitere Zahl ein", frm.LblInfo.Text)
    End Sub

    <Fact>
    Public Sub CE_loescht_die_Eingabe()
        Dim frm = ZeigeForm1()
        Tippe(frm, "42")
        frm.CmdCE.PerformClick()
        Assert.Equal("0", frm.TxtEingabe.Text)
        Assert.False(frm.CmdRichtig.Enabled)
        Assert.Equal(strHinweis, frm.LblInfo.Text)
        Tippe(frm, "5")
        Assert.Equal("5", frm.TxtEingabe.Text)
    End Sub

    <Fact>
    Public Sub Pruefen_sagt_zu_klein_zu_gross_oder_getroffen_und_zaehlt_die_Versuche()
        Dim frm = ZeigeForm1()
        ' A 999 would make intZahl + 1 = 1000, whose four digits Tippe would cut to "100", so the
        ' test draws again.
        Do While frm.LblZufall.Text = "999"
            frm.CmdNeu.PerformClick()
        Loop
        Dim intZahl = CInt(frm.LblZufall.Text)
        ' If the number is 1, this guesses 0, which is still too small.
        Rate(frm, intZahl - 1)
        Assert.StartsWith("Die eingegebene Zahl " & (intZahl - 1) & " ist zu klein!", frm.LblInfo.Text)
        Assert.Equal("0", frm.TxtEingabe.Text)
        Assert.False(frm.CmdRichtig.Enabled)
        ' A wrong guess must not play TADA; the hit must play it.
        Assert.False(SpieltTada(Sub() Rate(frm, intZahl + 1)))
        Assert.StartsWith("Die eingegebene Zahl " & (intZahl + 1) & " ist zu groß!", frm.LblInfo.Text)
        Assert.True(SpieltTada(Sub() Rate(frm, intZahl)))
        ' Low, high and hit make three attempts.
        Assert.StartsWith(intZahl & " ist die Zufallszahl!" & vbCrLf & "Du hast 3 Versuche", frm.LblInfo.Text)
        Assert.Equal("0", frm.TxtEingabe.Text)
        ' Guessing the same number again counts a fourth attempt and keeps the number, so a hit
        ' does not draw anew.
        Rate(frm, intZahl)
        Assert.Contains("Du hast 4 Versuche", frm.LblInfo.Text)
        Assert.Equal(intZahl.ToString(), frm.LblZufall.Text)
    End Sub

    <Fact>
    Public Sub Neues_Spiel_zieht_eine_neue_Zahl_und_setzt_die_Versuche_zurueck()
        Dim frm = ZeigeForm1()
        ' 0 can never hit, since the number is at least 1; these two misses must be forgotten by
        ' CmdNeu, so the hit counts as attempt 1.
        Rate(frm, 0)
        Rate(frm, 0)
        frm.CmdNeu.PerformClick()
        Assert.Equal(strHinweis, frm.LblInfo.Text)
        Rate(frm, CInt(frm.LblZufall.Text))
        Assert.Contains("Du hast 1 Versuche", frm.LblInfo.Text)
    End Sub

    <Fact>
    Public Sub Beenden_schliesst_das_Fenster()
        Dim frm = ZeigeForm1()
        ' No message box is answered here, so the window must close without asking.
        frm.CmdEnde.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub F1_und_Fragezeichen_uebergeben_die_Spielanleitung()
        Dim frm = ZeigeForm1()
        ' Under Mono the shell does not open the document: the code shows its error message.
        BeantworteMeldung(DialogResult.OK)
        ' F1 is sent to a digit button, the control that usually has the focus.
        DrueckeTaste(frm.CmdZ5, Keys.F1)
        Assert.NotNull(Meldung)
        BeantworteMeldung(DialogResult.OK)
        ' Labels have no PerformClick, so Klicke raises OnClick directly.
        Klicke(frm.LblA)
        Assert.NotNull(Meldung)
        Assert.True(IO.File.Exists(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "spiel_zahlen_raten.pdf")))
    End Sub
End Class

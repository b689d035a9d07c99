''' <summary>
''' Opens Flaggenspiel's Form1 as the program does and finds its pairs.
''' </summary>
Module Spielhilfe
    ''' <summary>
    ''' Drops the default instance of Form1 and leaves modFlaggen as a new program start has it.
    ''' </summary>
    Sub SetzeZurueck()
        Programm.Forms.Form1 = Nothing
        modFlaggen.ZeichneBilder.Clear()
        modFlaggen.BildNr.Clear()
        Array.Clear(modFlaggen.booGesperrt, 0, 24)
    End Sub

    ''' <summary>
    ''' Shows a fresh default instance of Form1.
    ''' </summary>
    Function ZeigeForm1() As Form1
        SetzeZurueck()
        Programm.Forms.Form1.Show()
        Application.DoEvents()
        Return Programm.Forms.Form1
    End Function

    ''' <summary>
    ''' Finds every pair, the way a player who knows the board would; the last pair ends the game.
    ''' </summary>
    Sub SpieleAllePaare()
        For intPaar = 1 To 12
            If intPaar = 12 Then BeantworteMeldung(DialogResult.OK)
            OeffnePaar(intPaar)
            Warte(700)
        Next
    End Sub

    ''' <summary>
    ''' Clicks both fields of pair number intPaar.
    ''' </summary>
    Sub OeffnePaar(intPaar As Integer)
        Klicke(Feld(PaarFelder(intPaar)(0)))
        Klicke(Feld(PaarFelder(intPaar)(1)))
    End Sub

    ''' <summary>
    ''' The tile with field number n.
    ''' </summary>
    Function Feld(n As Integer) As PictureBox
        Return CType(modFlaggen.ZeichneBilder(n), PictureBox)
    End Function

    Function IstGruen(n As Integer) As Boolean
        Return CType(Feld(n).Image, Bitmap).GetPixel(0, 0) = Color.FromArgb(0, 128, 0)
    End Function

    ''' <summary>
    ''' The two fields that hide pair number intPaar.
    ''' </summary>
    Function PaarFelder(intPaar As Integer) As Integer()
        Return Enumerable.Range(0, 24).Where(Function(n) modFlaggen.intBildFeldPosition(n) = intPaar).ToArray()
    End Function
End Module

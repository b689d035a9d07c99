Module modFlaggen
    ''' <summary>
    ''' Indexed by field number 0 to 23; members are resolved late-bound, so every entry needs Image
    ''' and Visible.
    ''' </summary>
    Public ZeichneBilder As New ArrayList
    ''' <summary>
    ''' Index 0 holds the green cover image; indices 1 to 12 are looked up by pair number.
    ''' </summary>
    Public BildNr As New ArrayList

    ''' <summary>
    ''' After StarteSpiel each pair number 1 to 12 sits on exactly two fields.
    ''' </summary>
    Public intBildFeldPosition(23) As Integer
    Public booGesperrt(23) As Boolean
    Public booGezogen(23) As Boolean
    Private objZufall As New Random
    ''' <summary>
    ''' booGezogen must be cleared first, or Feldnummer would find no free field and loop forever.
    ''' </summary>
    Public Sub StarteSpiel()
        Dim intZaehler1 As Integer
        For intZaehler1 = 0 To 23
            booGezogen(intZaehler1) = False
            ZeichneBilder(intZaehler1).Visible = True
        Next
        Dim intFlaggenPaar As Integer
        Dim intFeld As Integer
        Dim intBild As Integer
        For intFlaggenPaar = 1 To 12
            Dim intZaehler2 As Integer
            For intZaehler2 = 0 To 1
                ' Two distinct fields per pair, so twelve pairs use all 24 fields once.
                intFeld = Feldnummer(0, 23)
                intBildFeldPosition(intFeld) = intFlaggenPaar
            Next
            ZeichneBilder(intFeld).Image = BildNr(intBild).Image
        Next
        Form1.LblInfo.Text = "Klicke auf ein grünes Feld," & vbNewLine & "oder auf >Vorschau<."
    End Sub

    ' --------------------------------------------------------------------------------
    '  Funktion        : Feldnummer
    '  Beschreibung    : Wählt zufällig eine noch nicht benutzte Feldnummer aus
    '  Parameter       : intTief - minimaler Index
    '                  : intHoch - maximaler Index
    '  Returnwert      : Zufällig gezogene Feldnummer
    ' --------------------------------------------------------------------------------
    Private Function Feldnummer(ByVal intTief As Integer, ByVal intHoch As Integer)
        Dim intFeld As Integer

        Do
            ' Next excludes its upper bound, so intHoch + 1 gives intTief to intHoch; retries until an
            ' undrawn field comes up.
            intFeld = objZufall.Next(intTief, intHoch + 1)
        Loop While booGezogen(intFeld)
        booGezogen(intFeld) = True
        Feldnummer = intFeld
    End Function

    ' --------------------------------------------------------------------------------
    '  Funktion        : ZeichneGrueneFelder
    '  Beschreibung    : Füllt alle Bildfelder mit grüner Farbe, damit der Spieler 
    '                  : sie anklicken kann.
    '  Parameter       : -
    '  Returnwert      : -
    ' --------------------------------------------------------------------------------
    Public Sub ZeichneGrueneFelder()
        Dim intZaehler As Integer
        For intZaehler = 0 To 23
            ZeichneBilder(intZaehler).Image = BildNr(0).Image
        Next
    End Sub

    ' --------------------------------------------------------------------------------
    '  Funktion        : Vorschau
    '  Beschreibung    : Zeigt das goupierte Bild, als Hilfe für die Anfänger.
    '  Parameter       : -
    '  Returnwert      : -
    ' --------------------------------------------------------------------------------
    Public Sub Vorschau()
        Dim intZaehler As Integer
        For intZaehler = 0 To 23
            ' Before the first game every position is 0, so the preview shows only green fields.
            ZeichneBilder(intZaehler).Image = BildNr(intBildFeldPosition(intZaehler)).Image
        Next
    End Sub

    ' --------------------------------------------------------------------------------
    '  Funktion        : SperreKlicks
    '  Beschreibung    : Die Mausklicks der Bildfelder werden ignoriert.
    '  Parameter       : -
    '  Returnwert      : -
    ' --------------------------------------------------------------------------------
    Public Sub SperreKlicks()
        Dim intZaehler As Integer
        For intZaehler = 0 To 23
            booGesperrt(intZaehler) = True
        Next
    End Sub

    ' --------------------------------------------------------------------------------
    '  Funktion        : GibKlicksFrei
    '  Beschreibung    : Die Mausklicks der Bildfelder werden wieder bearbeited.
    '  Parameter       : -
    '  Returnwert      : -
    ' --------------------------------------------------------------------------------
    Public Sub GibKlicksFrei()
        Dim intZaehler As Integer
        For intZaehler = 0 To 23
            booGesperrt(intZaehler) = False
        Next
    End Sub
End Module

Module modFlaggen
    ''' <summary>
    ''' Every ZeichneBilder entry is cast to PictureBox, so it may hold only PictureBoxes.
    ''' </summary>
    Public ZeichneBilder, BildNr As ArrayList
    '--- PictureBox-Felder mit 0 beginnend hochzählen
    '--- -1 = oben links   0 = oben Mitte  +1 = oben Rechts
    ' -----3 = Mitte links ------ +4 = Mitte rechts ....
    Public intBildFeldPosition() As Integer
    Public booGesperrt(), booGezogen() As Boolean
    ' Es wird so viel Fläggchen gezeigt wie das größte Teil groß ist.

    Public Sub StarteSpiel()
        ' All arrays must be created with at least ZeichneBilder.Count entries before a round
        ' starts.
        Dim A As Integer
        ' Alle Bilder erzeugt, auf auf 0 ausgeblendet
        For A = 0 To ZeichneBilder.Count - 1
            ' Mausklick aktiv
            booGezogen(A) = False
            CType(ZeichneBilder(A), Control).Visible = False
            CType(ZeichneBilder(A), Control).AllowDrop = True
            ' Field A is drawn into slot A again.
            intBildFeldPosition(A) = A
        Next A
        '  Flaggen ins Array schieben
        BildNr.Clear()
        For A = 0 To ZeichneBilder.Count - 1
            BildNr.Add(CInt(Int(Rnd() * ZeichneBilder.Count) + 1)) ' Rnd() liegt von 0 bis unter 1: abrunden und 1 addieren gibt 1 bis ZeichneBilder.Count.
        Next A
        If BildNr(0) = 4 Then BildNr(0) = 1
    End Sub

    Public Sub ZeichneGrueneFelder()
        Dim A, intFeldNr As Integer
        For A = 0 To ZeichneBilder.Count - 1
            ' normales Bild
            intFeldNr = intBildFeldPosition(A)
            ' BildNr(A) = 7 loads "Grün7"; a missing resource yields Nothing and blanks the field.
            CType(ZeichneBilder(intFeldNr), PictureBox).Image = CType(My.Resources.ResourceManager.GetObject("Grün" & BildNr(A)), System.Drawing.Image)
        Next A

    End Sub

    Public Sub Vorschau()
        'zeichnet den Vergleich mit Vorlage
        Dim A, intFeldNr As Integer
        For A = 0 To 8
            ' normales Bild
            intFeldNr = intBildFeldPosition(A)
            CType(ZeichneBilder(intFeldNr), PictureBox).Image = CType(My.Resources.ResourceManager.GetObject("Grün" & BildNr(A)), System.Drawing.Image)
        Next A
    End Sub

    Public Sub SperreKlicks()
        Dim A As Integer
        ' This range is fixed, so booGezogen and booGesperrt need at least nine entries.
        For A = 0 To 8
            If Not booGezogen(A) Then
                booGesperrt(A) = True
            End If
        Next A
    End Sub

    Public Sub GibKlicksFrei()
        Dim A As Integer
        For A = 0 To 8
            If booGesperrt(A) = True Then
                booGesperrt(A) = False
            End If
        Next A
    End Sub
End Module

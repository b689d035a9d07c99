''' <summary>
''' Builds a nine-field board by hand, without Form1, and checks that two rounds in a row of
''' StarteSpiel and ZeichneGrueneFelder give every field an image number from 1 to 9.
''' </summary>
Public Class ModFlaggenTests
    <Fact>
    Public Sub Jede_Runde_gibt_jedem_Feld_eine_Bildnummer_und_zeichnet_alle_Felder()
        ZeichneBilder = New ArrayList
        For intFeld = 0 To 8
            ZeichneBilder.Add(New PictureBox)
        Next
        BildNr = New ArrayList
        ReDim intBildFeldPosition(8), booGesperrt(8), booGezogen(8)
        For intRunde = 1 To 2
            StarteSpiel()
            ZeichneGrueneFelder()
            Assert.Equal(9, BildNr.Count)
            Assert.All(BildNr.Cast(Of Integer), Sub(n) Assert.InRange(n, 1, 9))
        Next
    End Sub
End Class

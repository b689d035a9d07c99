' Runs a number-guessing game in which the player builds a guess of up to three digits and checks
' it against a random target from 1 to 999. Each digit button appends its caption to strVergleich
' through ErgebnisAnzeigen. CmdRichtig parses that string, counts the attempt, reports whether the
' guess is too small, too large or a hit, and then clears the entry. A new game, started by CmdNeu
' or after a parse failure, zeroes the attempt counter and draws a new target. F1 or LblA opens
' the PDF guide from the application folder.
Imports System.IO

Public Class Form1


    ''' <summary>
    ''' Counts checks in the current round and is zeroed only in NeuesSpiel, so after a hit further
    ''' checks keep adding to it.
    ''' </summary>
    Private intVersuche As Integer
    Private strEingabe As String
    ''' <summary>
    ''' Starts at 500 but is replaced on load, because Form1_Load calls ErzeugeZufallsZahl.
    ''' </summary>
    Private intZufallsZahl As Integer = 500
    ''' <summary>
    ''' Holds the digits typed so far; it is empty right after any reset, and the check button stays
    ''' disabled until a digit arrives.
    ''' </summary>
    Private strVergleich As String
    Private str999 = "Gib eine Zahl zwischen 1 und 999 ein."
    Private Const strSPIELANLEITUNG As String = "spiel_zahlen_raten.pdf"

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Tooltips deklarieren und dimensionieren
        Dim ToolTip1 As New ToolTip

        ' All delays are in milliseconds.
        ToolTip1.AutoPopDelay = 5000
        ToolTip1.InitialDelay = 1000
        ToolTip1.ReshowDelay = 500
        ToolTip1.IsBalloon = True
        ToolTip1.ShowAlways = True

        ToolTip1.SetToolTip(CmdEnde, "Das Spiel beenden")
        ToolTip1.SetToolTip(LblA, "Spielanleitung anzeigen")
        ToolTip1.SetToolTip(CmdRichtig, "Abfrage ob die Zahl richtig ist")
        ToolTip1.SetToolTip(CmdNeu, "Neues Spiel beginnen")
        ToolTip1.SetToolTip(TxtEingabe, "Anzeige der aktuellen Zahl")
        ToolTip1.SetToolTip(CmdCE, "Aktuelle Zahl löschen")

        ErzeugeZufallsZahl()
        WerteZuruecksetzen()

        'workaround: forcing a repaint of the label to remove the bug of the first number
        '"nicht ganz ausgeschrieben 321" von 1 bis 321 etc. nur beim ersten durchlauf
        LblZufall.Visible = False
        LblZufall.Visible = True

    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.F1 Then

            ZeigeSpielAnleitung()

        End If

    End Sub

    Private Sub CmdZ0_Click(sender As Object, e As EventArgs) Handles CmdZ0.Click
        strEingabe = CmdZ0.Text
        ErgebnisAnzeigen()
    End Sub

    Private Sub CmdZ1_Click(sender As Object, e As EventArgs) Handles CmdZ1.Click
        strEingabe = CmdZ1.Text
        ErgebnisAnzeigen()
    End Sub

    Private Sub CmdZ2_Click(sender As Object, e As EventArgs) Handles CmdZ2.Click
        strEingabe = CmdZ2.Text
        ErgebnisAnzeigen()
    End Sub

    Private Sub CmdZ3_Click(sender As Object, e As EventArgs) Handles CmdZ3.Click
        strEingabe = CmdZ3.Text
        ErgebnisAnzeigen()
    End Sub

    Private Sub CmdZ4_Click(sender As Object, e As EventArgs) Handles CmdZ4.Click
        strEingabe = CmdZ4.Text
        ErgebnisAnzeigen()
    End Sub

    Private Sub cmdZ5_Click(sender As Object, e As EventArgs) Handles CmdZ5.Click
        strEingabe = CmdZ5.Text
        ErgebnisAnzeigen()
    End Sub

    Private Sub CmdZ6_Click(sender As Object, e As EventArgs) Handles CmdZ6.Click
        strEingabe = CmdZ6.Text
        ErgebnisAnzeigen()
    End Sub

    Private Sub CmdZ7_Click(sender As Object, e As EventArgs) Handles CmdZ7.Click
        strEingabe = CmdZ7.Text
        ErgebnisAnzeigen()
    End Sub

    Private Sub CmdZ8_Click(sender As Object, e As EventArgs) Handles CmdZ8.Click
        strEingabe = CmdZ8.Text
        ErgebnisAnzeigen()
    End Sub

    Private Sub CmdZ9_Click(sender As Object, e As EventArgs) Handles CmdZ9.Click
        strEingabe = CmdZ9.Text
        ErgebnisAnzeigen()
    End Sub

    Private Sub ErgebnisAnzeigen()

        ' Once three characters are stored, further digit clicks are ignored until a check or CE
        ' clears the entry.
        If Len(strVergleich) = 3 Then Exit Sub          'Maximal 3Stellen

        strVergleich &= strEingabe
        LblInfo.Text = "Gib eine weitere Zahl ein," & vbCrLf &
            "oder klicke auf >Richtige Zahl?<"

        ' Leading zeros count toward the length but not the value. For example, "1","2","3" gives
        ' 123 and triggers the check prompt, while "012" parses to 12.
        If CInt(strVergleich) >= 100 Then           'Bereits 3-stellige Zahl
            LblInfo.Text = "Klicke auf >Richtige Zahl?<"
        End If

        TxtEingabe.Text = strVergleich
        CmdRichtig.Enabled = True
    End Sub

    Private Sub CmdCE_Click(sender As Object, e As EventArgs) Handles CmdCE.Click
        WerteZuruecksetzen()
        LblInfo.Text = str999
    End Sub

    Private Sub CmdRichtig_Click(sender As Object, e As EventArgs) Handles CmdRichtig.Click

        Dim intZahl As Integer
        Dim strInfo As String = "     Gib eine andere Zahl ein."
        Dim strText As String = "Klicke auf >Beenden< oder >Neues Spiel<"

        ' The attempt is counted before parsing; if parsing fails, NeuesSpiel zeroes the counter
        ' anyway.
        intVersuche += 1

        Try
            ' CInt throws on an empty or non-numeric string. Digit clicks normally prevent this,
            ' because the button is enabled only after one.
            intZahl = CInt(strVergleich)

        Catch ex As Exception
            'Würde nur bei manipulation der Max.Anzahl der Stellen gehen
            LblInfo.Text = "Es ist ein Fehler aufgetreten." & vbCrLf & "Alle Eingaben wurden gelöscht!" &
                vbCrLf & "Eine neue Spielrunde beginnt!"
            NeuesSpiel()
            Exit Sub

        End Try

        If intZahl = intZufallsZahl Then
            SpieleSound()
            LblInfo.Text = intZahl & " ist die Zufallszahl!" & vbCrLf &
                "Du hast " & intVersuche &
                " Versuche benötig." & vbCrLf & strText
        ElseIf intZahl < intZufallsZahl Then
            LblInfo.Text = "Die eingegebene Zahl " & intZahl & " ist zu klein!" & vbCrLf & strInfo
        Else
            LblInfo.Text = "Die eingegebene Zahl " & intZahl & " ist zu groß!" & vbCrLf & strInfo
        End If

        ' The entry is cleared after every outcome, so each guess starts from empty.
        WerteZuruecksetzen()
    End Sub

    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click
        NeuesSpiel()
    End Sub

    Private Sub WerteZuruecksetzen()
        CmdRichtig.Enabled = False
        TxtEingabe.Text = "0"
        strEingabe = ""
        strVergleich = ""
    End Sub

    Private Sub ErzeugeZufallsZahl()

        Dim objZufall As New Random
        ' The upper bound of Random.Next is exclusive, so 999 + 1 yields values 1 through 999.
        intZufallsZahl = objZufall.Next(1, 999 + 1)

        WerteZuruecksetzen()
        LblInfo.Text = str999
        LblZufall.Text = intZufallsZahl
    End Sub

    Private Sub NeuesSpiel()
        ' ErzeugeZufallsZahl also resets the entry and sets the prompt, so NeuesSpiel then only
        ' has to zero the counter.
        WerteZuruecksetzen()
        ErzeugeZufallsZahl()
        intVersuche = 0
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub


    Private Sub SpieleSound()

        Try

            ' Any failure here, such as a missing sound file, is swallowed, so the hit message
            ' still shows.
            My.Computer.Audio.Play("TADA.WAV", AudioPlayMode.Background)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub LblA_Click(sender As Object, e As EventArgs) Handles LblA.Click
        ZeigeSpielAnleitung()
    End Sub

    Private Sub ZeigeSpielAnleitung()

        Try
            ' UseShellExecute lets the operating system open the PDF with its associated viewer.
            ' The file is looked up in the executable's folder.
            Process.Start(New ProcessStartInfo(Path.Combine(Application.StartupPath, strSPIELANLEITUNG)) With {.UseShellExecute = True})
        Catch ex As Exception
            ' A missing file or a missing viewer only shows the exception text; the game
            ' continues.
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class

Imports System.Reflection

' Windows Forms wants one UI thread: the tests run one after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays a form the way a player would: clicks, keys, time and message boxes.
''' </summary>
Module Fensterhilfe
    ''' <summary>
    ''' The text of the last message box that BeantworteMeldung closed.
    ''' </summary>
    Public Meldung As String

    ''' <summary>
    ''' A mouse click on a control that has no PerformClick.
    ''' </summary>
    Sub Klicke(ctl As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Lets the form run, its timers included, for the given time.
    ''' </summary>
    Sub Warte(intMillisekunden As Integer)
        Dim uhr = Stopwatch.StartNew()
        Do While uhr.ElapsedMilliseconds < intMillisekunden
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Answers the next message box with antwort and keeps its text in Meldung.
    ''' </summary>
    Sub BeantworteMeldung(antwort As DialogResult)
        Meldung = Nothing
        Dim uhr As New Timer With {.Interval = 100}
        AddHandler uhr.Tick,
            Sub()
                For Each frm As Form In Application.OpenForms
                    Dim feld = frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If feld IsNot Nothing Then
                        uhr.Stop()
                        Meldung = CStr(feld.GetValue(frm))
                        frm.DialogResult = antwort
                        Exit For
                    End If
                Next
            End Sub
        uhr.Start()
    End Sub

    ''' <summary>
    ''' A key pressed while ctl has the focus: the message goes to ctl, as Windows Forms sends it.
    ''' </summary>
    Sub DrueckeTaste(ctl As Control, taste As Keys)
        ctl.Focus()
        Dim nachricht = Message.Create(ctl.Handle, &H100, New IntPtr(taste), IntPtr.Zero)
        Dim args As Object() = {nachricht}
        GetType(Control).GetMethod("ProcessKeyMessage", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, args)
    End Sub

    ''' <summary>
    ''' Whether aktion reads TADA.WAV from the working folder, as playing it does: the file's last
    ''' access time is set back three days first, and reading it moves it on.
    ''' </summary>
    Function SpieltTada(aktion As Action) As Boolean
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim vorher = Date.Now.AddDays(-3)
        IO.File.SetLastAccessTime("TADA.WAV", vorher)
        aktion()
        Warte(300)
        Return IO.File.GetLastAccessTime("TADA.WAV") > vorher
    End Function

    ''' <summary>
    ''' Runs the program's own start; once its window is up, pruefe looks at it and closes it.
    ''' pruefe must not throw: it runs inside the program's message loop.
    ''' </summary>
    Sub StarteProgramm(anwendung As ApplicationServices.WindowsFormsApplicationBase, pruefe As Action)
        Dim uhr As New Timer With {.Interval = 300}
        AddHandler uhr.Tick,
            Sub()
                uhr.Stop()
                pruefe()
            End Sub
        uhr.Start()
        anwendung.Run({})
    End Sub
End Module

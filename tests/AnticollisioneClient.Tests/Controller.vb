' Test helpers: the controller stand-in's files (named by stubs/controller-port.sh), and the answers
' to the dialogs that Form1 opens.
Module Controller

    ' Registers that the stand-in last committed to its flash file with L02.
    Function Flash() As Dictionary(Of Integer, Integer)
        Return IO.File.ReadAllLines(Environment.GetEnvironmentVariable("CONTROLLER_FLASH")) _
            .Select(Function(riga) riga.Split("="c)).ToDictionary(Function(c) CInt(c(0)), Function(c) CInt(c(1)))
    End Function

    Sub SetLevels(livelli As String)
        IO.File.WriteAllText(Environment.GetEnvironmentVariable("CONTROLLER_LEVELS"), livelli & vbLf)
    End Sub

    ' Writes registers in the stand-in through a connection of its own, which is closed again.
    Sub Poke(ParamArray registri() As Integer)
        Dim at As New Comandi_AT With {.MAXSupportedVersion = Integer.MaxValue}
        at.RicercaCom()
        Assert.That(at.Connessione(), [Is].EqualTo("OK"))
        For i = 0 To registri.Length - 1 Step 2
            Assert.That(at.RDW_Command("W0F", registri(i), registri(i + 1)), [Is].EqualTo("OK"))
        Next
        at.DisconnessioneDispositivo()
    End Sub

    ' How many handles this test process holds open on the stand-in's port.
    Function OpenPorts() As Integer
        Dim find = Process.Start(New ProcessStartInfo("find", "-L /proc/" & Process.GetCurrentProcess().Id & "/fd -samefile /dev/ttyUSB9") With
                                 {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Return find.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
    End Function

    ' Runs the action while the stand-in is paused, so that nothing answers, and gives it time to
    ' answer what queued up once it runs again.
    Sub WhilePaused(azione As Action)
        Process.Start("pkill", "-STOP -f ""^mono .*ControllerStandIn.exe""").WaitForExit()
        Try
            azione()
        Finally
            Process.Start("pkill", "-CONT -f ""^mono .*ControllerStandIn.exe""").WaitForExit()
            Threading.Thread.Sleep(300)
        End Try
    End Sub

    ' Runs the action and answers every dialog it opens: a prompt gets the given text, and each
    ' dialog is confirmed. Returns the dialogs' texts in the order they came.
    Function Dialogs(azione As Action, Optional risposta As String = "") As List(Of String)
        Dim testi As New List(Of String)
        Dim risposte As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.Visible AndAlso risposte.Add(x)).ToList()
                    Dim campo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    testi.Add(If(campo IsNot Nothing, CStr(campo.GetValue(f)), f.Controls.OfType(Of Label)().First().Text))
                    For Each box In f.Controls.OfType(Of TextBox)()
                        box.Text = risposta
                    Next
                    f.DialogResult = DialogResult.OK
                Next
            End Sub
        timer.Start()
        Try
            azione()
        Finally
            timer.Dispose()
        End Try
        Return testi
    End Function

    ' Lets the form's timer run until the condition holds, for five seconds at most.
    Function WaitFor(condizione As Func(Of Boolean)) As Boolean
        Dim fine = Now.AddSeconds(5)
        Do Until condizione() OrElse Now > fine
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return condizione()
    End Function

End Module

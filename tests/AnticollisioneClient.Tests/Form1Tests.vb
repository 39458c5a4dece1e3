' Each test drives the real Form1, whose Comandi_AT talks over the serial port to the controller
' stand-in served by stubs/controller-port.sh.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class Form1Tests

    Private form As Form1
    Private ReadOnly fw As String = Environment.GetEnvironmentVariable("CONTROLLER_FW")
    Private ReadOnly mdc As String = Environment.GetEnvironmentVariable("CONTROLLER_MDC")

    <SetUp>
    Sub Open()
        form = New Form1()
        ' Show raises the form's Load. DoEvents lets the queued window messages run before any
        ' control is touched.
        form.Show()
        Application.DoEvents()
    End Sub

    <TearDown>
    Sub Close()
        ' Disconnecting before Dispose closes the serial port, so the next test's RicercaCom can
        ' open it again.
        form.BtnDisconnetti.PerformClick()
        form.Dispose()
    End Sub

    Private Sub Connect()
        ' Dialogs confirms any dialog the click opens, so an error dialog cannot block the test.
        ' An error makes the list non-empty and fails here instead.
        Assert.That(Dialogs(Sub() form.BtnConnetti.PerformClick()), [Is].Empty)
        Assert.That(form.LabelConnected.Text, [Is].EqualTo("Connected"))
    End Sub

    <Test>
    Sub Start_ShowsTabsImagesAndIcon()
        Assert.That(form.Text, [Is].EqualTo("Anticollision"))
        Assert.That(form.TabControlIO.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text),
                    [Is].EqualTo({"Distances", "General", "Input Output Status", "Output"}))
        Assert.That(form.PictureBox6.Image, [Is].Not.Null)
        Assert.That(form.PictureBox1.Image, [Is].Not.Null)
        Assert.That(form.Icon.Width, [Is].EqualTo(24))
    End Sub

    <Test>
    Sub Connect_ShowsInfoEnablesSettingsAndFillsTabs()
        ' Poke takes register and value pairs and writes them over its own connection, which it
        ' closes before the form connects. Register 10 = 37 is expected to show as "3.7", and
        ' register 41 = 1 as CAN mode index 1.
        Poke(10, 37, 41, 1)
        Connect()
        Assert.That(form.LabelInfo.Text, [Is].EqualTo("Controller FW=" & fw & " MDC=" & mdc))
        Assert.That(form.PanelConf.Enabled)
        Assert.That(form.TextBoxUwbRange1.Text, [Is].EqualTo("3.7"))
        Assert.That(form.ComboBoxCANMode.SelectedIndex, [Is].EqualTo(1))
        ' A reconnect closes the port it had open.
        Connect()
        ' OpenPorts counts this process's handles that resolve to /dev/ttyUSB9. After two connects
        ' exactly one must remain, and Poke's connection is already closed.
        Assert.That(OpenPorts(), [Is].EqualTo(1))
        ' A reconnect that finds no controller leaves the settings disabled.
        WhilePaused(Sub() Assert.That(Dialogs(Sub() form.BtnConnetti.PerformClick()), [Is].EqualTo({"Error"})))
        Assert.That(form.LabelConnected.Text, [Is].EqualTo("Disconnected"))
        Assert.That(form.PanelConf.Enabled, [Is].False)
    End Sub

    <Test>
    Sub Disconnect_DisablesSettingsAndStopsPolling()
        Connect()
        form.BtnDisconnetti.PerformClick()
        Assert.That(form.LabelConnected.Text, [Is].EqualTo("Disconnected"))
        Assert.That(form.PanelConf.Enabled, [Is].False)
        ' Timer1 is the form's polling timer. It must be off once disconnected.
        Assert.That(form.Timer1.Enabled, [Is].False)
        Assert.That(form.LabelInfo.Text, [Is].Empty)
    End Sub

    <Test>
    Sub Read_ShowsTheControllersValuesOnEveryTab()
        ' The register values are decimals. With 10 = 25, 11 = 12, 12 = 30, 13 = 41 and 14 = 55,
        ' the boxes should show "2.5", "1.2", "3", "4.1" and "5.5", so 30 loses its trailing zero.
        ' Registers 40 = 31 and 43 = 10 should show as "0x1F" and "0xA".
        Poke(10, 25, 11, 12, 12, 30, 13, 41, 14, 55, 15, 1, 16, 0, 17, 1, 18, 1, 24, 35, 28, 64, 44, 4, 48, 8, 56, 111,
             23, 5, 22, 6, 41, 1, 40, 31, 60, 1, 43, 10)
        Connect()
        For Each box In {form.TextBoxUwbRange1, form.TextBoxUWBRedPed, form.TextBoxUWBYellowPed, form.TextBoxUWBRedTruck,
                         form.TextBoxUWBYellowTruck, form.TextBoxNodeID, form.TextBoxNodeLED}
            box.Text = ""
        Next
        For Each check In form.TableLayoutPanel1.Controls.OfType(Of CheckBox)().Concat(
                {form.CheckboxAnchorBuzz, form.CheckboxTagVibr, form.CheckBoxAcquireIP2, form.CheckBoxEnableLED, form.CheckBox1})
            ' Inverting every box, rather than clearing it, starts each expected value wrong,
            ' whether it is True or False. A control the read skipped would then fail.
            check.Checked = Not check.Checked
        Next
        form.RL2NC.Checked = True
        form.ComboBoxCANMode.SelectedIndex = 0

        ' Button1 reads the registers, and exactly one confirmation dialog is expected.
        Assert.That(Dialogs(Sub() form.Button1.PerformClick()), [Is].EqualTo({"Data read completed!"}))
        Assert.That({form.TextBoxUwbRange1.Text, form.TextBoxUWBRedPed.Text, form.TextBoxUWBYellowPed.Text,
                     form.TextBoxUWBRedTruck.Text, form.TextBoxUWBYellowTruck.Text}, [Is].EqualTo({"2.5", "1.2", "3", "4.1", "5.5"}))
        Assert.That({form.CheckboxAnchorBuzz.Checked, form.CheckboxTagBuzz.Checked, form.CheckboxTagVibr.Checked, form.CheckBox1.Checked},
                    [Is].EqualTo({True, False, True, True}))
        Assert.That({form.CheckBoxRL1PR.Checked, form.CheckBoxRL1CR.Checked, form.CheckBoxRL1PG.Checked, form.CheckBoxRL1CG.Checked,
                     form.CheckBoxRL1DR.Checked, form.CheckBoxRL1DNR.Checked}, [Is].EqualTo({True, True, False, False, True, False}))
        Assert.That({form.CheckBoxRL2DNR.Checked, form.CheckBoxRL2PR.Checked, form.CheckBoxBEEPPY.Checked, form.CheckBoxREDTY.Checked,
                     form.CheckBoxYELLOWPR.Checked}, [Is].EqualTo({True, False, True, True, False}))
        Assert.That({form.CheckBoxGREENPR, form.CheckBoxGREENTR, form.CheckBoxGREENPY, form.CheckBoxGREENTY, form.CheckBoxGREENDR,
                     form.CheckBoxGREENDNR}.All(Function(c) c.Checked))
        Assert.That({form.RL1NC.Checked, form.RL2NO.Checked, form.RL3NC.Checked}, [Is].EqualTo({True, True, True}))
        Assert.That({form.CheckBoxAcquireIP1.Checked, form.CheckBoxAcquireIP2.Checked, form.CheckBoxAcquireIN1.Checked},
                    [Is].EqualTo({False, True, True}))
        Assert.That(form.ComboBoxCANMode.SelectedIndex, [Is].EqualTo(1))
        Assert.That({form.TextBoxNodeID.Text, form.TextBoxNodeLED.Text}, [Is].EqualTo({"0x1F", "0xA"}))
        Assert.That(form.CheckBoxEnableLED.Checked)
    End Sub

    <Test>
    Sub Save_WritesTheFormToTheControllersFlash()
        Connect()
        form.TextBoxUwbRange1.Text = "2.5"
        form.TextBoxUWBRedPed.Text = "1.2"
        form.TextBoxUWBYellowPed.Text = "3"
        form.TextBoxUWBRedTruck.Text = "4.1"
        form.TextBoxUWBYellowTruck.Text = "5.5"
        form.CheckboxAnchorBuzz.Checked = True
        form.CheckboxTagBuzz.Checked = False
        form.CheckboxTagVibr.Checked = True
        form.CheckBox1.Checked = True
        For Each check In form.TableLayoutPanel1.Controls.OfType(Of CheckBox)()
            check.Checked = {form.CheckBoxRL1PR, form.CheckBoxRL1CR, form.CheckBoxRL1DR, form.CheckBoxBEEPPY, form.CheckBoxGREENPR,
                             form.CheckBoxGREENTR, form.CheckBoxGREENPY, form.CheckBoxGREENTY, form.CheckBoxGREENDR,
                             form.CheckBoxGREENDNR}.Contains(check)
        Next
        form.RL1NO.Checked = True
        form.RL2NC.Checked = True
        form.RL3NO.Checked = True
        form.CheckBoxAcquireIP1.Checked = True
        form.CheckBoxAcquireIP2.Checked = False
        form.CheckBoxAcquireIN1.Checked = True
        form.ComboBoxCANMode.SelectedIndex = 1
        form.TextBoxNodeID.Text = "0x1F"
        form.CheckBoxEnableLED.Checked = True
        ' The LED node ID is typed as decimal "12" while the node ID uses hex "0x1F". Register 43
        ' is later checked as 12 and register 40 as 31.
        form.TextBoxNodeLED.Text = "12"

        Assert.That(Dialogs(Sub() form.Button2.PerformClick()), [Is].EqualTo({"Data saved!"}))
        Dim registri = Flash()
        ' Distances are stored as tenths: "2.5" becomes 25 and "3" becomes 30.
        Assert.That({10, 11, 12, 13, 14, 15, 16, 17, 18}.Select(Function(r) registri(r)), [Is].EqualTo({25, 12, 30, 41, 55, 1, 0, 1, 1}))
        Assert.That({24, 28, 32, 44, 48, 52, 56}.Select(Function(r) registri(r)), [Is].EqualTo({35, 0, 0, 4, 0, 0, 111}))
        Assert.That({23, 22, 41, 40, 60, 43}.Select(Function(r) registri(r)), [Is].EqualTo({2, 5, 1, 31, 1, 12}))
    End Sub

    <Test>
    Sub InputOutputStatus_FollowsTheLevelsWhileShown()
        ' Each pipe-separated level maps to one label. 1 shows as ON, 0 as OFF, and 2 in the last
        ' place as N/A.
        SetLevels("1|0|1|0|0|1|2")
        Connect()
        form.TabControlIO.SelectedTab = form.TabPage4
        ' WaitFor pumps messages so the form's timer can tick and poll R01 while the tab is shown.
        Assert.That(WaitFor(Function() form.IP1.Text = "ON"))
        Assert.That({form.IP1, form.IP2, form.IP3, form.IP4, form.RL1, form.RL2, form.RL3}.Select(Function(l) l.Text),
                    [Is].EqualTo({"ON", "OFF", "ON", "OFF", "OFF", "ON", "N/A"}))
        ' Changing the file without reconnecting checks that every poll reads the levels again.
        SetLevels("0|0|0|0|0|0|1")
        Assert.That(WaitFor(Function() form.RL3.Text = "ON" AndAlso form.IP1.Text = "OFF"))
    End Sub

    <Test>
    Sub AtCommand_ShowsTheReplyOrThatNothingIsConnected()
        Poke(10, 42)
        Connect()
        ' The prompt's text box is answered with "R0F=10", so the reply is the 42 poked above. Two
        ' dialog texts come back in order: the prompt, then the reply.
        Assert.That(Dialogs(Sub() form.ButtonAtCommand.PerformClick(), "R0F=10"), [Is].EqualTo({"Insert AT command", "42"}))
        form.BtnDisconnetti.PerformClick()
        Assert.That(Dialogs(Sub() form.ButtonAtCommand.PerformClick()), [Is].EqualTo({"No devices connected"}))
    End Sub

    <Test>
    Sub AutoSetup_SavesItsPreset()
        ' Registers 22 and 32 are cleared first, so the values found in flash can only come from
        ' Auto setup.
        Poke(22, 0, 32, 0)
        Connect()
        form.TabControlIO.SelectedTab = form.TabPage1
        Assert.That(Dialogs(Sub() form.Button3.PerformClick()), [Is].EqualTo({"Data saved!", "Auto setup done."}))
        Dim registri = Flash()
        Assert.That(registri(22), [Is].EqualTo(2))
        ' Only bit 64 of register 32 is checked. Its other bits are left free.
        Assert.That(registri(32) And 64, [Is].EqualTo(64))
    End Sub

    <Test>
    Sub AllOff_ClearsTheMatrixOnTheFormOnly()
        ' Matrix registers 24 and 56 are set to 111 so that the read at the end has checked boxes
        ' to restore.
        Poke(24, 111, 56, 111)
        Connect()
        form.TabControlIO.SelectedTab = form.TabPage2
        form.ButtonALLOFF.PerformClick()
        Assert.That(form.TableLayoutPanel1.Controls.OfType(Of CheckBox)().Any(Function(c) c.Checked), [Is].False)
        ' The dialog list is ignored and serves only to confirm "Data read completed!". Boxes
        ' checked again after the read show that ALL OFF wrote nothing to the controller.
        Dialogs(Sub() form.Button1.PerformClick())
        Assert.That(form.CheckBoxRL1PR.Checked AndAlso form.CheckBoxGREENDNR.Checked)
    End Sub

    <Test>
    Sub StandaloneMode_EnablesTheGeneralPanelAndTheLedGroup()
        Connect()
        form.CheckBox1.Checked = True
        Assert.That(form.Panel7.Enabled AndAlso form.GroupBoxSemaphore.Enabled)
        form.CheckBox1.Checked = False
        Assert.That(form.Panel7.Enabled OrElse form.GroupBoxSemaphore.Enabled, [Is].False)
    End Sub

    <Test>
    Sub Connessione_RefusesVersionsOutOfRange()
        ' Each tuple holds min firmware, max firmware, min MDC and the expected answer. With fw
        ' 105 and mdc 3: (105, 105, 3) gives OK because both limits are inclusive. (106, 99999, 0)
        ' fails on the minimum, (0, 104, 0) fails on the maximum, and (0, 99999, 4) fails on MDC.
        For Each c In {(CInt(fw), CInt(fw), CInt(mdc), "OK"), (CInt(fw) + 1, 99999, 0, "KO"), (0, CInt(fw) - 1, 0, "KO"), (0, 99999, CInt(mdc) + 1, "KO")}
            Dim at As New Comandi_AT With {.minSupportedVersion = c.Item1, .MAXSupportedVersion = c.Item2, .minMDCSupportedVersion = c.Item3}
            at.RicercaCom()
            Assert.That(at.Connessione(), [Is].EqualTo(c.Item4), c.ToString())
            at.DisconnessioneDispositivo()
        Next
    End Sub

    <Test>
    Sub RDW_Command_ReturnsEmptyWhenNothingAnswers()
        Dim at As New Comandi_AT With {.MAXSupportedVersion = Integer.MaxValue}
        ' Before RicercaCom no port exists, so RDW_Command returns "" without writing anything.
        Assert.That(at.RDW_Command("R00"), [Is].Empty)
        at.RicercaCom()
        Assert.That(at.Connessione(), [Is].EqualTo("OK"))
        WhilePaused(Sub() Assert.That(at.RDW_Command("R00", "", "", False, False, "", 300), [Is].Empty))
        at.DisconnessioneDispositivo()
    End Sub

    <Test>
    Sub Save_ParsesAndClampsNodeIds()
        Connect()
        ' Only lowercase "0x" is read as hex, so "0x1F" gives 31. Uppercase "0X1F", empty text and
        ' the out-of-range "200" all end as 127, in both register 40 and register 43.
        For Each c In {("0x1F", 31), ("0X1F", 127), ("", 127), ("200", 127)}
            form.TextBoxNodeID.Text = c.Item1
            form.TextBoxNodeLED.Text = c.Item1
            Dialogs(Sub() form.Button2.PerformClick())
            Dim registri = Flash()
            Assert.That({registri(40), registri(43)}, [Is].EqualTo({c.Item2, c.Item2}), c.Item1)
        Next
    End Sub

    <Test>
    Sub Save_LogsAWordInADistanceBox()
        Connect()
        Dim log = IO.Path.Combine(Application.StartupPath, "log.txt")
        ' Lines already in the log from earlier runs are counted, so only the line added here is
        ' checked.
        Dim prima = If(IO.File.Exists(log), IO.File.ReadAllLines(log).Length, 0)
        form.TextBoxUwbRange1.Text = "abc"
        ' A word in a distance box opens no dialog. The save instead appends one log line that
        ' starts with today's date and holds the bad text, and Button2 is enabled again
        ' afterwards.
        Assert.That(Dialogs(Sub() form.Button2.PerformClick()), [Is].Empty)
        Dim righe = IO.File.ReadAllLines(log)
        Assert.That(righe.Length, [Is].EqualTo(prima + 1))
        Assert.That(righe.Last(), Does.StartWith(Now.ToString("yyyy-MM-dd")).And.Contain("abc"))
        Assert.That(form.Button2.Enabled)
    End Sub

End Class

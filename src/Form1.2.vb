' Connects to a device driver through the shared AT object, then reads and writes the device's
' configuration as numbered parameters shown in checkboxes, a combo box and text boxes. A
' successful connection enables the configuration panel and starts a silent first read by calling
' the read handler with a Nothing sender. Reading and saving each run between FermaTutto and
' RipartiTutto and disable both buttons while they work. Exceptions are appended to a log file
' rather than shown. Bit-packed parameters are split into single checkboxes on read and rebuilt
' with shifts on write, and node IDs typed in hex or decimal are capped at 127 before writing.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without a type, so it holds a Boolean in an Object; it drives PanelConf, Timer1 and
    ''' the guard in sendCustomAT.
    ''' </summary>
    Public bConnected = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every other method here goes through AT, so it must be created on load, before any
        ' button can be clicked.
        AT = New Comandi_AT     'nuova istanza di comunicazione con il Driver

        AT.minSupportedVersion = 0
        AT.MAXSupportedVersion = 99999      'ATTENZIONE: valori non corretti causerebbero malfunzionamenti al sistema
        AT.minMDCSupportedVersion = 0
    End Sub

    Private Sub BtnConnetti_Click(sender As Object, e As EventArgs) Handles BtnConnetti.Click
        ' RicercaCom runs before Connessione; only the reply "KO" counts as failure, and any other
        ' reply is treated as connected.
        AT.RicercaCom()
        'connessione al Driver
        If AT.Connessione = "KO" Then
            LabelConnected.ForeColor = Color.FromName("DarkRed")
            LabelConnected.Text = "Disconnected"
            MsgBox("Error")
            AT.DisconnessioneDispositivo()
            bConnected = False

        Else
            bConnected = True
            LabelConnected.ForeColor = Color.FromName("DarkGreen")
            LabelConnected.Text = "Connected"
        End If

        ' The configuration controls can be used only while the last connect attempt succeeded.
        PanelConf.Enabled = (bConnected)
        'inizializzazione dei dati  sulle varie comboboxes
        If bConnected Then
            LabelInfo.Text = AT.RDW_Command("R00")
        End If

        ' A Nothing sender makes Button1_Click skip its completion message, so the first read
        ' after connecting is silent.
        If bConnected Then Button1_Click(Nothing, Nothing)

    End Sub

    'Disconnessione dalla USBtin
    Private Sub BtnDisconnetti_Click(sender As Object, e As EventArgs) Handles BtnDisconnetti.Click
        AT.DisconnessioneDispositivo()

        LabelConnected.ForeColor = Color.FromName("DarkRed")
        LabelConnected.Text = "Disconnected"
        bConnected = False
        Timer1.Enabled = bConnected
        PanelConf.Enabled = bConnected

        LabelInfo.Text = ""
    End Sub

    'Leggi tutto
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Both buttons stay disabled until the end so no second read or save can start midway; the
        ' Try ends before they are re-enabled, so they come back even when an error is logged.
        FermaTutto()
        Button1.Enabled = False
        Button2.Enabled = False
        Try

            ' Only an exact reply of "1" checks the box; any other reply unchecks it.
            CheckBox1.Checked = AT.RDW_Command("R0F", 18).Equals("1")        'enable


            ' An exception in any reader stops the remaining reads and goes to AggiornaLog.
            readMatrice()
            readRadar()
            readRLInvert()
            readDriverAcquisition()
            readCAN()
            readLED()

            If Not IsNothing(sender) Then MsgBox("Data read completed!")
        Catch ex As Exception
            AggiornaLog(ex)
        End Try
        RipartiTutto()
        Button1.Enabled = True
        Button2.Enabled = True
    End Sub


    'Salva
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        FermaTutto()
        Button1.Enabled = False
        Button2.Enabled = False
        Try
            ' Mirrors the read of parameter 18: the checkbox becomes 1 or 0.
            AT.RDW_Command("W0F", 18, IIf(CheckBox1.Checked, 1, 0))  'enable


            ' A failing write skips the remaining writes, the L02 command and the refresh that
            ' follows.
            writeMatrice()
            writeRadar()
            writeRLInvert()
            writeDriverAcquisition()
            writeCAN()
            writeLED()

            AT.RDW_Command("L02")  'Write Data In EEprom/flash
            readRadar()  'carica la combobox 
            ' Re-reads every parameter with a Nothing sender, so the controls show what the device
            ' now reports and only "Data saved!" is displayed.
            Button1_Click(Nothing, Nothing)
            MsgBox("Data saved!")
        Catch ex As Exception
            AggiornaLog(ex)
        End Try
        RipartiTutto()
        Button1.Enabled = True
        Button2.Enabled = True
    End Sub

    Sub readMatrice()
        FermaTutto()
        Dim sTest(11) As String
        ' Each of these seven parameters is a bitmask for one output row (RL1, RL2, RL3, BEEP,
        ' RED, YELLOW, GREEN); CLng throws on a non-numeric reply, which aborts the whole read.
        sTest(0) = AT.RDW_Command("R0F", 24)
        sTest(1) = AT.RDW_Command("R0F", 28)
        sTest(2) = AT.RDW_Command("R0F", 32)
        sTest(3) = AT.RDW_Command("R0F", 44)
        sTest(4) = AT.RDW_Command("R0F", 48)
        sTest(5) = AT.RDW_Command("R0F", 52)
        sTest(6) = AT.RDW_Command("R0F", 56)

        ' Bits 0, 1, 2, 3, 5 and 6 map to the six checkbox columns, and bit 4 is not used. For
        ' example, a reply of "37" (100101 in binary) checks the bit 0, bit 2 and bit 5 boxes of
        ' that row. Any nonzero result of And becomes True.
        CheckBoxRL1PR.Checked = (CLng(sTest(0)) And &H1)
        CheckBoxRL2PR.Checked = (CLng(sTest(1)) And &H1)
        CheckBoxRL3PR.Checked = (CLng(sTest(2)) And &H1)
        CheckBoxBEEPPR.Checked = (CLng(sTest(3)) And &H1)
        CheckBoxREDPR.Checked = (CLng(sTest(4)) And &H1)
        CheckBoxYELLOWPR.Checked = (CLng(sTest(5)) And &H1)
        CheckBoxGREENPR.Checked = (CLng(sTest(6)) And &H1)

        ' In VB, >> binds tighter than And, so each line tests bit n of the reply.
        CheckBoxRL1CR.Checked = (CLng(sTest(0)) >> 1 And &H1)
        CheckBoxRL2CR.Checked = (CLng(sTest(1)) >> 1 And &H1)
        CheckBoxRL3CR.Checked = (CLng(sTest(2)) >> 1 And &H1)
        CheckBoxBEEPTR.Checked = (CLng(sTest(3)) >> 1 And &H1)
        CheckBoxREDTR.Checked = (CLng(sTest(4)) >> 1 And &H1)
        CheckBoxYELLOWTR.Checked = (CLng(sTest(5)) >> 1 And &H1)
        CheckBoxGREENTR.Checked = (CLng(sTest(6)) >> 1 And &H1)

        CheckBoxRL1PG.Checked = (CLng(sTest(0)) >> 2 And &H1)
        CheckBoxRL2PG.Checked = (CLng(sTest(1)) >> 2 And &H1)
        CheckBoxRL3PG.Checked = (CLng(sTest(2)) >> 2 And &H1)
        CheckBoxBEEPPY.Checked = (CLng(sTest(3)) >> 2 And &H1)
        CheckBoxREDPY.Checked = (CLng(sTest(4)) >> 2 And &H1)
        CheckBoxYELLOWPY.Checked = (CLng(sTest(5)) >> 2 And &H1)
        CheckBoxGREENPY.Checked = (CLng(sTest(6)) >> 2 And &H1)

        CheckBoxRL1CG.Checked = (CLng(sTest(0)) >> 3 And &H1)
        CheckBoxRL2CG.Checked = (CLng(sTest(1)) >> 3 And &H1)
        CheckBoxRL3CG.Checked = (CLng(sTest(2)) >> 3 And &H1)
        CheckBoxBEEPTY.Checked = (CLng(sTest(3)) >> 3 And &H1)
        CheckBoxREDTY.Checked = (CLng(sTest(4)) >> 3 And &H1)
        CheckBoxYELLOWTY.Checked = (CLng(sTest(5)) >> 3 And &H1)
        CheckBoxGREENTY.Checked = (CLng(sTest(6)) >> 3 And &H1)

        CheckBoxRL1DR.Checked = (CLng(sTest(0)) >> 5 And &H1)
        CheckBoxRL2DR.Checked = (CLng(sTest(1)) >> 5 And &H1)
        CheckBoxRL3DR.Checked = (CLng(sTest(2)) >> 5 And &H1)
        CheckBoxBEEPDR.Checked = (CLng(sTest(3)) >> 5 And &H1)
        CheckBoxREDDR.Checked = (CLng(sTest(4)) >> 5 And &H1)
        CheckBoxYELLOWDR.Checked = (CLng(sTest(5)) >> 5 And &H1)
        CheckBoxGREENDR.Checked = (CLng(sTest(6)) >> 5 And &H1)

        CheckBoxRL1DNR.Checked = (CLng(sTest(0)) >> 6 And &H1)
        CheckBoxRL2DNR.Checked = (CLng(sTest(1)) >> 6 And &H1)
        CheckBoxRL3DNR.Checked = (CLng(sTest(2)) >> 6 And &H1)
        CheckBoxBEEPDNR.Checked = (CLng(sTest(3)) >> 6 And &H1)
        CheckBoxREDDNR.Checked = (CLng(sTest(4)) >> 6 And &H1)
        CheckBoxYELLOWDNR.Checked = (CLng(sTest(5)) >> 6 And &H1)
        CheckBoxGREENDNR.Checked = (CLng(sTest(6)) >> 6 And &H1)


        ' This pair nests inside the FermaTutto/RipartiTutto pair of Button1_Click.
        RipartiTutto()
    End Sub

    ''' <summary>
    ''' timeout is passed unchanged as the last argument of RDW_Command.
    ''' </summary>
    Sub sendCustomAT(Optional timeout As Integer = 5000)
        Try
            If Not bConnected Then
                MessageBox.Show("No devices connected", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            ' The text the user types is sent as-is, and the raw reply is shown in a message box.
            Dim ris = AT.RDW_Command(InputBox("Insert AT command"), "", "", False, False, "", timeout)
            MessageBox.Show(ris)
        Catch ex As Exception
            AggiornaLog(ex)
        End Try
    End Sub
    ' Appends the time and the error's message to the log file in the program's folder; shows nothing.
    Sub AggiornaLog(ex As Exception)
        ' The log line holds only the timestamp and ex.Message, with no stack trace.
        IO.File.AppendAllText(IO.Path.Combine(Application.StartupPath, "log.txt"), Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & ex.Message & vbCrLf)
    End Sub
    Sub readDriverAcquisition()
        ' Bits 0 to 2 of parameter 22 map to IP1, IP2 and IN1; a reply of "5" checks IP1 and IN1.
        Dim t = AT.RDW_Command("R0F", 22)


        CheckBoxAcquireIP1.Checked = (CLng(t) And &H1)
        CheckBoxAcquireIP2.Checked = (CLng(t) >> 1 And &H1)
        CheckBoxAcquireIN1.Checked = (CLng(t) >> 2 And &H1)

    End Sub
    Sub readCAN()
        Dim canmode = AT.RDW_Command("R0F", 41)
        Dim nodeid = AT.RDW_Command("R0F", 40)

        ' An out-of-range mode falls back to index 0, so setting SelectedIndex cannot throw.
        If canmode < 0 Or canmode >= ComboBoxCANMode.Items.Count Then canmode = 0
        ComboBoxCANMode.SelectedIndex = canmode
        ' Shown in hex with a "0x" prefix, for example 18 becomes "0x12", which writeCAN parses
        ' back.
        TextBoxNodeID.Text = "0x" & Hex(nodeid)

    End Sub
    Sub writeCAN()
        ' The combo box index itself is written as the mode value, so the item order must match
        ' the device's numbering.
        AT.RDW_Command("W0F", 41, ComboBoxCANMode.SelectedIndex)


        Dim ss = TextBoxNodeID.Text  'Parsing nodeId textbox
        Try
            ' With the "0x" prefix the text is parsed as hex, otherwise as decimal; "0x7F" gives
            ' 127, "200" is capped to 127, and unparsable text falls back to 127.
            If ss.StartsWith("0x") Then
                ss = Integer.Parse(ss.Replace("0x", ""), Globalization.NumberStyles.HexNumber)
            Else
                ss = Integer.Parse(ss)
            End If
            If ss > 127 Then ss = 127
        Catch
            ss = 127
        End Try
        AT.RDW_Command("W0F", 40, ss)
    End Sub
    Sub readLED()

        ' LED sending is enabled only when parameter 60 replies exactly "1".
        CheckBoxEnableLED.Checked = AT.RDW_Command("R0F", 60).Equals("1")

        Dim v = AT.RDW_Command("R0F", 43)


        TextBoxNodeLED.Text = "0x" & Hex(v)

    End Sub
    Sub writeLED()

        Dim ss = TextBoxNodeLED.Text  'Parsing nodeId textbox LED 
        Try
            If ss.StartsWith("0x") Then
                ss = Integer.Parse(ss.Replace("0x", ""), Globalization.NumberStyles.HexNumber)
            Else
                ss = Integer.Parse(ss)
            End If
            If ss > 127 Then ss = 127
        Catch
            ss = 127
        End Try
        ' The LED node ID on parameter 43 is written before the enable flag on parameter 60.
        AT.RDW_Command("W0F", 43, ss)
        AT.RDW_Command("W0F", 60, IIf(CheckBoxEnableLED.Checked, 1, 0)) 'abilita/disabilita invio dati CAN


    End Sub
    Sub writeDriverAcquisition()
        Dim temp As Integer = 0

        ' Rebuilds the same layout that readDriverAcquisition decodes: IP1 and IN1 checked gives 1
        ' Or 4 = 5.
        temp = temp Or (IIf(CheckBoxAcquireIP1.Checked, 1, 0) << 0) Or
                      (IIf(CheckBoxAcquireIP2.Checked, 1, 0) << 1) Or
                      (IIf(CheckBoxAcquireIN1.Checked, 1, 0) << 2)

        AT.RDW_Command("W0F", 22, temp)

    End Sub

End Class

' Moves settings between the form's controls and values read and written through AT.RDW_Command,
' where reads use the code "R0F" and writes use "W0F", each with a numeric index. Each read
' routine and its write routine use the same index for a given control, so changing an index in
' one means changing it in its partner. Checkbox groups are packed into bit masks before writing
' and unpacked after reading, and distance fields are scaled by ten on the way out and back. A
' timer polls I/O states with code "R01" while TabPage4 is shown, stopping itself during each
' poll.
Imports System.ComponentModel
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form

    Public Sub writeMatrice()

        ' Each row of checkboxes becomes one integer mask, starting from 0. For the RL rows the
        ' bits are PR 0, CR 1, PG 2, CG 3, DR 5 and DNR 6. For the other rows they are PR 0, TR 1,
        ' PY 2, TY 3, DR 5 and DNR 6. Bit 4 (value 16) is never set. For example, with PR and DR
        ' checked the mask is 1 + 32 = 33.
        Dim RL1, RL2, RL3, BEEP, RED, YELLOW, GREEN As Integer
        RL1 = RL1 Or (IIf(CheckBoxRL1PR.Checked, 1, 0) << 0)
        RL1 = RL1 Or (IIf(CheckBoxRL1CR.Checked, 1, 0) << 1)
        RL1 = RL1 Or (IIf(CheckBoxRL1PG.Checked, 1, 0) << 2)
        RL1 = RL1 Or (IIf(CheckBoxRL1CG.Checked, 1, 0) << 3)
        RL1 = RL1 Or (IIf(CheckBoxRL1DR.Checked, 1, 0) << 5)
        RL1 = RL1 Or (IIf(CheckBoxRL1DNR.Checked, 1, 0) << 6)

        RL2 = RL2 Or (IIf(CheckBoxRL2PR.Checked, 1, 0) << 0)
        RL2 = RL2 Or (IIf(CheckBoxRL2CR.Checked, 1, 0) << 1)
        RL2 = RL2 Or (IIf(CheckBoxRL2PG.Checked, 1, 0) << 2)
        RL2 = RL2 Or (IIf(CheckBoxRL2CG.Checked, 1, 0) << 3)
        RL2 = RL2 Or (IIf(CheckBoxRL2DR.Checked, 1, 0) << 5)
        RL2 = RL2 Or (IIf(CheckBoxRL2DNR.Checked, 1, 0) << 6)
        RL3 = RL3 Or (IIf(CheckBoxRL3PR.Checked, 1, 0) << 0)
        RL3 = RL3 Or (IIf(CheckBoxRL3CR.Checked, 1, 0) << 1)
        RL3 = RL3 Or (IIf(CheckBoxRL3PG.Checked, 1, 0) << 2)
        RL3 = RL3 Or (IIf(CheckBoxRL3CG.Checked, 1, 0) << 3)
        RL3 = RL3 Or (IIf(CheckBoxRL3DR.Checked, 1, 0) << 5)
        RL3 = RL3 Or (IIf(CheckBoxRL3DNR.Checked, 1, 0) << 6)
        BEEP = BEEP Or (IIf(CheckBoxBEEPPR.Checked, 1, 0) << 0)
        BEEP = BEEP Or (IIf(CheckBoxBEEPTR.Checked, 1, 0) << 1)
        BEEP = BEEP Or (IIf(CheckBoxBEEPPY.Checked, 1, 0) << 2)
        BEEP = BEEP Or (IIf(CheckBoxBEEPTY.Checked, 1, 0) << 3)
        BEEP = BEEP Or (IIf(CheckBoxBEEPDR.Checked, 1, 0) << 5)
        BEEP = BEEP Or (IIf(CheckBoxBEEPDNR.Checked, 1, 0) << 6)
        RED = RED Or (IIf(CheckBoxREDPR.Checked, 1, 0) << 0)
        RED = RED Or (IIf(CheckBoxREDTR.Checked, 1, 0) << 1)
        RED = RED Or (IIf(CheckBoxREDPY.Checked, 1, 0) << 2)
        RED = RED Or (IIf(CheckBoxREDTY.Checked, 1, 0) << 3)
        RED = RED Or (IIf(CheckBoxREDDR.Checked, 1, 0) << 5)
        RED = RED Or (IIf(CheckBoxREDDNR.Checked, 1, 0) << 6)
        YELLOW = YELLOW Or (IIf(CheckBoxYELLOWPR.Checked, 1, 0) << 0)
        YELLOW = YELLOW Or (IIf(CheckBoxYELLOWTR.Checked, 1, 0) << 1)
        YELLOW = YELLOW Or (IIf(CheckBoxYELLOWPY.Checked, 1, 0) << 2)
        YELLOW = YELLOW Or (IIf(CheckBoxYELLOWTY.Checked, 1, 0) << 3)
        YELLOW = YELLOW Or (IIf(CheckBoxYELLOWDR.Checked, 1, 0) << 5)
        YELLOW = YELLOW Or (IIf(CheckBoxYELLOWDNR.Checked, 1, 0) << 6)
        GREEN = GREEN Or (IIf(CheckBoxGREENPR.Checked, 1, 0) << 0)
        GREEN = GREEN Or (IIf(CheckBoxGREENTR.Checked, 1, 0) << 1)
        GREEN = GREEN Or (IIf(CheckBoxGREENPY.Checked, 1, 0) << 2)
        GREEN = GREEN Or (IIf(CheckBoxGREENTY.Checked, 1, 0) << 3)
        GREEN = GREEN Or (IIf(CheckBoxGREENDR.Checked, 1, 0) << 5)
        GREEN = GREEN Or (IIf(CheckBoxGREENDNR.Checked, 1, 0) << 6)

        ' The three relay masks go to indices 24, 28 and 32, and the remaining rows go to 44, 48,
        ' 52 and 56, with one call per row in this order.
        AT.RDW_Command("W0F", 24, RL1, False, False, "", 3000, -1)

        AT.RDW_Command("W0F", 28, RL2, False, False, "", 3000, -1)

        AT.RDW_Command("W0F", 32, RL3, False, False, "", 3000, -1)

        AT.RDW_Command("W0F", 44, BEEP, False, False, "", 3000, -1)

        AT.RDW_Command("W0F", 48, RED, False, False, "", 3000, -1)

        AT.RDW_Command("W0F", 52, YELLOW, False, False, "", 3000, -1)

        AT.RDW_Command("W0F", 56, GREEN, False, False, "", 3000, -1)

    End Sub

    Public Sub readRadar()

        ' Each reply is divided by 10 for display, so a stored 35 shows as 3.5. The indices are 10
        ' for range, 11 for red ped, 12 for yellow ped, 13 for red truck and 14 for yellow truck,
        ' and writeRadar uses the same mapping.
        TextBoxUwbRange1.Text = AT.RDW_Command("R0F", 10, "", False, False, "", 3000, -1) / 10
        TextBoxUWBYellowPed.Text = AT.RDW_Command("R0F", 12, "", False, False, "", 3000, -1) / 10
        TextBoxUWBRedPed.Text = AT.RDW_Command("R0F", 11, "", False, False, "", 3000, -1) / 10
        TextBoxUWBYellowTruck.Text = AT.RDW_Command("R0F", 14, "", False, False, "", 3000, -1) / 10
        TextBoxUWBRedTruck.Text = AT.RDW_Command("R0F", 13, "", False, False, "", 3000, -1) / 10

        ' A flag is checked only when the reply equals the string "1"; any other reply unchecks
        ' it.
        CheckboxAnchorBuzz.Checked = AT.RDW_Command("R0F", 15, "", False, False, "", 3000, -1).Equals("1")
        CheckboxTagBuzz.Checked = AT.RDW_Command("R0F", 16, "", False, False, "", 3000, -1).Equals("1")
        CheckboxTagVibr.Checked = AT.RDW_Command("R0F", 17, "", False, False, "", 3000, -1).Equals("1")

    End Sub

    Public Sub writeRadar()

        ' Text * 10 relies on implicit conversion of the text to a number, so 3.5 is sent as 35.
        ' Text that cannot be converted raises an exception, and the writes after it in this
        ' method are not made.
        AT.RDW_Command("W0F", 10, TextBoxUwbRange1.Text * 10, False, False, "", 3000, -1)
        AT.RDW_Command("W0F", 12, TextBoxUWBYellowPed.Text * 10, False, False, "", 3000, -1)
        AT.RDW_Command("W0F", 11, TextBoxUWBRedPed.Text * 10, False, False, "", 3000, -1)
        AT.RDW_Command("W0F", 14, TextBoxUWBYellowTruck.Text * 10, False, False, "", 3000, -1)
        AT.RDW_Command("W0F", 13, TextBoxUWBRedTruck.Text * 10, False, False, "", 3000, -1)

        ' Flags are sent as 1 or 0, matching the "1" test in readRadar.
        AT.RDW_Command("W0F", 15, IIf(CheckboxAnchorBuzz.Checked, 1, 0), False, False, "", 3000, -1)
        AT.RDW_Command("W0F", 16, IIf(CheckboxTagBuzz.Checked, 1, 0), False, False, "", 3000, -1)
        AT.RDW_Command("W0F", 17, IIf(CheckboxTagVibr.Checked, 1, 0), False, False, "", 3000, -1)

    End Sub

    Public Sub readRLInvert()

        ' Index 23 holds one bit per relay: bit 0 for RL1, bit 1 for RL2 and bit 2 for RL3. The
        ' shift binds tighter than And, so each line isolates one bit. For a value of 5 (binary
        ' 101), RL1NC and RL3NC are checked and RL2NC is not.
        Dim tmpRL = AT.RDW_Command("R0F", 23, "", False, False, "", 3000, -1)
        RL1NC.Checked = tmpRL >> 0 And 1
        RL2NC.Checked = tmpRL >> 1 And 1
        RL3NC.Checked = tmpRL >> 2 And 1
        ' Each NO box takes the opposite of its NC box, so exactly one of each pair is selected.
        RL1NO.Checked = Not RL1NC.Checked
        RL2NO.Checked = Not RL2NC.Checked
        RL3NO.Checked = Not RL3NC.Checked

    End Sub

    Public Sub writeRLInvert()
        ' Rebuilds the same three-bit layout that readRLInvert decodes; only the NC boxes are
        ' read.
        Dim RLInvert As Integer = 0
        RLInvert = RLInvert Or (IIf(RL1NC.Checked, 1, 0) << 0)
        RLInvert = RLInvert Or (IIf(RL2NC.Checked, 1, 0) << 1)
        RLInvert = RLInvert Or (IIf(RL3NC.Checked, 1, 0) << 2)
        AT.RDW_Command("W0F", 23, RLInvert, False, False, "", 3000, -1)
    End Sub
    ''' <summary>
    ''' status arrives untyped, so a poll field such as "1" is compared numerically with the cases;
    ''' any other number gives "N/A".
    ''' </summary>
    Public Function getIOText(status)
        Select Case status
            Case 0
                Return "OFF"
            Case 1
                Return "ON"
            Case Else
                Return "N/A"
        End Select
    End Function

    Private Sub FermaTutto()
        Timer1.Stop()
    End Sub
    Private Sub RipartiTutto()
        Timer1.Start()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The timer is stopped before the read and restarted at the end, so no further tick fires
        ' while this poll runs and the next interval starts once it finishes.
        FermaTutto()
        ' Polling happens only while TabPage4 is visible; otherwise the tick just stops and
        ' restarts the timer.
        If TabPage4.Visible Then
            Dim dataREAD = AT.RDW_Command("R01", "", "", False, False, "", 3000, -1)

            Dim DATI() As String
            DATI = dataREAD.Split("|")
            ' A reply with fewer than seven "|"-separated fields leaves the labels unchanged, and
            ' fields past the seventh are ignored. The order is IP1–IP4, then the relay labels
            ' RL1–RL3, e.g. "1|0|1|0|0|1|0".
            If DATI.Length < 7 Then
            Else
                IP1.Text = getIOText(DATI(0))
                IP2.Text = getIOText(DATI(1))
                IP3.Text = getIOText(DATI(2))
                IP4.Text = getIOText(DATI(3))
                RL1.Text = getIOText(DATI(4))
                RL2.Text = getIOText(DATI(5))
                RL3.Text = getIOText(DATI(6))

            End If
        End If
        RipartiTutto()
    End Sub

    Private Sub Label26_Click(sender As Object, e As EventArgs) Handles Label26.Click

    End Sub

    Private Sub ButtonAtCommand_Click(sender As Object, e As EventArgs) Handles ButtonAtCommand.Click
        sendCustomAT(5000)
    End Sub

    Private Sub TextBoxUwbRange1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxUwbRange1.TextChanged
        ' Entering one specific text in this range field shows the custom command button, and
        ' nothing in this code hides it again.
        If TextBoxUwbRange1.Text = "kiwi" Then
            ButtonAtCommand.Visible = True
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Sets a fixed combination of acquisition and relay options, then runs Button2's click
        ' handler synchronously so that handler sees them. The message box appears only after the
        ' handler returns.
        CheckBoxAcquireIP1.Checked = False
        CheckBoxAcquireIP2.Checked = True
        CheckBoxAcquireIN1.Checked = False
        CheckBoxRL3DNR.Checked = True
        Button2.PerformClick()
        MsgBox("Auto setup done.")
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' sender is late-bound, so this needs the event to come from a control with a Checked
        ' property. The panel and the semaphore group are both enabled or disabled along with the
        ' box.
        Panel7.Enabled = sender.checked
        GroupBoxSemaphore.Enabled = sender.checked
    End Sub

    Private Sub ButtonALLOFF_Click(sender As Object, e As EventArgs) Handles ButtonALLOFF.Click
        ' Only direct children of TableLayoutPanel1 are visited, so checkboxes inside nested
        ' containers keep their state. Each box that changes raises its CheckedChanged event.
        For Each chkbox As Object In TableLayoutPanel1.Controls
            If TypeOf chkbox Is System.Windows.Forms.CheckBox Then
                chkbox.checked = False
            End If
        Next
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is disposed only when disposing is true, and Finally makes sure the base
            ' class is disposed even if that call throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

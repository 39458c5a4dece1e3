''' <summary>
''' Serial link to the controller. Each command is one line, "AT+" followed by the command code and,
''' when given, "=" with the register and the value separated by a comma (for example AT+R0F=24 and
''' AT+W0F=24,35); lines and replies end with CR LF.
''' </summary>
Public Class Comandi_AT

    Public minSupportedVersion As Integer
    Public MAXSupportedVersion As Integer
    Public minMDCSupportedVersion As Integer

    Private Porta As IO.Ports.SerialPort
    Private NomePorta As String = ""

    Private Function NuovaPorta(nome As String) As IO.Ports.SerialPort
        Return New IO.Ports.SerialPort(nome, 115200) With {.NewLine = vbCrLf, .ReadTimeout = 1000, .WriteTimeout = 1000}
    End Function

    'Cerca la porta su cui risponde il Driver
    Public Sub RicercaCom()
        DisconnessioneDispositivo()
        NomePorta = ""
        For Each nome In IO.Ports.SerialPort.GetPortNames()
            Dim prova = NuovaPorta(nome)
            Try
                prova.Open()
                prova.DiscardInBuffer()
                prova.WriteLine("AT+R00")
                If prova.ReadLine() <> "" Then NomePorta = nome
            Catch
            Finally
                prova.Close()
            End Try
            If NomePorta <> "" Then Exit For
        Next
    End Sub

    ' "KO" when no controller answers, or when its firmware or MDC version is outside the supported
    ' limits; otherwise the port stays open and the answer is "OK".
    Public Function Connessione() As String
        If NomePorta = "" Then Return "KO"
        Try
            Porta = NuovaPorta(NomePorta)
            Porta.Open()
        Catch
            Return "KO"
        End Try
        Dim info = RDW_Command("R00")
        Dim fw = Text.RegularExpressions.Regex.Match(info, "FW=(\d+)").Groups(1).Value
        Dim mdc = Text.RegularExpressions.Regex.Match(info, "MDC=(\d+)").Groups(1).Value
        If fw = "" OrElse mdc = "" OrElse CLng(fw) < minSupportedVersion OrElse CLng(fw) > MAXSupportedVersion OrElse
                CLng(mdc) < minMDCSupportedVersion Then
            DisconnessioneDispositivo()
            Return "KO"
        End If
        Return "OK"
    End Function

    Public Sub DisconnessioneDispositivo()
        If Porta IsNot Nothing Then Porta.Close()
    End Sub

    ' Sends one command and returns the reply line, or "" when no port is open or nothing answers
    ' within the timeout.
    Public Function RDW_Command(codice As String, Optional registro As String = "", Optional valore As String = "",
                                Optional opzione1 As Boolean = False, Optional opzione2 As Boolean = False,
                                Optional testo As String = "", Optional timeout As Integer = 3000,
                                Optional numero As Integer = -1) As String
        If Porta Is Nothing OrElse Not Porta.IsOpen Then Return ""
        Dim riga = "AT+" & codice
        If registro <> "" Then riga &= "=" & registro
        If valore <> "" Then riga &= "," & valore
        Porta.DiscardInBuffer()
        Porta.ReadTimeout = timeout
        Porta.WriteLine(riga)
        Try
            Return Porta.ReadLine()
        Catch ex As TimeoutException
            Return ""
        End Try
    End Function

End Class

' Stand-in for the anti-collision controller, a device that cannot be had here. It reads one command
' line at a time on its standard input and answers one line on its standard output, both ended by
' CR LF:
'   AT+R00            the info line, with the firmware and MDC versions given by --fw and --mdc
'   AT+R01            the seven levels IP1|IP2|IP3|IP4|RL1|RL2|RL3, read from the --levels file
'   AT+R0F=reg        the register's value in decimal (0 when never written)
'   AT+W0F=reg,value  stores the value, "OK"
'   AT+L02            writes the registers to the --flash file (one "reg=value" a line), "OK"
' Anything else gets "ERROR". The registers are loaded from the flash file at start when it exists.
Module Program

    Private fw As String = "105"
    Private mdc As String = "3"
    Private flash As String = "flash.txt"
    Private livelli As String = "levels.txt"
    Private ReadOnly registri As New SortedDictionary(Of Integer, Integer)

    Sub Main(args As String())
        For i = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--fw" : fw = args(i + 1)
                Case "--mdc" : mdc = args(i + 1)
                Case "--flash" : flash = args(i + 1)
                Case "--levels" : livelli = args(i + 1)
            End Select
        Next
        If IO.File.Exists(flash) Then
            For Each riga In IO.File.ReadAllLines(flash)
                Dim campi = riga.Split("="c)
                registri(CInt(campi(0))) = CInt(campi(1))
            Next
        End If
        Dim comando = Console.ReadLine()
        Do While comando IsNot Nothing
            Console.Write(Rispondi(comando.Trim()) & vbCrLf)
            Console.Out.Flush()
            comando = Console.ReadLine()
        Loop
    End Sub

    Function Rispondi(comando As String) As String
        Dim m = Text.RegularExpressions.Regex.Match(comando, "^AT\+(\w+)(?:=(-?\d+)(?:,(-?\d+))?)?$")
        If Not m.Success Then Return "ERROR"
        Dim codice = m.Groups(1).Value
        Dim registro = m.Groups(2).Value
        Dim valore = m.Groups(3).Value
        Try
            If codice = "R00" AndAlso registro = "" Then Return "Controller FW=" & fw & " MDC=" & mdc
            If codice = "R01" AndAlso registro = "" Then Return IO.File.ReadAllText(livelli).Trim()
            If codice = "R0F" AndAlso registro <> "" AndAlso valore = "" Then
                Dim v As Integer
                registri.TryGetValue(CInt(registro), v)
                Return v.ToString()
            End If
            If codice = "W0F" AndAlso valore <> "" Then
                registri(CInt(registro)) = CInt(valore)
                Return "OK"
            End If
            If codice = "L02" AndAlso registro = "" Then
                IO.File.WriteAllLines(flash, registri.Select(Function(r) r.Key & "=" & r.Value))
                Return "OK"
            End If
        Catch ex As Exception
        End Try
        Return "ERROR"
    End Function

End Module

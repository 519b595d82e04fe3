' Stand-in for the 12 V power box on the serial line. It reads request lines on standard input and
' writes the replies on standard output, as the box does on its port:
'   A -> OK:volts:amps:watts:humidity:temperature:dewpoint:SSSS
'   G -> fix|H:m:s|d/M/yyyy|latitude|longitude|altitude|satellites (the machine's UTC clock)
'   B -> averageamps:amphours:watthours
'   W:n X:n Y:n Z:n switch output 1-4, D:n all four; L:n M:n N:n set dew heater 1, 2 and the
'   flat-box light. These get no reply.
' Usage: mono Box.exe READINGS-FILE LOG-FILE. The readings are key=value lines, read again at each
' request; every line received is appended to the log.
Module Box

    ' Output states 1-4 and the levels of dew heater 1, dew heater 2 and the flat-box light.
    ReadOnly outputs() As Char = "0000".ToCharArray()
    ReadOnly levels As New Dictionary(Of String, String) From {{"L", "0"}, {"M", "0"}, {"N", "0"}}

    Function Readings(path As String) As Dictionary(Of String, String)
        Dim values As New Dictionary(Of String, String)
        For Each line As String In File.ReadAllLines(path)
            Dim eq As Integer = line.IndexOf("="c)
            If eq > 0 AndAlso Not line.StartsWith("#") Then values(line.Substring(0, eq).Trim()) = line.Substring(eq + 1).Trim()
        Next
        Return values
    End Function

    Function Answer(request As String, r As Dictionary(Of String, String)) As String
        Select Case request
            Case "A"
                Return String.Join(":", "OK", r("volts"), r("amps"), r("watts"), r("humidity"), r("temperature"), r("dewpoint"), New String(outputs))
            Case "G"
                Dim now As DateTime = DateTime.UtcNow
                Return String.Join("|", r("fix"), now.ToString("H:m:s", Globalization.CultureInfo.InvariantCulture), now.ToString("d/M/yyyy", Globalization.CultureInfo.InvariantCulture),
                                   r("latitude"), r("longitude"), r("altitude"), r("satellites"))
            Case "B"
                Return String.Join(":", r("averageamps"), r("amphours"), r("watthours"))
        End Select
        Dim parts() As String = request.Split(":"c)
        If parts.Length = 2 AndAlso (parts(1) = "0" OrElse parts(1) = "1") Then
            Dim output As Integer = "WXYZ".IndexOf(parts(0))
            If output >= 0 Then outputs(output) = parts(1)(0)
            If parts(0) = "D" Then
                For i As Integer = 0 To 3
                    outputs(i) = parts(1)(0)
                Next
            End If
        End If
        If parts.Length = 2 AndAlso levels.ContainsKey(parts(0)) Then levels(parts(0)) = parts(1)
        Return Nothing
    End Function

    Sub Main(args() As String)
        Do
            Dim request As String = Console.ReadLine()
            If request Is Nothing Then Exit Do
            request = request.Trim()
            If request = "" Then Continue Do
            File.AppendAllText(args(1), request & vbLf)
            Dim reply As String = Answer(request, Readings(args(0)))
            If reply IsNot Nothing Then Console.Out.Write(reply & vbLf)
        Loop
    End Sub
End Module

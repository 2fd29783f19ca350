' Stand-in for the flow controller, which is not attached to these machines. socat joins its standard
' input and output to a pseudo-terminal that the program opens as its serial port.
Module Program

    ''' <summary>
    ''' Reads command lines such as "&amp;V105", "&amp;P200" or "&amp;V4H" (a "0" may stand before
    ''' one), keeps each channel's level, shows each command on standard error and answers each with
    ''' a frame of four readings: valves 1 to 3 and pump 1, e.g. "$F:0005:0000:0000:0000*" CR LF.
    ''' </summary>
    Sub Main()
        Dim levels As New Dictionary(Of String, Integer) From {{"V1", 0}, {"V2", 0}, {"V3", 0}, {"V4", 0}, {"V5", 0}, {"P1", 0}, {"P2", 0}}
        Dim line As String = Console.ReadLine()
        While line IsNot Nothing
            Dim command As String = line.TrimStart("0"c)
            Dim level As Integer
            If command.Length >= 4 AndAlso command(0) = "&"c AndAlso levels.ContainsKey(command.Substring(1, 2)) AndAlso
                    (command.Substring(3) = "H" OrElse Integer.TryParse(command.Substring(3), level)) Then
                If command.Substring(3) = "H" Then level = 0
                levels(command.Substring(1, 2)) = level
                Console.Error.WriteLine(command)
                Console.Out.Write(String.Format("$F:{0:0000}:{1:0000}:{2:0000}:{3:0000}*", levels("V1"), levels("V2"), levels("V3"), levels("P1")) & vbCrLf)
                Console.Out.Flush()
            End If
            line = Console.ReadLine()
        End While
    End Sub
End Module

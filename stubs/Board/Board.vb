' Stand-in for the evaluation board. socat links its standard input and output to a
' pseudo-serial port: it reads five-byte commands, writes each one to its log as a line of hex
' bytes and answers with three bytes, the first three of the command.
Module Board

    Sub Main(ByVal args As String())
        Dim input As IO.Stream = Console.OpenStandardInput()
        Dim output As IO.Stream = Console.OpenStandardOutput()
        Dim command(4) As Byte
        Using log As New IO.StreamWriter(args(0), True)
            Do
                Dim count As Integer = 0
                While count < 5
                    Dim read As Integer = input.Read(command, count, 5 - count)
                    If read = 0 Then Exit Sub
                    count += read
                End While
                log.WriteLine(BitConverter.ToString(command).Replace("-", " "))
                log.Flush()
                output.Write(command, 0, 3)
                output.Flush()
            Loop
        End Using
    End Sub

End Module

''' <summary>
''' Runs the receiver stand-in on the COM name given (COM1 by default) in the working directory and
''' takes its front panel's actions from standard input until it ends.
''' </summary>
Module Program
    Sub Main(ByVal args As String())
        Dim portName = If(args.Length > 0, args(0), "COM1")
        Using radio As New Receiver(portName)
            Console.WriteLine("receiver 7E on {0}: type  dial 118.100  or  mode AM|FM|WFM", portName)
            Dim line = Console.ReadLine()
            Do Until line Is Nothing
                Dim words = line.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                Try
                    If words(0) = "dial" Then
                        radio.Dial(CLng(Decimal.Parse(words(1), Globalization.CultureInfo.InvariantCulture) * 1000000))
                    ElseIf words(0) = "mode" Then
                        radio.ChooseMode(Receiver.Modes(words(1).ToUpperInvariant()))
                    End If
                Catch ex As Exception
                    Console.WriteLine(ex.Message)
                End Try
                line = Console.ReadLine()
            Loop
        End Using
    End Sub
End Module

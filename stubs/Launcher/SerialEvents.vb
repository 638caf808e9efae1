''' <summary>
''' Stand-in for what Mono on Linux never does: raise SerialPort.DataReceived. A background thread
''' raises it, as .NET Framework does, on itself, for each open SerialPort on the program's open
''' forms that has bytes waiting, through Mono's internal OnDataReceived. Main starts it and then
''' runs the program's own entry point; it runs from the program's output folder, where the
''' program finds its images.
''' </summary>
Public Module SerialEvents
    Private ReadOnly Raise As MethodInfo = GetType(SerialPort).GetMethod("OnDataReceived",
        BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(SerialDataReceivedEventArgs)}, Nothing)
    Private ReadOnly Chars As Object = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs),
        BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Object() {SerialData.Chars}, Nothing)

    Public Sub Start()
        Dim watcher As New Threading.Thread(AddressOf Watch) With {.IsBackground = True}
        watcher.Start()
    End Sub

    Private Sub Watch()
        Do
            Try
                For Each form In Application.OpenForms.Cast(Of Form)().ToArray()
                    For Each field In form.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
                        Dim port = TryCast(field.GetValue(form), SerialPort)
                        If port IsNot Nothing AndAlso port.IsOpen AndAlso port.BytesToRead > 0 Then Raise.Invoke(port, {Chars})
                    Next
                Next
            Catch ex As Exception
                ' A form or port closed while it was looked at: look again.
            End Try
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    Sub Main()
        Start()
        GetType(WindowsApplication1.Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
    End Sub
End Module

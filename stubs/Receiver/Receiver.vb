''' <summary>
''' Stand-in for the receiver at CI-V address 7E, which is a device and not here. It opens a
''' pseudo-terminal, links a COM name in the working directory to its slave end, and answers the
''' controller's frames from the frequency, mode and volume level that it holds, echoing each frame
''' first as the one-wire bus does. Dial and ChooseMode play its front panel: they send the frames
''' that the receiver sends by itself.
''' </summary>
Public Class Receiver
    Implements IDisposable

    Private Declare Function posix_openpt Lib "libc.so.6" (ByVal flags As Integer) As Integer
    Private Declare Function grantpt Lib "libc.so.6" (ByVal fd As Integer) As Integer
    Private Declare Function unlockpt Lib "libc.so.6" (ByVal fd As Integer) As Integer
    Private Declare Function ptsname Lib "libc.so.6" (ByVal fd As Integer) As IntPtr
    Private Declare Function symlink Lib "libc.so.6" (ByVal target As String, ByVal linkPath As String) As Integer
    Private Declare Function read Lib "libc.so.6" (ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    Private Declare Function write Lib "libc.so.6" (ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    Private Declare Function close Lib "libc.so.6" (ByVal fd As Integer) As Integer

    ' O_RDWR, O_NOCTTY and O_NONBLOCK: reads return at once, so the reader can stop.
    Private Const OpenFlags As Integer = &H2 Or &H100 Or &H800

    Public Shared ReadOnly Modes As New Dictionary(Of String, Byte) From {{"AM", 2}, {"FM", 5}, {"WFM", 6}}

    ''' <summary>Frequency in Hz.</summary>
    Public Frequency As Long = 145000000
    Public Mode As Byte = 5
    ''' <summary>Volume level, 0 to 255.</summary>
    Public Level As Integer = 102

    Private ReadOnly master As Integer
    Private ReadOnly link As String
    Private ReadOnly reader As Threading.Thread
    Private ReadOnly incoming As New List(Of Byte)
    Private stopping As Boolean

    Public Sub New(ByVal portName As String)
        master = posix_openpt(OpenFlags)
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then
            Throw New IO.IOException("no pseudo-terminal")
        End If
        link = IO.Path.GetFullPath(portName)
        IO.File.Delete(link)
        If symlink(Runtime.InteropServices.Marshal.PtrToStringAnsi(ptsname(master)), link) <> 0 Then
            Throw New IO.IOException("cannot link " & link)
        End If
        reader = New Threading.Thread(AddressOf Listen) With {.IsBackground = True}
        reader.Start()
    End Sub

    ''' <summary>Turns the dial: sends FE FE 00 7E 00, the frequency, FD.</summary>
    Public Sub Dial(ByVal hertz As Long)
        Frequency = hertz
        Report("dial", Frame(&H0, New Byte() {&H0}.Concat(ToBcd(hertz, 5))))
    End Sub

    ''' <summary>Changes the mode: sends FE FE 00 7E 01, the mode, 01, FD.</summary>
    Public Sub ChooseMode(ByVal value As Byte)
        Mode = value
        Report("mode", Frame(&H0, New Byte() {&H1, value, &H1}))
    End Sub

    Private Sub Listen()
        Dim buffer(255) As Byte
        Do Until stopping
            Dim count As Integer = read(master, buffer, New IntPtr(buffer.Length)).ToInt32()
            ' Nothing waiting, or no one has the slave end open.
            If count <= 0 Then Threading.Thread.Sleep(5)
            For i = 0 To count - 1
                Take(buffer(i))
            Next
        Loop
        close(master)
    End Sub

    Private Sub Take(ByVal value As Byte)
        incoming.Add(value)
        If value <> &HFD Then Return
        Dim received = incoming.ToArray()
        incoming.Clear()
        Send(received)
        ' After the FE preamble: to, from, command, data, FD.
        Dim start = Array.LastIndexOf(received, CByte(&HFE)) + 1
        If start = 0 OrElse received.Length - start < 4 OrElse received(start) <> &H7E Then Return
        Dim data = received.Skip(start + 3).Take(received.Length - start - 4).ToArray()
        Dim reply = Answer(received(start + 2), data)
        If reply IsNot Nothing Then Report(Hex(received), Frame(received(start + 1), reply))
    End Sub

    Private Function Answer(ByVal command As Byte, ByVal data As Byte()) As IEnumerable(Of Byte)
        If command = &H3 AndAlso data.Length = 0 Then
            Return New Byte() {&H3}.Concat(ToBcd(Frequency, 5))
        ElseIf command = &H0 AndAlso data.Length = 5 Then
            Frequency = FromBcd(data)
            Return New Byte() {&HFB}
        ElseIf command = &H4 AndAlso data.Length = 0 Then
            Return New Byte() {&H4, Mode, &H1}
        ElseIf command = &H14 AndAlso data.Length = 1 AndAlso data(0) = &H1 Then
            ' The level goes hundreds first: 102 is 01 02.
            Return New Byte() {&H14, &H1}.Concat(ToBcd(Level, 2).Reverse())
        ElseIf command = &H14 AndAlso data.Length = 3 AndAlso data(0) = &H1 Then
            Level = CInt(FromBcd({data(2), data(1)}))
            Return New Byte() {&HFB}
        End If
        Return Nothing
    End Function

    Private Shared Function Frame(ByVal destination As Byte, ByVal body As IEnumerable(Of Byte)) As Byte()
        Return New Byte() {&HFE, &HFE, destination, &H7E}.Concat(body).Concat(New Byte() {&HFD}).ToArray()
    End Function

    ''' <summary>BCD, least significant byte first: 124100000 in five bytes is 00 00 10 24 01.</summary>
    Private Shared Function ToBcd(ByVal value As Long, ByVal count As Integer) As Byte()
        Dim bytes(count - 1) As Byte
        For i = 0 To count - 1
            bytes(i) = CByte(((value Mod 100) \ 10) * 16 + value Mod 10)
            value \= 100
        Next
        Return bytes
    End Function

    Private Shared Function FromBcd(ByVal bytes As Byte()) As Long
        Dim value As Long = 0
        For i = bytes.Length - 1 To 0 Step -1
            value = value * 100 + (bytes(i) \ 16) * 10 + bytes(i) Mod 16
        Next
        Return value
    End Function

    Private Sub Send(ByVal bytes As Byte())
        SyncLock incoming
            write(master, bytes, New IntPtr(bytes.Length))
        End SyncLock
    End Sub

    Private Sub Report(ByVal cause As String, ByVal bytes As Byte())
        Send(bytes)
        Console.WriteLine("{0} -> {1}  | {2:0.000000} MHz {3} level {4}", cause, Hex(bytes), Frequency / 1000000,
                          Modes.FirstOrDefault(Function(m) m.Value = Mode).Key, Level)
    End Sub

    Private Shared Function Hex(ByVal bytes As Byte()) As String
        Return String.Join(" ", bytes.Select(Function(b) b.ToString("X2")))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        stopping = True
        reader.Join()
        IO.File.Delete(link)
    End Sub
End Class

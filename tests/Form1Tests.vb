''' <summary>
''' What the window does, through Form1 as the program runs it: the form shown, its own buttons
''' clicked, the receiver stand-in on a pseudo-terminal linked as COM7 in the working directory, and
''' Mono's missing DataReceived raised by the stand-in in stubs/Launcher.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly radio As New Receiver("COM7")
    Private ReadOnly form As New Form1()

    Shared Sub New()
        ' The shared constructor runs once, so only one watcher thread raises DataReceived however
        ' many tests run. That thread never ends, which is why it is a background thread.
        SerialEvents.Start()
    End Sub

    Public Sub New()
        form.Show()
        form.ComboBox1.SelectedItem = "COM7"
    End Sub

    <Fact>
    Public Sub StartListsThePortsAndShowsTheImages()
        form.ComboBox1.SelectedIndex = 0
        Assert.Equal(25, form.ComboBox1.Items.Count)
        Assert.Equal("COM25", form.ComboBox1.Items(24))
        Assert.Equal("COM1", form.ComboBox1.Text)
        For Each button In {form.Button1, form.Button20, form.Button21, form.Button22}
            Assert.NotNull(button.Image)
        Next
    End Sub

    <Fact>
    Public Sub ConnectShowsFrequencyModeAndVolume()
        radio.Mode = Receiver.Modes("WFM")
        Connect()
        Assert.Equal("145.000 MHz", form.TextBox3.Text)
        Assert.Equal("WFM", form.TextBox4.Text)
        Assert.Equal("16/39", form.Label100.Text)
    End Sub

    <Fact>
    Public Sub ConnectToAnAbsentPortShowsTheErrorAndStaysClosed()
        ' Nothing is linked as COM25, so opening the port fails and a message box appears.
        form.ComboBox1.SelectedItem = "COM25"
        Assert.Equal("エラー", MessageTitle(form.Button1))
        Assert.False(form.SerialPort1.IsOpen)
    End Sub

    <Fact>
    Public Sub DisconnectClosesThePortAndPresetsSendNothing()
        Connect()
        form.Button1.PerformClick()
        Assert.False(form.SerialPort1.IsOpen)
        form.Button100.PerformClick()
        ' Settle gives a frame time to arrive if one was sent, so the unchanged 145000000 means
        ' none was sent.
        Settle()
        Assert.Equal(145000000, radio.Frequency)
        Assert.Equal("", form.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub PresetTunesTheReceiverAndShowsItsCaption()
        Connect()
        form.Button100.PerformClick()
        ' The reply comes back on the watcher thread, so the test polls for it rather than
        ' asserting at once.
        WaitFor(Function() form.TextBox3.Text = "124.100 MHz")
        Assert.Equal(124100000, radio.Frequency)
        Assert.Equal("東京コントロール T03 関東北セクター", form.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub TypedFrequencyTunesTheReceiverAndClearsTheCaption()
        Connect()
        form.Button100.PerformClick()
        WaitFor(Function() form.TextBox3.Text = "124.100 MHz")
        ' The two boxes together give 137.025 MHz, which is 137025000 Hz.
        form.Tx220_1.Text = "137"
        form.Tx220_2.Text = "025"
        form.Button20.PerformClick()
        WaitFor(Function() form.TextBox3.Text = "137.025 MHz" AndAlso form.TextBox2.Text = "")
        Assert.Equal(137025000, radio.Frequency)
    End Sub

    <Fact>
    Public Sub TypedFrequencyOfFourDigitsShowsTheErrorAndSendsNothing()
        Connect()
        form.Tx220_1.Text = "1234"
        Assert.Equal("入力エラー", MessageTitle(form.Button20))
        Settle()
        Assert.Equal(145000000, radio.Frequency)
    End Sub

    <Fact>
    Public Sub VolumeUpSetsTheReceiverAndReadsItBack()
        Connect()
        ' One step up takes the level from 102 to 109, and the form then shows 17/39.
        form.Button21.PerformClick()
        WaitFor(Function() form.Label100.Text = "17/39")
        Assert.Equal(109, radio.Level)
    End Sub

    <Fact>
    Public Sub VolumeBeforeTheFirstVolumeReplySendsNothing()
        ' This clicks Button1 without waiting for any reply, so the volume buttons are pressed
        ' before the form has read a level.
        form.Button1.PerformClick()
        form.Button21.PerformClick()
        form.Button22.PerformClick()
        WaitFor(Function() form.Label100.Text = "16/39")
        Assert.Equal(102, radio.Level)
    End Sub

    <Fact>
    Public Sub VolumeStopsAtTheTopAndTheBottomStep()
        radio.Level = 250
        Connect()
        Assert.Equal("39/39", form.Label100.Text)
        ' The form still holds 250, so Up stays at step 39 and the form sends 250, which
        ' overwrites the 200.
        radio.Level = 200
        form.Button21.PerformClick()
        Assert.Equal("39", form.Label26.Text)
        WaitFor(Function() radio.Level = 250)

        form.Button1.PerformClick()
        radio.Level = 0
        Connect()
        Assert.Equal("00/39", form.Label100.Text)
        radio.Level = 50
        form.Button22.PerformClick()
        Assert.Equal("0", form.Label26.Text)
        WaitFor(Function() radio.Level = 0)
    End Sub

    <Fact>
    Public Sub ReceiversOwnDialShowsItsFrequencyAndMode()
        Connect()
        ' Dial and ChooseMode send unasked frames addressed to 00, so the form must handle them
        ' without having asked.
        radio.Dial(118100000)
        radio.ChooseMode(Receiver.Modes("AM"))
        WaitFor(Function() form.TextBox3.Text = "118.100 MHz" AndAlso form.TextBox4.Text = "AM")
    End Sub

    Private Sub Connect()
        form.Button1.PerformClick()
        Assert.True(form.SerialPort1.IsOpen)
        ' The test waits until Label26 no longer reads N, and then Settle lets the remaining
        ' replies land.
        WaitFor(Function() form.Label26.Text <> "N")
        Settle()
    End Sub

    ''' <summary>Clicks the button and returns the title of the message box that it shows.</summary>
    Private Function MessageTitle(ByVal button As Button) As String
        Dim title As String = Nothing
        ' The timer ticks on the UI thread while the message box's modal loop runs inside
        ' PerformClick. Each tick records the title of every other open form and closes it. If no
        ' box appears, the title stays Nothing.
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick,
                Sub()
                    For Each shown In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToArray()
                        title = shown.Text
                        shown.Close()
                    Next
                End Sub
            closer.Start()
            button.PerformClick()
        End Using
        Return title
    End Function

    Private Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(10)
        Do Until condition()
            Assert.True(DateTime.Now < deadline, "no answer in time")
            ' DoEvents pumps the window's messages so that work the form posts from the port's
            ' thread can run.
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Pumps the window for a moment, so that any late answer lands.</summary>
    Private Sub Settle()
        Dim deadline = DateTime.Now.AddMilliseconds(300)
        Do While DateTime.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If form.SerialPort1.IsOpen Then form.Button1.PerformClick()
        Settle()
        form.Dispose()
        radio.Dispose()
    End Sub
End Class

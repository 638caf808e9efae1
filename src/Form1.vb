''' <summary>
''' Controls a radio over a serial port: Button1 opens or closes the chosen COM port, Button20 and
''' the preset buttons send a frequency, and Button21/Button22 step the volume between 0 and 39.
''' Every outgoing frame starts with FE FE 7E E0 and ends with FD. Received bytes go one at a time
''' from SerialPort1_DataReceived to Rx_Main on the UI thread, which keeps its parsing state in
''' label texts and updates the frequency, mode and volume shown. Replies chain: a frame headed E0
''' 7E 03 00 is shown and answered with FE FE 7E E0 04 FD, and a reply headed E0 7E 04 reads the
''' volume while Label26 is "N".
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ポート番号をコンボボックスに登録
        With Me.ComboBox1
            ' The list holds the fixed names COM1 to COM25, not the ports actually present, so a
            ' chosen name can still fail when Button1 calls Open.
            .Items.Add("COM1")
            .Items.Add("COM2")
            .Items.Add("COM3")
            .Items.Add("COM4")
            .Items.Add("COM5")
            .Items.Add("COM6")
            .Items.Add("COM7")
            .Items.Add("COM8")
            .Items.Add("COM9")
            .Items.Add("COM10")
            .Items.Add("COM11")
            .Items.Add("COM12")
            .Items.Add("COM13")
            .Items.Add("COM14")
            .Items.Add("COM15")
            .Items.Add("COM16")
            .Items.Add("COM17")
            .Items.Add("COM18")
            .Items.Add("COM19")
            .Items.Add("COM20")
            .Items.Add("COM21")
            .Items.Add("COM22")
            .Items.Add("COM23")
            .Items.Add("COM24")
            .Items.Add("COM25")

            'コンボボックスの選択を禁止する
            .DropDownStyle = ComboBoxStyle.DropDownList
            ' Index 0 makes COM1 the default, so ComboBox1.Text always holds a port name when
            ' Button1 assigns it to PortName.
            .SelectedIndex = 0
        End With
        ' Image.FromFile throws if a .gif is missing from the startup folder, and nothing here
        ' catches it. Button1_Click disposes the current image before loading a new one, so an
        ' image must already be set at this point.
        Me.Button1.Image = Image.FromFile(Application.StartupPath & "/off.gif")
        Me.Button20.Image = Image.FromFile(Application.StartupPath & "/ten.gif")

        Me.Button21.Image = Image.FromFile(Application.StartupPath & "/up.gif")
        Me.Button22.Image = Image.FromFile(Application.StartupPath & "/down.gif")

    End Sub

    '受信データ処理
    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Me.Invoke runs Rx_Main on the UI thread, where the labels may be touched, and waits for
        ' it to return. Bytes are therefore parsed one at a time, in arrival order.
        Dim SP1Rx As New MyDelegate(AddressOf Rx_Main)
        Dim SP1Data As Integer = Me.SerialPort1.BytesToRead
        ' When BytesToRead is 0, tempVal is an empty array with upper bound -1, so the loop below
        ' never runs.
        Dim tempVal(SP1Data - 1) As Byte
        Dim i As Integer

        ' An exception from Read, or one thrown inside Rx_Main and passed back through Invoke,
        ' lands in the empty catch. The rest of that batch of bytes is then dropped without
        ' notice.
        Try
            Me.SerialPort1.Read(tempVal, 0, SP1Data)
            For i = 0 To tempVal.Length - 1
                Me.Invoke(SP1Rx, tempVal(i))
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Parses one byte at a time. After two FE bytes have been seen, Label20_2 &amp; Label20_1 read
    ''' "FEFE" and stay that way, and every later FE empties Label21 and Label22 in the block at the
    ''' end. Header bytes are appended to Label21 until it equals one of the known strings. From
    ''' then on each byte goes to the matched branch, and most branches append to Label22 until FD.
    ''' Example: FE FE E0 7E 03 00 00 10 24 01 FD gives Label21 "E07E0300" and Label22 "00102401",
    ''' and at FD TextBox3 shows "124.100 MHz".
    ''' </summary>
    Private Sub Rx_Main(ByVal SP1Data As Integer)
        ' Turns the byte into two hex digits: 254 gives "FE"; 5 gives "5", padded to "05".
        Dim str As String = Hex(SP1Data) '16進数に変換
        str = str.PadLeft(2, "0"c) '2桁に整形する

        ' This check runs before the FE bookkeeping at the end, so the FE that completes the first
        ' lead-in is not treated as a header byte. Every later FE, however, passes through the
        ' branches below with the old Label21 still in place before it is cleared.
        If Label20_2.Text & Label20_1.Text = "FEFE" Then
            ' Each branch compares the whole header string, so only exact matches act. A header
            ' such as "E07E0401" matches nothing and keeps growing in Label21 until the next FE
            ' resets it.
            If Label21.Text = "007E0000" Then
                If str = "FD" Then
                    Call 周波数表示()
                Else
                    Label22.Text = Label22.Text & str
                End If
            ElseIf Label21.Text = "E07E0300" Then
                If str = "FD" Then
                    Call 周波数表示()
                    ' Only Button20 sets Label25 to "N". A typed frequency therefore clears the
                    ' preset description in TextBox2 once, on the first reply of this kind that
                    ' completes, and then Label25 turns "Y".
                    If Label25.Text = "N" Then
                        TextBox2.Text = ""
                        Label25.Text = "Y"
                    End If
                    Try
                        '複数の値を格納するためにバイト配列を使用(動的にするために配列型)
                        Dim value() As Byte

                        'パリティを無しにする
                        Me.SerialPort1.Parity = IO.Ports.Parity.None
                        ' After each completed frame of this kind, FE FE 7E E0 04 FD is written. A
                        ' reply headed E0 7E 04 followed by 02, 05 or 06 is then handled by the
                        ' mode branches below.
                        ReDim value(5)
                        '16進数をバイト型で指定
                        value(0) = &HFE
                        value(1) = &HFE
                        value(2) = &H7E
                        value(3) = &HE0
                        value(4) = &H4
                        value(5) = &HFD

                        'valueの最初から、valueの長さまで送信
                        Me.SerialPort1.Write(value, 0, value.Length)
                    Catch ex As Exception
                        '例外が発生した時
                    End Try
                Else
                    Label22.Text = Label22.Text & str
                End If
            ElseIf Label21.Text = "007E0102" Then
                ' The mode branches act on every byte after the header up to the next FE, not only
                ' on FD, so TextBox4 is written with the same text several times.
                TextBox4.Text = "AM"
            ElseIf Label21.Text = "007E0105" Then
                TextBox4.Text = "FM"
            ElseIf Label21.Text = "007E0106" Then
                TextBox4.Text = "WFM"
            ElseIf Label21.Text = "E07E0402" Then
                TextBox4.Text = "AM"
                ' While Label26 is still "N", each byte after this header sends another volume
                ' read. Several reads can go out before a level reply sets Label26 to a step.
                If Label26.Text = "N" Then
                    Call 音量読込()
                End If
            ElseIf Label21.Text = "E07E0405" Then
                TextBox4.Text = "FM"
                If Label26.Text = "N" Then
                    Call 音量読込()
                End If
            ElseIf Label21.Text = "E07E0406" Then
                TextBox4.Text = "WFM"
                If Label26.Text = "N" Then
                    Call 音量読込()
                End If
            ElseIf Label21.Text = "E07E1401" Then
                ' The bytes after E0 7E 14 01 build Label22: for example, 01 and 28 give "0128",
                ' which 音量表示 turns into step 20.
                If str = "FD" Then
                    Call 音量表示()
                Else
                    Label22.Text = Label22.Text & str
                End If
            ElseIf Label21.Text = "E07EFB" Then
                ' This header is only three bytes long. Each byte after it sends a volume read,
                ' including the FE that opens the next frame. Label100 and Label26 then change
                ' when a frame headed E0 7E 14 01 is parsed.
                Call 音量読込()
            Else
                Label21.Text = Label21.Text & str
            End If
            If str = "FE" Then
                Label20_2.Text = ""
            End If
        End If

        ' This block runs for every FE, inside a frame or not. It shifts the FE into Label20_1 and
        ' Label20_2 and empties Label21 and Label22, so the next header is built from scratch.
        If str = "FE" Then
            Label20_2.Text = Label20_1.Text
            Label20_1.Text = str
            Label21.Text = ""
            Label22.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Writes FE FE 7E E0 14 01 FD. Rx_Main hands a frame headed E0 7E 14 01 to 音量表示, which is the
    ''' only place Label26 leaves "N".
    ''' </summary>
    Private Sub 音量読込()
        Try
            Dim value() As Byte
            'パリティを無しにする
            Me.SerialPort1.Parity = IO.Ports.Parity.None
            ReDim value(6)

            value(0) = &HFE
            value(1) = &HFE
            value(2) = &H7E
            value(3) = &HE0
            value(4) = &H14
            value(5) = &H1
            value(6) = &HFD

            'valueの最初から、valueの長さまで送信
            Me.SerialPort1.Write(value, 0, value.Length)
        Catch ex As Exception
            '例外が発生した時
        End Try
    End Sub
    ''' <summary>
    ''' Writes the fixed level pair 00 58, which 音量表示 maps to step 09. Label26 and Label100 are not
    ''' changed here; they change only when a level frame is parsed.
    ''' </summary>
    Private Sub 音量指定()
        Try
            Dim value() As Byte
            'パリティを無しにする
            Me.SerialPort1.Parity = IO.Ports.Parity.None
            ReDim value(8)

            value(0) = &HFE
            value(1) = &HFE
            value(2) = &H7E
            value(3) = &HE0
            value(4) = &H14
            value(5) = &H1
            value(6) = &H0
            value(7) = &H58
            value(8) = &HFD

            'valueの最初から、valueの長さまで送信
            Me.SerialPort1.Write(value, 0, value.Length)
        Catch ex As Exception
            '例外が発生した時
        End Try
    End Sub
    ''' <summary>
    ''' Maps the four hex digits in Label22 back to a step. The table mirrors 音量変更 exactly, with
    ''' values 0000 to 0250 that rise by 6 or 7 per step; for example, "0128" gives "20/39" and
    ''' Label26 "20". A Label22 that is not in the table, including one with extra or missing bytes,
    ''' leaves Label100 and Label26 unchanged, so Label26 can stay "N".
    ''' </summary>
    Private Sub 音量表示()
        If Label22.Text = "0000" Then
            Label100.Text = "00/39"
            Label26.Text = "0"
        ElseIf Label22.Text = "0006" Then
            Label100.Text = "01/39"
            Label26.Text = "1"
        ElseIf Label22.Text = "0013" Then
            Label100.Text = "02/39"
            Label26.Text = "2"
        ElseIf Label22.Text = "0019" Then
            Label100.Text = "03/39"
            Label26.Text = "3"
        ElseIf Label22.Text = "0026" Then
            Label100.Text = "04/39"
            Label26.Text = "4"
        ElseIf Label22.Text = "0032" Then
            Label100.Text = "05/39"
            Label26.Text = "5"
        ElseIf Label22.Text = "0038" Then
            Label100.Text = "06/39"
            Label26.Text = "6"
        ElseIf Label22.Text = "0045" Then
            Label100.Text = "07/39"
            Label26.Text = "7"
        ElseIf Label22.Text = "0051" Then
            Label100.Text = "08/39"
            Label26.Text = "8"
        ElseIf Label22.Text = "0058" Then
            Label100.Text = "09/39"
            Label26.Text = "9"
        ElseIf Label22.Text = "0064" Then
            Label100.Text = "10/39"
            Label26.Text = "10"
        ElseIf Label22.Text = "0070" Then
            Label100.Text = "11/39"
            Label26.Text = "11"
        ElseIf Label22.Text = "0077" Then
            Label100.Text = "12/39"
            Label26.Text = "12"
        ElseIf Label22.Text = "0083" Then
            Label100.Text = "13/39"
            Label26.Text = "13"
        ElseIf Label22.Text = "0090" Then
            Label100.Text = "14/39"
            Label26.Text = "14"
        ElseIf Label22.Text = "0096" Then
            Label100.Text = "15/39"
            Label26.Text = "15"
        ElseIf Label22.Text = "0102" Then
            Label100.Text = "16/39"
            Label26.Text = "16"
        ElseIf Label22.Text = "0109" Then
            Label100.Text = "17/39"
            Label26.Text = "17"
        ElseIf Label22.Text = "0115" Then
            Label100.Text = "18/39"
            Label26.Text = "18"
        ElseIf Label22.Text = "0122" Then
            Label100.Text = "19/39"
            Label26.Text = "19"
        ElseIf Label22.Text = "0128" Then
            Label100.Text = "20/39"
            Label26.Text = "20"
        ElseIf Label22.Text = "0134" Then
            Label100.Text = "21/39"
            Label26.Text = "21"
        ElseIf Label22.Text = "0141" Then
            Label100.Text = "22/39"
            Label26.Text = "22"
        ElseIf Label22.Text = "0147" Then
            Label100.Text = "23/39"
            Label26.Text = "23"
        ElseIf Label22.Text = "0154" Then
            Label100.Text = "24/39"
            Label26.Text = "24"
        ElseIf Label22.Text = "0160" Then
            Label100.Text = "25/39"
            Label26.Text = "25"
        ElseIf Label22.Text = "0166" Then
            Label100.Text = "26/39"
            Label26.Text = "26"
        ElseIf Label22.Text = "0173" Then
            Label100.Text = "27/39"
            Label26.Text = "27"
        ElseIf Label22.Text = "0179" Then
            Label100.Text = "28/39"
            Label26.Text = "28"
        ElseIf Label22.Text = "0186" Then
            Label100.Text = "29/39"
            Label26.Text = "29"
        ElseIf Label22.Text = "0192" Then
            Label100.Text = "30/39"
            Label26.Text = "30"
        ElseIf Label22.Text = "0198" Then
            Label100.Text = "31/39"
            Label26.Text = "31"
        ElseIf Label22.Text = "0205" Then
            Label100.Text = "32/39"
            Label26.Text = "32"
        ElseIf Label22.Text = "0211" Then
            Label100.Text = "33/39"
            Label26.Text = "33"
        ElseIf Label22.Text = "0218" Then
            Label100.Text = "34/39"
            Label26.Text = "34"
        ElseIf Label22.Text = "0224" Then
            Label100.Text = "35/39"
            Label26.Text = "35"
        ElseIf Label22.Text = "0230" Then
            Label100.Text = "36/39"
            Label26.Text = "36"
        ElseIf Label22.Text = "0237" Then
            Label100.Text = "37/39"
            Label26.Text = "37"
        ElseIf Label22.Text = "0243" Then
            Label100.Text = "38/39"
            Label26.Text = "38"
        ElseIf Label22.Text = "0250" Then
            Label100.Text = "39/39"
            Label26.Text = "39"
        End If
    End Sub
    ''' <summary>
    ''' Converts Label26's step into two level bytes whose hex digits read as the decimal value, so
    ''' step 20 gives 01 28 and step 39 gives 02 50. A Label26 outside "0" to "39" matches no branch
    ''' and leaves both bytes at their default 0, so level 0 is sent.
    ''' </summary>
    Private Sub 音量変更()
        Dim vol1, vol2 As Byte
        If Label26.Text = "0" Then
            vol1 = &H0
            vol2 = &H0
        ElseIf Label26.Text = "1" Then
            vol1 = &H0
            vol2 = &H6
        ElseIf Label26.Text = "2" Then
            vol1 = &H0
            vol2 = &H13
        ElseIf Label26.Text = "3" Then
            vol1 = &H0
            vol2 = &H19
        ElseIf Label26.Text = "4" Then
            vol1 = &H0
            vol2 = &H26
        ElseIf Label26.Text = "5" Then
            vol1 = &H0
            vol2 = &H32
        ElseIf Label26.Text = "6" Then
            vol1 = &H0
            vol2 = &H38
        ElseIf Label26.Text = "7" Then
            vol1 = &H0
            vol2 = &H45
        ElseIf Label26.Text = "8" Then
            vol1 = &H0
            vol2 = &H51
        ElseIf Label26.Text = "9" Then
            vol1 = &H0
            vol2 = &H58
        ElseIf Label26.Text = "10" Then
            vol1 = &H0
            vol2 = &H64
        ElseIf Label26.Text = "11" Then
            vol1 = &H0
            vol2 = &H70
        ElseIf Label26.Text = "12" Then
            vol1 = &H0
            vol2 = &H77
        ElseIf Label26.Text = "13" Then
            vol1 = &H0
            vol2 = &H83
        ElseIf Label26.Text = "14" Then
            vol1 = &H0
            vol2 = &H90
        ElseIf Label26.Text = "15" Then
            vol1 = &H0
            vol2 = &H96
        ElseIf Label26.Text = "16" Then
            vol1 = &H1
            vol2 = &H2
        ElseIf Label26.Text = "17" Then
            vol1 = &H1
            vol2 = &H9
        ElseIf Label26.Text = "18" Then
            vol1 = &H1
            vol2 = &H15
        ElseIf Label26.Text = "19" Then
            vol1 = &H1
            vol2 = &H22
        ElseIf Label26.Text = "20" Then
            vol1 = &H1
            vol2 = &H28
        ElseIf Label26.Text = "21" Then
            vol1 = &H1
            vol2 = &H34
        ElseIf Label26.Text = "22" Then
            vol1 = &H1
            vol2 = &H41
        ElseIf Label26.Text = "23" Then
            vol1 = &H1
            vol2 = &H47
        ElseIf Label26.Text = "24" Then
            vol1 = &H1
            vol2 = &H54
        ElseIf Label26.Text = "25" Then
            vol1 = &H1
            vol2 = &H60
        ElseIf Label26.Text = "26" Then
            vol1 = &H1
            vol2 = &H66
        ElseIf Label26.Text = "27" Then
            vol1 = &H1
            vol2 = &H73
        ElseIf Label26.Text = "28" Then
            vol1 = &H1
            vol2 = &H79
        ElseIf Label26.Text = "29" Then
            vol1 = &H1
            vol2 = &H86
        ElseIf Label26.Text = "30" Then
            vol1 = &H1
            vol2 = &H92
        ElseIf Label26.Text = "31" Then
            vol1 = &H1
            vol2 = &H98
        ElseIf Label26.Text = "32" Then
            vol1 = &H2
            vol2 = &H5
        ElseIf Label26.Text = "33" Then
            vol1 = &H2
            vol2 = &H11
        ElseIf Label26.Text = "34" Then
            vol1 = &H2
            vol2 = &H18
        ElseIf Label26.Text = "35" Then
            vol1 = &H2
            vol2 = &H24
        ElseIf Label26.Text = "36" Then
            vol1 = &H2
            vol2 = &H30
        ElseIf Label26.Text = "37" Then
            vol1 = &H2
            vol2 = &H37
        ElseIf Label26.Text = "38" Then
            vol1 = &H2
            vol2 = &H43
        ElseIf Label26.Text = "39" Then
            vol1 = &H2
            vol2 = &H50
        End If

        ' Sends FE FE 7E E0 14 01 vol1 vol2 FD. Label100 is not updated here; it changes only when
        ' Rx_Main later parses a frame headed E0 7E 14 01.
        Try
            Dim value() As Byte
            'パリティを無しにする
            Me.SerialPort1.Parity = IO.Ports.Parity.None
            ReDim value(8)

            value(0) = &HFE
            value(1) = &HFE
            value(2) = &H7E
            value(3) = &HE0
            value(4) = &H14
            value(5) = &H1
            value(6) = vol1
            value(7) = vol2
            value(8) = &HFD

            'valueの最初から、valueの長さまで送信
            Me.SerialPort1.Write(value, 0, value.Length)
        Catch ex As Exception
            '例外が発生した時
        End Try
    End Sub

    ''' <summary>
    ''' Label26 holds "N" from port open until the first volume reply; the step is not known then,
    ''' so both buttons send nothing.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Label26 holds text. Adding a number to it does numeric addition after converting the
        ' string, so "20" becomes 21 and is stored back as "21". At "39" the step stays the same,
        ' but 音量変更 still sends the level again.
        Dim st As String = Label26.Text
        If st = "N" Then
            Exit Sub
        End If
        If st = "39" Then
        Else
            st = st + 1
        End If
        Label26.Text = st
        Call 音量変更()
    End Sub

    ''' <summary>
    ''' Works like Button21, going down. "0" is the floor, and that level is still sent again. st -
    ''' 1 turns "10" into "9", a form that 音量変更 matches as written.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim st As String = Label26.Text
        If st = "N" Then
            Exit Sub
        End If
        If st = "0" Then
        Else
            st = st - 1
        End If
        Label26.Text = st
        Call 音量変更()
    End Sub

    ''' <summary>
    ''' Reads Label22 as eight hex digits, two per byte, lowest byte first, and reassembles them as
    ''' MHz.kHz. Example: "00102401" gives str2(0)="1", str2(2)="2", str2(3)="4", str2(4)="1",
    ''' str2(5)="0" and str2(6)="0", so TextBox3 shows "124.100 MHz". If Label22 is shorter than
    ''' eight characters, Substring throws and Rx_Main ends. Characters after the eighth are
    ''' ignored.
    ''' </summary>
    Private Sub 周波数表示()
        Dim str As String
        Dim str2(9) As String
        Dim st As String
        str = Label22.Text
        str2(0) = str.Substring(7, 1)
        str2(1) = str.Substring(6, 1)
        str2(2) = str.Substring(4, 1)
        str2(3) = str.Substring(5, 1)
        str2(4) = str.Substring(2, 1)
        str2(5) = str.Substring(3, 1)
        str2(6) = str.Substring(0, 1)
        str2(7) = str.Substring(1, 1)

        ' str2(1) is the 1 GHz digit, shown in front of the MHz digits when it is not 0.
        If str2(1) <> "0" Then
            st = str2(1) & str2(0) & str2(2) & str2(3) & "." & str2(4) & str2(5) & str2(6) & " MHz"
            TextBox3.Text = st
        Else
            st = str2(0) & str2(2) & str2(3) & "." & str2(4) & str2(5) & str2(6) & " MHz"
            TextBox3.Text = st
        End If
    End Sub
    ''' <summary>
    ''' Packs Label23 (MHz) and Label24 (kHz) into BCD bytes, lowest first, by joining digit strings
    ''' and parsing them as hex. Each hex digit therefore equals a decimal digit. Example: "118" and
    ''' "725" give st = "50", "72", "18", "01", and so the bytes 50 72 18 01. The 1 kHz digit lands
    ''' in the high nibble of B(0), whose low nibble is always 0.
    ''' </summary>
    Private Sub 周波数変換()
        Dim str As String = Label23.Text
        ' Padding is on the left, so "95" in Label23 becomes 095 MHz and "5" in Label24 becomes
        ' 005 kHz, not 500.
        str = str.PadLeft(3, "0"c)
        Dim str1 As String = Label24.Text
        str1 = str1.PadLeft(3, "0"c)
        Dim str2(5) As String
        str2(0) = str.Substring(2, 1)
        str2(1) = str.Substring(1, 1)
        str2(2) = str.Substring(0, 1)
        str2(3) = str1.Substring(2, 1)
        str2(4) = str1.Substring(1, 1)
        str2(5) = str1.Substring(0, 1)
        Dim st(3) As String
        Dim B(3) As Byte
        st(0) = str2(3) & "0"
        st(1) = str2(5) & str2(4)
        st(2) = str2(1) & str2(0)
        st(3) = "0" & str2(2)

        ' Val of "&H" followed by two decimal digits gives the byte whose hex form shows those
        ' digits; for example, "&H72" gives 114, which is &H72.
        B(0) = Val("&H" & st(0))
        B(1) = Val("&H" & st(1))
        B(2) = Val("&H" & st(2))
        B(3) = Val("&H" & st(3))

        Try
            Dim value() As Byte
            'パリティを無しにする
            Me.SerialPort1.Parity = IO.Ports.Parity.None
            ' One write carries two frames. The first is FE FE 7E E0 00, then a zero byte below
            ' B(0), then B(0) to B(3), then FD. The second is FE FE 7E E0 03 FD, the same frame
            ' Button1 sends after opening. A reply headed E0 7E 03 00 is then shown in TextBox3 by
            ' Rx_Main.
            ReDim value(16)
            value(0) = &HFE
            value(1) = &HFE
            value(2) = &H7E
            value(3) = &HE0
            value(4) = &H0
            value(5) = &H0
            value(6) = B(0)
            value(7) = B(1)
            value(8) = B(2)
            value(9) = B(3)
            value(10) = &HFD
            value(11) = &HFE
            value(12) = &HFE
            value(13) = &H7E
            value(14) = &HE0
            value(15) = &H3
            value(16) = &HFD

            'valueの最初から、valueの長さまで送信
            Me.SerialPort1.Write(value, 0, value.Length)
        Catch ex As Exception
            '例外が発生した時
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the port. When it is closed, this sets the name from ComboBox1, 9600 baud and no
    ''' parity, shows on.gif and opens the port, then sets Label26 to "N" and sends FE FE 7E E0 03
    ''' FD. Label26 is reset and the write is attempted even when Open failed. The write then throws
    ''' on the closed port and its empty catch drops it, so Label26 stays "N" and the volume buttons
    ''' do nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'シリアルポートが閉じているとき
        If SerialPort1.IsOpen = False Then

            'SerialPort1のプロパティにコンボボックスで選択されているポート番号を設定する
            SerialPort1.PortName = ComboBox1.Text
            SerialPort1.BaudRate = 9600 'ボーレートを設定する
            SerialPort1.Parity = IO.Ports.Parity.None 'パリティビットをNoneに設定する

            ' The on image is set before Open and put back only if Open throws.
            ' The image shown until now is released before the next one is loaded.
            Me.Button1.Image.Dispose()
            Me.Button1.Image = Image.FromFile(Application.StartupPath & "/on.gif")

            'シリアルポートを開く
            Try
                SerialPort1.Open()
            Catch ex As Exception  '例外が発生した時
                MessageBox.Show(ex.Message, "エラー")
                Me.Button1.Image.Dispose()
                Me.Button1.Image = Image.FromFile(Application.StartupPath & "/off.gif")
            End Try
            Label26.Text = "N"
            Try
                'パリティを無しにする
                Me.SerialPort1.Parity = IO.Ports.Parity.None

                '複数の値を格納するためにバイト配列を使用
                Dim value() As Byte
                ReDim value(5)
                '16進数をバイト型で指定
                value(0) = &HFE
                value(1) = &HFE
                value(2) = &H7E
                value(3) = &HE0
                value(4) = &H3
                value(5) = &HFD

                'valueの最初から、valueの長さまで送信
                Me.SerialPort1.Write(value, 0, value.Length)
            Catch ex As Exception
                '例外が発生した時
            End Try
            'シリアルポートが開いているとき
        ElseIf SerialPort1.IsOpen = True Then
            ' on.gif is disposed here, which releases its file before off.gif is loaded.
            Me.Button1.Image.Dispose()
            Me.Button1.Image = Image.FromFile(Application.StartupPath & "/off.gif")
            'シリアルポートを閉じる
            Try
                SerialPort1.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "エラー")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Only the length of each field is checked, not that it holds digits. Empty fields pad to
    ''' "000" in 周波数変換. There is no IsOpen check: with the port closed, the write inside 周波数変換 fails
    ''' in its own catch and nothing is sent. Label25 "N" makes Rx_Main clear TextBox2 on the next
    ''' completed reply headed E0 7E 03 00.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If Tx220_1.TextLength > 3 Then
            MsgBox("周波数を半角で3桁以内で入力して下さい", , "入力エラー")
        ElseIf Tx220_2.TextLength > 3 Then
            MsgBox("周波数を半角で3桁以内で入力して下さい", , "入力エラー")
        Else
            Label25.Text = "N"
            Label23.Text = Tx220_1.Text
            Label24.Text = Tx220_2.Text
            Call 周波数変換()
        End If
    End Sub

    ''' <summary>
    ''' The preset buttons share one pattern: while the port is open, they send a fixed frequency
    ''' and then put a description in TextBox2. They do not set Label25, so the description is kept
    ''' unless Label25 is still "N" from Button20. Here "124" and "100" become the bytes 00 10 24
    ''' 01.
    ''' </summary>
    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "124"
            Label24.Text = "100"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T03 関東北セクター"
        End If
    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "133"
            Label24.Text = "600"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T04 関東東セクター"
        End If
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "120"
            Label24.Text = "975"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T05 上総セクター"
        End If
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "132"
            Label24.Text = "250"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T06 いすみセクター"
        End If
    End Sub

    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "123"
            Label24.Text = "775"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T07 常州セクター"
        End If
    End Sub

    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "123"
            Label24.Text = "700"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T09 関東南Aセクター"
        End If
    End Sub

    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "125"
            Label24.Text = "900"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T10 関東南Bセクター"
        End If
    End Sub

    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "124"
            Label24.Text = "550"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T11 関東南Cセクター"
        End If
    End Sub

    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "120"
            Label24.Text = "500"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T12 関東西"
        End If
    End Sub

    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "132"
            Label24.Text = "100"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T13 武蔵セクター"
        End If
    End Sub

    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "133"
            Label24.Text = "700"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T14 湘南セクター"
        End If
    End Sub

    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "133"
            Label24.Text = "350"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T15 房総セクター"
        End If
    End Sub
    ''' <summary>
    ''' "118" and "900" become 00 90 18 01.
    ''' </summary>
    Private Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "118"
            Label24.Text = "900"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T02 東北セクター"
        End If
    End Sub
    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "132"
            Label24.Text = "300"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T01 上越セクター"
        End If
    End Sub
    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "132"
            Label24.Text = "450"
            Call 周波数変換()
            TextBox2.Text = "東京コントロール T27 北陸セクター"
        End If
    End Sub


    Private Sub Button130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button130.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "123"
            Label24.Text = "875"
            Call 周波数変換()
            TextBox2.Text = "百里 ＡＰＰ"
        End If
    End Sub

    ''' <summary>
    ''' Label24 is padded on the left, so "020" and "20" both give 00 02 18 01. A kHz value of 200
    ''' must be written out in full.
    ''' </summary>
    Private Sub Button131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button131.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "118"
            Label24.Text = "020"
            Call 周波数変換()
            TextBox2.Text = "百里 ＴＷＲ"
        End If
    End Sub

    Private Sub Button132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button132.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "119"
            Label24.Text = "500"
            Call 周波数変換()
            TextBox2.Text = "百里 ＧＮＤ"
        End If
    End Sub

    Private Sub Button133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button133.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "120"
            Label24.Text = "100"
            Call 周波数変換()
            TextBox2.Text = "百里 ＤＥＰ"
        End If
    End Sub

    Private Sub Button140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button140.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "124"
            Label24.Text = "400"
            Call 周波数変換()
            TextBox2.Text = "東京 ＡＰＰ (成田)"
        End If
    End Sub

    Private Sub Button141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button141.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "124"
            Label24.Text = "200"
            Call 周波数変換()
            TextBox2.Text = "東京 ＤＥＰ (成田)"
        End If
    End Sub

    Private Sub Button142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button142.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "118"
            Label24.Text = "200"
            Call 周波数変換()
            TextBox2.Text = "成田Ａ ＴＷＲ"
        End If
    End Sub

    Private Sub Button143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button143.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "118"
            Label24.Text = "350"
            Call 周波数変換()
            TextBox2.Text = "成田Ｂ ＴＷＲ"
        End If
    End Sub

    Private Sub Button144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button144.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "121"
            Label24.Text = "950"
            Call 周波数変換()
            TextBox2.Text = "成田Ａ ＧＮＤ"
        End If
    End Sub

    Private Sub Button145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button145.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "121"
            Label24.Text = "850"
            Call 周波数変換()
            TextBox2.Text = "成田Ｂ ＧＮＤ"
        End If
    End Sub


    ''' <summary>
    ''' "119" and "100" become 00 10 19 01.
    ''' </summary>
    Private Sub Button160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button160.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "119"
            Label24.Text = "100"
            Call 周波数変換()
            TextBox2.Text = "東京　ＡＰＰ"
        End If
    End Sub

    Private Sub Button161_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button161.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "119"
            Label24.Text = "400"
            Call 周波数変換()
            TextBox2.Text = "東京　ＡＰＰ"
        End If
    End Sub

    Private Sub Button162_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button162.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "120"
            Label24.Text = "800"
            Call 周波数変換()
            TextBox2.Text = "東京　ＤＥＰ"
        End If
    End Sub


    ''' <summary>
    ''' "126" and "000" become 00 00 26 01.
    ''' </summary>
    Private Sub Button163_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button163.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "126"
            Label24.Text = "000"
            Call 周波数変換()
            TextBox2.Text = "東京　ＤＥＰ"
        End If
    End Sub


    Private Sub Button164_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button164.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "118"
            Label24.Text = "100"
            Call 周波数変換()
            TextBox2.Text = "東京　ＴＷＲ"
        End If
    End Sub


    ''' <summary>
    ''' "118" and "575" become 50 57 18 01. When that reply comes back as Label22 "50571801", 周波数表示
    ''' shows "118.575 MHz".
    ''' </summary>
    Private Sub Button165_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button165.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "118"
            Label24.Text = "575"
            Call 周波数変換()
            TextBox2.Text = "東京　ＴＷＲ"
        End If
    End Sub


    Private Sub Button166_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button166.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "118"
            Label24.Text = "725"
            Call 周波数変換()
            TextBox2.Text = "東京　ＴＷＲ"
        End If
    End Sub


    Private Sub Button167_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button167.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "124"
            Label24.Text = "350"
            Call 周波数変換()
            TextBox2.Text = "東京　ＴＷＲ"
        End If
    End Sub


    Private Sub Button168_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button168.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "118"
            Label24.Text = "225"
            Call 周波数変換()
            TextBox2.Text = "東京　ＧＮＤ"
        End If
    End Sub


    Private Sub Button169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button169.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "121"
            Label24.Text = "625"
            Call 周波数変換()
            TextBox2.Text = "東京　ＧＮＤ"
        End If
    End Sub


    Private Sub Button170_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button170.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "121"
            Label24.Text = "700"
            Call 周波数変換()
            TextBox2.Text = "東京　ＧＮＤ"
        End If
    End Sub


    Private Sub Button171_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button171.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "121"
            Label24.Text = "975"
            Call 周波数変換()
            TextBox2.Text = "東京　ＧＮＤ"
        End If
    End Sub

    ''' <summary>
    ''' "120" and "400" become 00 40 20 01.
    ''' </summary>
    Private Sub Button180_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button180.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "120"
            Label24.Text = "400"
            Call 周波数変換()
            TextBox2.Text = "仙台　ＡＰＰ"
        End If
    End Sub


    Private Sub Button181_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button181.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "118"
            Label24.Text = "700"
            Call 周波数変換()
            TextBox2.Text = "仙台　ＴＷＲ"
        End If
    End Sub

    Private Sub Button182_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button182.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "120"
            Label24.Text = "000"
            Call 周波数変換()
            TextBox2.Text = "仙台　ＤＥＰ"
        End If
    End Sub

    ''' <summary>
    ''' "121" and "025" become 50 02 21 01, with the 5 in the high nibble of the lowest byte.
    ''' </summary>
    Private Sub Button183_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button183.Click
        If SerialPort1.IsOpen = True Then
            Label23.Text = "121"
            Label24.Text = "025"
            Call 周波数変換()
            TextBox2.Text = "仙台　ＴＣＡ"
        End If
    End Sub

    ''' <summary>
    ''' This is the signature Me.Invoke uses in SerialPort1_DataReceived. Each Byte is widened to
    ''' Integer, so Rx_Main gets a value from 0 to 255, and Hex gives at most two digits.
    ''' </summary>
    Delegate Sub MyDelegate(ByVal RxData As Integer)
End Class

' Stand-in for the liquid dosing device at the other end of the program's serial link.
' A plain stand-in, not a rebuild of the device's firmware: it plays the device's side of the
' protocol that the program speaks through write() (src/Form1.4.vb) and the firmware upload
' (VButton1_Click_1, src/Form1.5.vb), with a table of settings instead of a dosing machine.
'
' Usage: Doser.exe <port> [firmware-out-file]     e.g. Doser.exe /tmp/doser /tmp/firmware.bin
' The port is opened at 19200 baud 8N1, as connect() (src/Form1.4.vb) opens the program's end.
'
' A frame is "#" and ASCII fields, each ended by CR. The first field is the command, and it
' decides how many fields the frame has. Every frame gets exactly one reply ending in byte 26,
' and nothing is ever sent unasked:
'   #1 CR addr CR            read setting addr   -> its value as a decimal integer
'   #2 CR addr CR value CR   write setting addr  -> empty
'   #2 CR CR                 (empty address, as Form1.5.vb VButton3 sends it) -> empty
'   #87 CR name CR           factory reset: every setting back to its default -> empty
'   #4 CR, #28 CR, #29 CR    water temperature now, highest, lowest, in tenths of a degree C
'   #108 CR                  start a calibration run -> empty (nothing to run here)
'   any other #n CR          -> empty
' A "{" between frames starts the bootloader (see Bootloader). Other bytes between frames are
' dropped.

Module Doser
    Dim port As SerialPort
    Dim settings As New Dictionary(Of Integer, Long)

    Sub Main(args As String())
        port = New SerialPort(args(0), 19200, Parity.None, 8, StopBits.One)
        port.Open()
        FactoryReset()
        Console.WriteLine("listening on " & args(0))

        Dim fields As List(Of String) = Nothing   ' Nothing between frames
        Dim field As String = ""
        Do
            Dim b As Integer = port.ReadByte()
            If b < 0 Then Return
            If fields Is Nothing Then
                If b = Asc("#") Then
                    fields = New List(Of String)
                    field = ""
                ElseIf b = Asc("{") Then
                    Bootloader(If(args.Length > 1, args(1), ""))
                End If
            ElseIf b = 13 Then
                fields.Add(field)
                field = ""
                If fields.Count = FieldCount(fields) Then
                    Answer(fields)
                    fields = Nothing
                End If
            Else
                field &= Chr(b)
            End If
        Loop
    End Sub

    ' The number of fields a frame has, judged from the fields received so far.
    Function FieldCount(fields As List(Of String)) As Integer
        Select Case fields(0)
            Case "1", "87"
                Return 2
            Case "2"
                If fields.Count = 2 AndAlso fields(1) = "" Then Return 2
                Return 3
            Case Else
                Return 1
        End Select
    End Function

    Sub Answer(fields As List(Of String))
        Dim reply As String = ""
        Select Case fields(0)
            Case "1"
                Dim value As Long = 0
                settings.TryGetValue(CInt(Val(fields(1))), value)
                reply = value.ToString()
            Case "2"
                ' Values come as integers, and some as decimals with "." or ","; they are stored
                ' rounded to an integer. Addresses outside the table are not stored.
                Dim address As Integer = CInt(Val(fields(1)))
                If fields.Count = 3 AndAlso settings.ContainsKey(address) Then
                    settings(address) = CLng(Val(fields(2).Replace(",", ".")))
                End If
            Case "4"
                reply = "250"
            Case "28"
                reply = "268"
            Case "29"
                reply = "241"
            Case "87"
                FactoryReset()
        End Select
        Console.WriteLine("#" & String.Join(" ", fields) & " -> " & reply)
        Dim bytes As Byte() = Encoding.ASCII.GetBytes(reply & Chr(26))
        port.Write(bytes, 0, bytes.Length)
    End Sub

    ' The settings: every even address 2..4000 (the range the program's memory backup reads),
    ' 0 unless set below. The defaults keep every value the program reads inside the range of
    ' the control it goes into.
    Sub FactoryReset()
        settings.Clear()
        SetAll(2, 4000, 0)
        SetAll(110, 118, 150)     ' pump speeds 1-5: 150 = moderate, a code both reads and writes know
        settings(126) = 200       ' pump power, VTrackBar2 0..255
        settings(128) = 30        ' NumericUpDown25 5..300
        SetAll(150, 150, 100)     ' daily dose channel 1, tenths of ml: 10 ml
        SetAll(152, 158, 1000)    ' daily dose channels 2-5, hundredths of ml: 10 ml
        SetAll(1908, 1910, 1000)  ' daily dose channels 6-7, hundredths of ml: 10 ml
        SetAll(160, 168, 1)       ' doses a day, channels 1-5: 1
        SetAll(1904, 1906, 1)     ' doses a day, channels 6-7: 1
        settings(194) = 120       ' NumericUpDown69 40..255
        ' First dose, minutes after midnight, channels 1-7: 08:00, 08:15 ... 09:30
        settings(200) = 480
        settings(250) = 495
        settings(300) = 510
        settings(350) = 525
        settings(400) = 540
        settings(1100) = 555
        settings(1150) = 570
        settings(1102) = 1200     ' Form1.8.vb Button51 reads 1102 - 1100 as a span: not negative
        SetAll(520, 528, 5000)    ' liquid left, channels 1-5, tenths of ml: 500 ml
        SetAll(730, 732, 5000)    ' liquid left, channels 6-7
        SetAll(530, 538, 10000)   ' container capacity, channels 1-5, tenths of ml: 1000 ml
        SetAll(1900, 1902, 10000) ' container capacity, channels 6-7
        settings(540) = 20        ' liquid low level alarm, NumericUpDown28 0..100
        settings(546) = 280       ' temperature alarm high, tenths of a degree: 28.0
        settings(548) = 240       ' temperature alarm low: 24.0
        settings(570) = 7         ' ComboBox32 index -1..7: 7 = disabled
        settings(572) = 480       ' times, minutes after midnight: 08:00
        settings(574) = 1200      ' 20:00
        SetAll(580, 588, 1)       ' channels 1-5 on
        SetAll(1896, 1898, 1)     ' channels 6-7 on
        SetAll(800, 812, 1)       ' dosing weekdays Mon..Sun, channel 1
        SetAll(820, 832, 1)       ' channel 2
        SetAll(840, 852, 1)       ' channel 3
        SetAll(860, 872, 1)       ' channel 4
        SetAll(880, 892, 1)       ' channel 5
        SetAll(1864, 1876, 1)     ' channel 6
        SetAll(1878, 1890, 1)     ' channel 7
        settings(1296) = 1        ' divisor of 1964; 0 stops "Read settings" with an overflow
        settings(1756) = 30       ' stirring time in seconds, NumericUpDown44 10..60
    End Sub

    Sub SetAll(first As Integer, last As Integer, value As Long)
        For address As Integer = first To last Step 2
            settings(address) = value
        Next
    End Sub

    ' The bootloader, as VButton1_Click_1 (src/Form1.5.vb) drives it. It answers the "{" that
    ' started it with one NAK (21), then takes XMODEM blocks: SOH (1), block number (1, 2, ...,
    ' wrapping from 255 to 0), 255 minus the number, 128 data bytes, and their sum modulo 256.
    ' A good block gets ACK (6); a bad one gets NAK, and the program sends it again. EOT (4) gets
    ' ACK and ends the upload. Bytes before a block (the rest of the program's run of "{") are
    ' dropped.
    ' The program pads the last block with byte 26, and sends a whole block of 26 when the image
    ' is a multiple of 128 bytes long, so the bytes 26 at the end of the last block are dropped
    ' before the image is written to outFile (when one was named).
    Sub Bootloader(outFile As String)
        port.Write(New Byte() {21}, 0, 1)
        Dim image As New List(Of Byte)
        Dim block As Integer = 1
        Dim lastBlockStart As Integer = 0
        Do
            Dim b As Integer = port.ReadByte()
            If b = 4 Then
                Do While image.Count > lastBlockStart AndAlso image(image.Count - 1) = 26
                    image.RemoveAt(image.Count - 1)
                Loop
                If outFile <> "" Then File.WriteAllBytes(outFile, image.ToArray())
                Console.WriteLine("firmware: " & (block - 1) & " blocks, " & image.Count & " bytes")
                port.Write(New Byte() {6}, 0, 1)
                Return
            ElseIf b = 1 Then
                Dim frame(130) As Byte
                For i As Integer = 0 To 130
                    frame(i) = CByte(port.ReadByte())
                Next
                Dim sum As Integer = 0
                For i As Integer = 2 To 129
                    sum += frame(i)
                Next
                If frame(0) <> (block And 255) OrElse frame(1) <> 255 - frame(0) OrElse frame(130) <> (sum And 255) Then
                    Console.WriteLine("firmware: bad block " & block)
                    port.Write(New Byte() {21}, 0, 1)
                    Continue Do
                End If
                lastBlockStart = image.Count
                For i As Integer = 2 To 129
                    image.Add(frame(i))
                Next
                block += 1
                port.Write(New Byte() {6}, 0, 1)
            ElseIf b < 0 Then
                Return
            End If
        Loop
    End Sub
End Module

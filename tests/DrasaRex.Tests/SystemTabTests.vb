''' <summary>
''' The System tab's doser management: memory backup and restore, default settings,
''' firmware upgrade, emergency connect, and the flag read of Button73.
''' </summary>
Public Class SystemTabTests
    Implements IClassFixture(Of Device)

    Private ReadOnly device As Device

    Public Sub New(ByVal device As Device)
        Me.device = device
    End Sub

    Private Shared Function Connected() As DrasaRex.Form1
        Dim f As DrasaRex.Form1 = StartForm()
        Connect(f)
        f.TabControl1.SelectedTab = f.TabPage9
        Application.DoEvents()
        Return f
    End Function

    ' One run: an old backup is restored, settings change, and the backup is saved over the old
    ' file; the program closes. In the next run the device is changed again and the file restored.
    ' Both the old file's content and the restored text left in the buffer would bring back 7.
    ' The basic settings file (2 to 1022) is exported, which closes the program too, and imported.
    ' A file with fewer values sends nothing, and an export that can't be written says so.
    <Fact>
    Public Sub BackupSavedOverAnOldFileRestoresItsValues()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "system-tab-backup.mbf")
        IO.File.WriteAllText(file, "{\rtf1 7,}")
        Dim f As DrasaRex.Form1 = Connected()
        Dialogs(Sub() f.Button78.PerformClick(), file)
        Assert.Equal("7", Setting(f, 2))
        Store(f, 2, 11) : Store(f, 110, 22) : Store(f, 4000, 33)
        Dialogs(Sub() f.Button59.PerformClick(), file)
        Assert.True(f.IsDisposed)

        f = Connected()
        Store(f, 2, 44) : Store(f, 110, 55) : Store(f, 4000, 66)
        Dialogs(Sub() f.Button78.PerformClick(), file)
        Assert.Equal({"11", "22", "33"}, {Setting(f, 2), Setting(f, 110), Setting(f, 4000)})
        Assert.Contains("successfully restored", f.RTB1.Text)
        Dim bsf As String = IO.Path.Combine(IO.Path.GetTempPath(), "system-tab-settings.bsf")
        IO.File.Delete(bsf)
        Store(f, 1022, 9)
        Dialogs(Sub() f.Button76.PerformClick(), bsf)
        Assert.True(f.IsDisposed)

        f = Connected()
        Store(f, 2, 1) : Store(f, 110, 2) : Store(f, 1022, 3)
        Dialogs(Sub() f.Button77.PerformClick(), bsf)
        Assert.Equal({"11", "22", "9"}, {Setting(f, 2), Setting(f, 110), Setting(f, 1022)})
        Assert.Contains("successfully imported", f.RTB1.Text)
        Dim shortFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "system-tab-short.bsf")
        IO.File.WriteAllText(shortFile, "{\rtf1 5,6,}")
        Dim mark As Integer = Log().Length
        Dialogs(Sub() f.Button77.PerformClick(), shortFile)
        Assert.Equal("", Log(mark))
        Assert.Contains(Dialogs(Sub() f.Button76.PerformClick(), "/sys/kernel/notes"), Function(t) t.Contains("denied"))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub DefaultSettingsResetTheDevice()
        Dim f As DrasaRex.Form1 = Connected()
        Store(f, 110, 77)
        f.Button1.PerformClick()
        Assert.Equal("150", Setting(f, 110))
        Assert.Contains("Factory settings restored", f.RTB1.Text)
        f.Close()
    End Sub

    ' 33,000 bytes are 258 blocks, so the block number wraps past 255. The image does not end in
    ' byte 26, which the stand-in trims as padding. Then the test answers in the device's place:
    ' bytes that never include NAK end the upload once the read timeout has passed; a NAK brings
    ' the same block again, and no answer to the next block ends the upload after the timeouts.
    <Fact>
    Public Sub FirmwareUpgradeUploadsTheImage()
        Dim image(32999) As Byte
        For i As Integer = 0 To image.Length - 1
            image(i) = CByte((i * 7 + i \ 256) Mod 256)
        Next
        image(image.Length - 1) = 1
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "system-tab-firmware.bin")
        IO.File.WriteAllBytes(file, image)
        IO.File.Delete(device.Firmware)
        Dim f As DrasaRex.Form1 = Connected()
        Dialogs(Sub() f.Button25.PerformClick())
        Assert.EndsWith("Cancelled." & vbCr, f.RTB1.Text)
        Dialogs(Sub() f.Button25.PerformClick(), file)
        Assert.Equal(image, IO.File.ReadAllBytes(device.Firmware))
        Assert.EndsWith("Firmware updated" & vbCr, f.RTB1.Text)

        Dim sw As Stopwatch = Stopwatch.StartNew()
        AsDevice(Sub(link)
                     link.ReadByte()
                     Do While link.IsOpen AndAlso sw.ElapsedMilliseconds < 25000
                         link.Write("x")
                         Threading.Thread.Sleep(50)
                     Loop
                 End Sub,
                 Sub()
                     Assert.Throws(Of TimeoutException)(Sub() Dialogs(Sub() f.Button25.PerformClick(), file))
                     Assert.InRange(sw.ElapsedMilliseconds, 0, 20000)
                 End Sub)
        IO.File.WriteAllBytes(file, image.Take(200).ToArray())
        Dim blocks As New List(Of Byte())
        AsDevice(Sub(link)
                     Do : Loop Until link.ReadByte() = Asc("{")
                     link.Write({CByte(21)}, 0, 1)
                     For Each answer As Byte In {21, 6, 0}
                         Do : Loop Until link.ReadByte() = 1
                         Dim frame(130) As Byte
                         For i As Integer = 0 To 130
                             frame(i) = CByte(link.ReadByte())
                         Next
                         blocks.Add(frame)
                         If answer > 0 Then link.Write({answer}, 0, 1)
                     Next
                 End Sub,
                 Sub() Assert.Throws(Of TimeoutException)(Sub() Dialogs(Sub() f.Button25.PerformClick(), file)))
        Assert.Equal(3, blocks.Count)
        Assert.Equal(blocks(0), blocks(1))
        Assert.Equal({CByte(1), CByte(2)}, {blocks(0)(0), blocks(2)(0)})
        f.Close()
    End Sub

    ''' <summary>
    ''' Pauses the stand-in and runs action while answer plays the device on the stand-in's end of
    ''' the link, on a thread of its own. What the program sent and answer left unread is dropped,
    ''' so that the stand-in does not take it as the start of an upload.
    ''' </summary>
    Private Shared Sub AsDevice(ByVal answer As Action(Of IO.Ports.SerialPort), ByVal action As Action)
        Dim doser As String = IO.File.ReadAllText("/tmp/doser.pid").Trim()
        Process.Start("kill", "-STOP " & doser).WaitForExit()
        Dim link As New IO.Ports.SerialPort("/tmp/doser", 19200) With {.ReadTimeout = 30000}
        link.Open()
        Dim player As New Threading.Thread(Sub()
                                               Try
                                                   answer(link)
                                               Catch ex As Exception
                                               End Try
                                           End Sub) With {.IsBackground = True}
        player.Start()
        Try
            action()
        Finally
            Threading.Thread.Sleep(500)
            link.DiscardInBuffer()
            link.Close()
            player.Join()
            Process.Start("kill", "-CONT " & doser).WaitForExit()
        End Try
    End Sub

    ''' <summary>
    ''' Emergency connect reopens the link. A device that stops answering ends a read in the
    ''' connection message once the timeouts have passed, and Connect opens the link again.
    ''' </summary>
    <Fact>
    Public Sub EmergencyConnectReopensAnOpenLink()
        Dim f As DrasaRex.Form1 = Connected()
        f.Button49.PerformClick()
        Assert.Equal("Connected", f.TSL2.Text)
        Assert.Equal("200", Setting(f, 126))
        Dim doser As String = IO.File.ReadAllText("/tmp/doser.pid").Trim()
        Process.Start("kill", "-STOP " & doser).WaitForExit()
        Try
            Assert.StartsWith("Please check connection", Dialogs(Sub() f.Button73.PerformClick()).Single())
        Finally
            Process.Start("kill", "-CONT " & doser).WaitForExit()
        End Try
        Assert.Equal("Disconnected.", f.TSL2.Text)
        f.TabControl1.SelectedTab = f.TabPage1
        Connect(f)
        Assert.Equal("200", Setting(f, 126))
        f.Close()
    End Sub

    <Fact>
    Public Sub Button73ReadsSetting22()
        Dim f As DrasaRex.Form1 = Connected()
        Store(f, 22, 1)
        f.Button73.PerformClick()
        Assert.True(f.VCheckBox1.Checked)
        Assert.Equal("RX", f.TSL3.Text)
        f.Close()
    End Sub
End Class

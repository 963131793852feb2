''' <summary>
''' The support request mail, sent to a local SMTP server (Debian's python3-aiosmtpd)
''' that an /etc/hosts entry makes the host the code names.
''' </summary>
Public Class SupportMailTests
    <Fact>
    Public Sub SendReachesTheServerAndAnEmptySenderShowsTheError()
        Dim received As New Text.StringBuilder
        ' -u keeps Python's output unbuffered so that each line arrives when printed. -n skips the
        ' setuid step, and -l sets the address to listen on.
        Dim server As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-u -m aiosmtpd -n -l 127.0.0.1:587") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler server.OutputDataReceived,
            Sub(s, e)
                ' Output lines arrive on another thread, so the builder is only used under a lock.
                SyncLock received
                    received.AppendLine(e.Data)
                End SyncLock
            End Sub
        server.BeginOutputReadLine()
        Dim f As DrasaRex.Form1 = Nothing
        Try
            ' Waits up to about 5 s, in 100 ms steps, for the server to accept connections before
            ' the form starts.
            For i As Integer = 1 To 50
                Try
                    Using c As New Net.Sockets.TcpClient("mail.support.example", 587)
                    End Using
                    Exit For
                Catch ex As Net.Sockets.SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Next
            f = StartForm()
            f.VTextBox6.Text = "Pump 2 stops"
            f.ListBox4.SelectedIndex = 0
            f.TextBox7.Text = "00-11-22-33-44-55"
            f.TextBox6.Text = "1.7"
            f.TextBox5.Text = "It stops after a minute."

            ' With no sender address, the send fails and its ArgumentException text is shown in a
            ' dialog.
            Dim shown As List(Of String) = Dialogs(Sub() f.VButton2.PerformClick())
            Assert.StartsWith("System.ArgumentException", Assert.Single(shown))

            f.VTextBox7.Text = "owner@customer.example"
            Assert.Empty(Dialogs(Sub() f.VButton2.PerformClick()))
            Dim text As String = ""
            ' Polls for up to 10 s until the server has printed the whole message.
            For i As Integer = 1 To 100
                SyncLock received
                    text = received.ToString()
                End SyncLock
                If text.Contains("END MESSAGE") Then Exit For
                Threading.Thread.Sleep(100)
            Next
            ' Exactly one message arrived, so the failed attempt sent nothing.
            Assert.Equal(1, Split(text, "MESSAGE FOLLOWS").Length - 1)
            Assert.Contains("From: owner@customer.example", text)
            Assert.Contains("Subject: Pump 2 stops", text)
            Assert.Contains("Model: " & f.ListBox4.Items(0).ToString(), text)
            Assert.Contains("MAC address: 00-11-22-33-44-55", text)
            Assert.Contains("Firmware: 1.7", text)
            Assert.Contains("It stops after a minute.", text)
            Assert.Equal("Mail support request was succesfull send", f.RTB1.Text)
        Finally
            If f IsNot Nothing Then f.Close()
            ' Killing the server in Finally frees port 587 even when an assertion fails.
            server.Kill()
            server.WaitForExit()
        End Try
    End Sub
End Class

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the form as the program starts it, answers to the modal dialogs it
''' shows, and the device stand-in on its serial link.
''' </summary>
Public Module TestSupport
    Public Const Port As String = "/dev/ttyUSB0"
    Private ReadOnly Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    ''' <summary>The folder that holds src/ and stubs/.</summary>
    Public Function RepoRoot() As String
        Dim d As New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not IO.Directory.Exists(IO.Path.Combine(d.FullName, "stubs"))
            d = d.Parent
        End While
        Return d.FullName
    End Function

    ''' <summary>Shows a new main window and lets its Load run, as the program's start does.</summary>
    Public Function StartForm() As DrasaRex.Form1
        Dim f As New DrasaRex.Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Runs action; each message box it shows is answered with answer and its text collected,
    ''' and a file dialog it opens is given file (or cancelled when file is Nothing).
    ''' </summary>
    Public Function Dialogs(ByVal action As Action, Optional ByVal file As String = Nothing,
                            Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim texts As New List(Of String)
        Dim answered As New List(Of Form)
        ' Mono's file dialog opens in the desktop folder and refuses every name while that is missing.
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                    Select Case open.GetType().Name
                        Case "MessageBoxForm"
                            texts.Add(CStr(open.GetType().GetField("msgbox_text", Hidden).GetValue(open)))
                            open.DialogResult = answer
                        Case "DialogForm"
                            If answered.Contains(open) Then Continue For
                            answered.Add(open)
                            Dim dialog As Object = open.GetType().GetField("owner", Hidden).GetValue(open)
                            If file Is Nothing Then
                                open.DialogResult = DialogResult.Cancel
                            Else
                                ' Pressed later, so that a question the dialog asks itself (save over
                                ' a file?) is answered by the next tick.
                                CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(dialog), ComboBox).Text = file
                                open.BeginInvoke(Sub() GetType(FileDialog).GetMethod("OnClickOpenSaveButton", Hidden).Invoke(dialog, {Nothing, EventArgs.Empty}))
                            End If
                    End Select
                Next
            End Sub
        t.Start()
        Try
            action()
        Finally
            t.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Picks the stand-in's port and presses Connect.</summary>
    Public Sub Connect(ByVal f As DrasaRex.Form1)
        f.ComboBox1.SelectedItem = Port
        f.Button2.PerformClick()
    End Sub
    ''' <summary>Lets the form handle its messages, timer ticks among them, for ms milliseconds.</summary>
    Public Sub Wait(ByVal ms As Integer)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>A click on a control that has no PerformClick, as the mouse gives it.</summary>
    Public Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Hidden).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>The stand-in's log from position mark on, a line "#2 a v -> " per write.</summary>
    Public Function Log(Optional ByVal mark As Integer = 0) As String
        Return IO.File.ReadAllText("/tmp/doser.log").Substring(mark)
    End Function

    ''' <summary>Writes a setting of the device over the program's own link.</summary>
    Public Sub Store(ByVal f As DrasaRex.Form1, ByVal address As Integer, ByVal value As Integer)
        f.write("#2" & vbCr & address & vbCr & value & vbCr)
    End Sub

    ''' <summary>Reads a setting of the device over the program's own link.</summary>
    Public Function Setting(ByVal f As DrasaRex.Form1, ByVal address As Integer) As String
        f.write("#1" & vbCr & address & vbCr)
        Return f.rx
    End Function
End Module

''' <summary>
''' The device stand-in (stubs/Doser/start.sh), started afresh with its default settings for
''' each test class that uses it and stopped after it. The firmware it receives goes to Firmware.
''' </summary>
Public Class Device
    Implements IDisposable
    Public ReadOnly Firmware As String = IO.Path.Combine(IO.Path.GetTempPath(), "doser-firmware.bin")

    Public Sub New()
        Dim p As Process = Process.Start(New ProcessStartInfo("bash", IO.Path.Combine(RepoRoot(), "stubs", "Doser", "start.sh") & " " & Firmware) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Process.Start("bash", "-c 'kill $(cat /tmp/doser.pid) $(cat /tmp/doser-socat.pid)'").WaitForExit()
        Threading.Thread.Sleep(200)
    End Sub
End Class

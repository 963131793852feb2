''' <summary>
''' Start-up and close and the status strip: what FormClosing saves beside the
''' program comes back at the next start; connect, read settings and disconnect through the stand-in.
''' </summary>
Public Class StartupTests
    Implements IClassFixture(Of Device), IDisposable

    ' Where the program keeps its ini files: beside the exe, here the test's output folder.
    Private ReadOnly Folder As String = DrasaRex.My.MyProject.Application.Info.DirectoryPath

    ''' <summary>
    ''' xUnit makes a new instance for each test. Deleting the ini files both here and in Dispose
    ''' makes every test a first start and leaves none behind.
    ''' </summary>
    Public Sub New()
        RemoveIniFiles()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveIniFiles()
    End Sub

    ' The files FormClosing writes; each test starts as a first start.
    Private Sub RemoveIniFiles()
        ' File.Delete does nothing when the file is missing.
        IO.File.Delete(IO.Path.Combine(Folder, "MIREREX.ini"))
        IO.File.Delete(IO.Path.Combine(Folder, "language.ini"))
    End Sub

    <Fact>
    Public Sub ExitAndStartAgainRestoresPortNamesAndLanguage()
        Dim f As DrasaRex.Form1 = StartForm()
        Connect(f)
        f.Label159.Text = "Calcium"
        f.Label369.Text = "Iodine"
        f.enable_tcrit = 1
        f.ComboBox44.SelectedIndex = 2
        ' Exit closes the form, and its FormClosing writes the ini files read at the next start.
        f.ExitToolStripMenuItem.PerformClick()
        Assert.True(f.IsDisposed)

        f = StartForm()
        ' The port Connect used is selected again.
        Assert.Equal(Port, f.ComboBox1.SelectedItem)
        Assert.Equal(1, f.enable_tcrit)
        ' Each saved name is shown on four labels.
        Assert.Equal({"Calcium", "Calcium", "Calcium", "Calcium"}, {f.Label159.Text, f.Label247.Text, f.Label311.Text, f.Label288.Text})
        Assert.Equal({"Iodine", "Iodine", "Iodine", "Iodine"}, {f.Label369.Text, f.Label347.Text, f.Label379.Text, f.Label375.Text})
        Assert.Equal(2, f.ComboBox44.SelectedIndex)
        f.Close()
    End Sub

    <Fact>
    Public Sub FirstStartKeepsTheDesignerTextsAndFillsTheSchedule()
        ' A Form1 built without starting holds only the designer texts. It is the reference for
        ' the started form and is disposed after the comparisons.
        Dim designer As New DrasaRex.Form1()
        Dim f As DrasaRex.Form1 = StartForm()
        Assert.Equal(0, f.ComboBox44.SelectedIndex)
        ' No port is selected until one has been saved.
        Assert.Null(f.ComboBox1.SelectedItem)
        Assert.Equal(designer.Label159.Text, f.Label159.Text)
        Assert.Equal(designer.Label311.Text, f.Label311.Text)
        Assert.Equal(designer.Button2.Text, f.Button2.Text)
        designer.Dispose()
        Assert.Equal(40, f.ListBox1.Items.Count)
        Assert.Equal("40   00:00   23:59   100   100   100   100   100   100   100   100", f.ListBox1.Items(39))
        f.Close()
    End Sub

    ' polish() and french() keep each pump and language at its index; the lists hold 7 pumps, 5
    ' translated, and the language list English, Polish and French. Button44 keeps its own caption.
    <Theory>
    <InlineData(1, "Połącz", "Polski", "Pompa ", "Angielski Polski Français", "Kasuj temp. min.")>
    <InlineData(2, "Connecter", "Français", "Pompe ", "Anglais Polonais Français", "Réinit. temp. min")>
    Public Sub ChosenLanguageShowsAtTheNextStart(ByVal language As Integer, ByVal connect As String, ByVal name As String, ByVal pump As String, ByVal languages As String, ByVal resetLow As String)
        Dim f As DrasaRex.Form1 = StartForm()
        ' The sixth pump entry is kept, because it has to be the same after the language change.
        Dim sixth As Object = f.ComboBox42.Items(5)
        ' The chosen index is saved on Close and applied at the next start.
        f.ComboBox44.SelectedIndex = language
        f.Close()

        f = StartForm()
        Assert.Equal(connect, f.Button2.Text)
        Assert.Equal(resetLow, f.Button44.Text)
        Assert.Equal(name, f.ComboBox44.SelectedItem)
        Assert.Equal(languages, String.Join(" ", f.ComboBox44.Items.Cast(Of String)()))
        For Each list As ComboBox In {f.ComboBox42, f.ComboBox40, f.ComboBox39, f.ComboBox13}
            Assert.Equal(7, list.Items.Count)
            Assert.Equal(pump & "1", list.Items(0))
            Assert.Equal(pump & "5", list.Items(4))
        Next
        Assert.Equal(sixth, f.ComboBox42.Items(5))
        f.Close()
    End Sub

    <Fact>
    Public Sub ConnectReadSettingsAndDisconnect()
        Dim f As DrasaRex.Form1 = StartForm()
        Connect(f)
        Assert.Equal("Connected", f.TSL2.Text)
        Dim shown As List(Of String) = Dialogs(Sub() f.Button113.PerformClick())
        Assert.Equal({"All settings will be synchronized now, Please wait, it can take few seconds..."}, shown)
        ' Registers 572 and 574 hold 480 and 1200 minutes after midnight.
        Assert.Equal("08:00", f.DateTimePicker11.Value.ToString("HH:mm"))
        Assert.Equal("20:00", f.DateTimePicker29.Value.ToString("HH:mm"))
        ' The caret sits at the end of RTB1, so the latest message is shown.
        Assert.Equal(f.RTB1.TextLength, f.RTB1.SelectionStart)
        ' Button112 disconnects and enables Connect again.
        f.Button112.PerformClick()
        Assert.False(f.SerialPort1.IsOpen)
        Assert.Equal("Disconnected.", f.TSL2.Text)
        Assert.True(f.Button2.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub StatusStripShowsTheTimeAndALinkThatClosesUnderTheProgram()
        Dim f As DrasaRex.Form1 = StartForm()
        Connect(f)
        ' The port is closed behind the program's back. Within 2.5 s the status strip shows the
        ' link as lost.
        f.SerialPort1.Close()
        Wait(2500)
        Assert.Equal("Disconnected.", f.TSL2.Text)
        ' TSL1 keeps the clock as HH:mm:ss, within the last three seconds.
        Assert.InRange(Date.ParseExact(f.TSL1.Text, "HH:mm:ss", Nothing), Now.AddSeconds(-3), Now)
        f.Close()
    End Sub

    <Fact>
    Public Sub HelpMenuShowsAboutTheIniFolderAndTheSupportGroup()
        Dim f As DrasaRex.Form1 = StartForm()
        ' Each menu item shows one dialog, so the list holds the About text and then the ini
        ' folder.
        Dim shown As List(Of String) = Dialogs(Sub()
                                                   f.AboutToolStripMenuItem.PerformClick()
                                                   f.PołożeniePlikuiniToolStripMenuItem.PerformClick()
                                               End Sub)
        Dim info As Microsoft.VisualBasic.ApplicationServices.AssemblyInfo = DrasaRex.My.MyProject.Application.Info
        Assert.Equal({info.ProductName & " " & info.Version.ToString, Folder}, shown)
        f.TechnicalSupportToolStripMenuItem.PerformClick()
        Assert.True(f.GroupBox35.Visible)
        ' Child index 0 is the front of the z-order, so the support group is not covered.
        Assert.Equal(0, f.Controls.GetChildIndex(f.GroupBox35))
        f.Close()
    End Sub
End Class

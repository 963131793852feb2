''' <summary>
''' Liquid setup tab: channel 1's container (capacity 530, liquid left 520, daily dose 150, all
''' in tenths of a ml) as the refill and a click on its picture show it. The gauge images are
''' placeholders of distinct heights: but0s is 41 px high, but1s 42 px ... but6s 47 px. Channel 3
''' refills with the registers its gauge reads (534, 524, 154).
''' </summary>
Public Class LiquidSetupTests
    Implements IClassFixture(Of Device)

    <Fact>
    Public Sub RefillShowsFullContainer()
        Dim f As DrasaRex.Form1 = StartForm()
        Connect(f)
        f.TabControl1.SelectedTab = f.TabPage8
        f.TextBox1.Text = "600"
        f.Button4.PerformClick()
        Click(f.PictureBox1)
        Assert.Equal({"600", "600", "10", "60"}, {f.Label186.Text, f.Label54.Text, f.Label144.Text, f.Label134.Text})
        Assert.Equal(47, f.PictureBox1.BackgroundImage.Height)
        ' Amounts with tenths show a full container too, on channel 3 and channel 2.
        f.TextBox3.Text = "400.5"
        f.PictureBox7.BackgroundImage = Nothing
        f.Button27.PerformClick()
        Assert.Equal({"400.5", "400.5", "10", "40"}, {f.Label193.Text, f.Label91.Text, f.Label146.Text, f.Label136.Text})
        Assert.Equal(47, f.PictureBox7.BackgroundImage.Height)
        f.TextBox2.Text = "12.3"
        f.PictureBox2.BackgroundImage = Nothing
        f.Button17.PerformClick()
        Assert.Equal({"12.3", "12.3"}, {f.Label192.Text, f.Label55.Text})
        Assert.Equal(47, f.PictureBox2.BackgroundImage.Height)
        Dim mark As Integer = Log().Length
        f.TextBox3.Text = "many"
        Assert.Equal({"Make sure you have entered the correct data!"}, Dialogs(Sub() f.Button27.PerformClick()))
        Assert.Equal("", Log(mark))
        ' With a daily dose of 0 the gauge shows 0 doses left.
        Store(f, 154, 0)
        f.TextBox3.Text = "400"
        mark = Log().Length
        Assert.Empty(Dialogs(Sub() f.Button27.PerformClick()))
        Assert.StartsWith("#2 524 4000 -> |#2 534 4000 -> |#2 652 0 -> |", Log(mark).Replace(vbLf, "|"))
        Assert.Equal("0", f.Label136.Text)
        Assert.False(f.IsDisposed)
        Store(f, 154, 100)
        f.Close()
    End Sub

    ''' <summary>
    ''' Fill ratios on each band edge of a 1000 ml container: a band includes its upper edge.
    ''' A ratio above 1 matches no band and leaves the image as it was (height 0 here).
    ''' </summary>
    <Theory>
    <InlineData(0, 41)>
    <InlineData(300, 41)>
    <InlineData(1500, 42)>
    <InlineData(3000, 43)>
    <InlineData(4500, 44)>
    <InlineData(6000, 45)>
    <InlineData(8000, 46)>
    <InlineData(10000, 47)>
    <InlineData(10010, 0)>
    Public Sub GaugeBandPerFillEdge(remaining As Integer, height As Integer)
        Dim f As DrasaRex.Form1 = StartForm()
        Connect(f)
        Store(f, 520, remaining) : Store(f, 530, 10000)
        f.TabControl1.SelectedTab = f.TabPage8
        Dim before As Drawing.Image = f.PictureBox1.BackgroundImage
        Click(f.PictureBox1)
        Assert.Equal((remaining / 10).ToString(), f.Label54.Text)
        If height = 0 Then
            Assert.Same(before, f.PictureBox1.BackgroundImage)
        Else
            Assert.Equal(height, f.PictureBox1.BackgroundImage.Height)
        End If
        f.Close()
    End Sub

    ''' <summary>
    ''' Refresh of the two GroupBox59 labels from settings 1964 (0) and 1296 (1); with 1296 at 0
    ''' the quotient shows 0.
    ''' </summary>
    <Fact>
    Public Sub Button217RefreshesFrom1964And1296()
        Dim f As DrasaRex.Form1 = StartForm()
        Connect(f)
        f.TabControl1.SelectedTab = f.TabPage4
        f.Button217.PerformClick()
        Assert.Equal({"0", "0"}, {f.Label168.Text, f.Label382.Text})
        Store(f, 1964, 125) : Store(f, 1296, 0)
        f.Button217.PerformClick()
        Assert.Equal({"12", "0"}, {f.Label168.Text, f.Label382.Text})
        Store(f, 1964, 0) : Store(f, 1296, 1)
        f.Close()
    End Sub

    ''' <summary>
    ''' "Read settings" draws channel 3's gauge (534, 524, 154) with the same bands: a fill
    ''' of 0.455 is in the band above 0.45. With daily doses of 0 (150 to 158, 1908, 1910), each
    ''' channel shows 0 doses left as read, and channels 1 to 5 as their gauge's click shows it;
    ''' with setting 1296 at 0, Label382 shows 0.
    ''' </summary>
    <Fact>
    Public Sub ReadSettingsGaugeChannel3AboveEdge()
        Dim f As DrasaRex.Form1 = StartForm()
        Connect(f)
        Store(f, 524, 4550) : Store(f, 534, 10000)
        f.TabControl1.SelectedTab = f.TabPage1
        Dialogs(Sub() f.Button113.PerformClick())
        Assert.Equal(45, f.PictureBox7.BackgroundImage.Height)
        Dim dosesLeft() As Label = {f.Label134, f.Label135, f.Label136, f.Label137, f.Label138}
        Dim doses() As Integer = {150, 152, 154, 156, 158, 1908, 1910}
        For Each address As Integer In doses
            Store(f, address, 0)
        Next
        Store(f, 1296, 0)
        Dialogs(Sub() f.Button113.PerformClick())
        Assert.Equal({"0", "0", "0", "0", "0", "0", "0"}, From l In dosesLeft.Concat({f.Label372, f.Label371}) Select l.Text)
        Assert.Equal("0", f.Label382.Text)
        Store(f, 1296, 1)
        Array.ForEach(dosesLeft, Sub(l) l.Text = "")
        For Each gauge As Control In {f.PictureBox1, f.PictureBox2, f.PictureBox7, f.PictureBox19, f.PictureBox20}
            Click(gauge)
        Next
        Assert.Equal({"0", "0", "0", "0", "0"}, From l In dosesLeft Select l.Text)
        For Each address As Integer In doses
            Store(f, address, If(address = 150, 100, 1000))
        Next
        f.Close()
    End Sub
End Class

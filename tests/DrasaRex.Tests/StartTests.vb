''' <summary>
''' Checks that the main form starts visible, then closes it.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowLoads()
        Dim f As DrasaRex.Form1 = StartForm()
        Assert.True(f.Visible)
        f.Close()
    End Sub
End Class

' Handles a Button38 click by running Button38_Click_1 first, then sending 60000 divided by
' Label211's value, tagged with a code picked in ComboBox13.
Imports System.IO.Ports
Imports System.Threading.Thread
Imports System.Data.OleDb

Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.IO.Path

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox

    Private Sub Button38_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Dim a As String
        ' Button38_Click_1 stops the stopwatch and computes Label211 before it is sent.
        Button38_Click_1(sender, e)
        a = Label211.Text
        ' The label text converts implicitly, and the quotient is stored back as text; for
        ' example, "500" gives "120".
        a = (60000 / a)
        ' Indexes 0 to 4 give codes 140 to 148 in steps of two; any other index, including -1,
        ' sends nothing.
        Select Case ComboBox13.SelectedIndex
            Case 0
                ' Sends "#2", the code and the value, each ended by a carriage return.
                write("#2" & Chr(13) & "140" & Chr(13) & a & Chr(13))
            Case 1
                write("#2" & Chr(13) & "142" & Chr(13) & a & Chr(13))
            Case 2
                write("#2" & Chr(13) & "144" & Chr(13) & a & Chr(13))
            Case 3
                write("#2" & Chr(13) & "146" & Chr(13) & a & Chr(13))
            Case 4
                write("#2" & Chr(13) & "148" & Chr(13) & a & Chr(13))
        End Select
    End Sub


End Class

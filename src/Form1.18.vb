Option Compare Text

Imports System.IO.Ports
Imports System.Math
Imports System.Security.AccessControl
Imports System.Text
Imports System.Management
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports VIBlend.Utilities
Imports VIBlend.WinForms.Controls
Imports System.Data.OleDb



Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads every stored setting from the doser and shows it on the form. Each read sends "#",
    ''' "1", CR, a setting number and CR, then takes the reply from rx. So each write must be
    ''' followed by its own rx read before the next write, and reordering the pairs would put one
    ''' setting's value into another's control.
    ''' </summary>
    Private Sub Button113_Click(sender As Object, e As EventArgs) Handles Button113.Click, Button117.Click
        Dim factor, m, t, t2, temp1 As Integer
        Dim t1, t3, t4, t5, t6, x9 As Byte
        ' unit is Decimal, so the tenths survive the division by 10. The Integer variables (t, m,
        ' capacity, remaining, dose, dosesLeft) round every quotient to a whole number, half to
        ' even: 12.5 becomes 12 and 13.5 becomes 14.
        Dim unit As Decimal
        Dim st, temp, temp2, t7, str3, str4, HH, LL, H, L, fillRatio As String
        Dim capacity, remaining, dose, dosesLeft As Integer
        ' Each x, y and z Integer takes one reply for a single equals-1 test and is not read after
        ' that test. z1 to z7 and x74 to x78 are reused for later settings, so none of them keeps
        ' its first value to the end.
        Dim x1, x2, x3, x4, x5, x6, x7 As Integer
        Dim x71, x72, x73, x74, x75, x76, x77, x78 As Integer
        Dim y1, y2, y3, y4, y5, y6, y7 As Integer
        Dim z1, z2, z3, z4, z5, z6, z7 As Integer
        Dim z01, z02, z03, z04, z05, z06, z07 As Integer
        Dim x91, x10, x11, x12, x13 As Integer

        ' SS gets a new IniFile on custom.ini each time a custom text is needed. No instance is
        ' kept from one of those places to the next, so each lookup reads the file through a fresh
        ' object.
        Dim SS As IniFile

        ' Everything below runs only when the port was open when the button was clicked. If the
        ' port closes partway, the later reads still run. Only the temperature block and the
        ' schedule block check IsOpen again.
        If SerialPort1.IsOpen Then
            ' Bytes left over from earlier traffic are dropped, so they are not taken as the reply
            ' to the first read.
            SerialPort1.DiscardInBuffer()
            ' DiscardOutBuffer drops bytes still queued for sending, so a command left over from
            ' earlier traffic does not reach the doser ahead of the first request of this refresh.
            SerialPort1.DiscardOutBuffer()
            ' MsgBox is modal, so reading starts only after the user closes it.
            MsgBox("All settings will be synchronized now, Please wait, it can take few seconds...")

            ' This English line is shown first in both languages. With Customlan 1 the custom.ini
            ' text is appended after it. Otherwise the same line is set again unchanged.
            RTB1.Text = "Reading settings from doser. Please wait..."
            ' The handler keeps the UI thread busy until every read is done. Refresh and the
            ' Update calls below force each control to repaint as its value arrives.
            RTB1.Refresh()
            pause(50)
            ' When Customlan is 1, the status text comes from custom.ini, section Info, instead of
            ' the built-in English string.
            If Customlan = 1 Then
                ' custom.ini is looked up in the application's own folder. When the
                ' Readingsettings key is absent, the fallback text "no data" is what gets appended
                ' to RTB1.
                SS = New IniFile(My.Application.Info.DirectoryPath & "\custom.ini")
                ' strData is not declared in this method, so each custom text fetch overwrites a
                ' value that is shared beyond it. It only ever holds the most recent lookup.
                strData = SS.GetString("Info", "Readingsettings", "no data")
                RTB1.Text = RTB1.Text & strData & vbCr
            Else
                RTB1.Text = "Reading settings from doser. Please wait..."
            End If

            ' Val stops at the first character that cannot belong to a number, and it takes only a
            ' period as the decimal point whatever the culture. A reply "12,5" therefore reads as
            ' 12, and "7 ml" reads as 7.
            write("#" & "1" & Chr(13) & "172" & Chr(13))
            ' Val returns 0 when rx holds no leading number. An empty or garbled reply therefore
            ' reads as setting value 0, not as an error.
            factor = Val(rx)

            ' The division is floating point even though factor is Integer. The Double result is
            ' kept as text in st and is turned back into a Decimal when it is assigned to the
            ' control.
            st = (factor / 200)

            ' NumericUpDown.Value throws ArgumentOutOfRangeException when the value is outside
            ' Minimum..Maximum. The control's range must cover every value the device can return.
            ' Reply 300 gives 300 / 200 = 1.5.
            NumericUpDown47.Value = st
            NumericUpDown47.Update()

            ' Setting 1840 feeds CheckBox136. As with the other on/off settings tested with If,
            ' only a reply of exactly 1 checks the box. A reply of 0, an empty reply or any other
            ' number clears it.
            write("#" & "1" & Chr(13) & "1840" & Chr(13))
            t = Val(rx)
            ' Assigning Checked raises CheckedChanged whenever the state actually changes. Any
            ' handler attached to the box therefore runs in the middle of the read sequence,
            ' before the remaining settings have arrived.
            If t = 1 Then
                CheckBox136.Checked = True
            Else
                CheckBox136.Checked = False
            End If

            CheckBox136.Update()

            write("#" & "1" & Chr(13) & "1758" & Chr(13))
            ' st receives the Double from Val as text, so a reply of 2 is stored as "2" and
            ' matches Case 2 below. A fractional reply such as 1.5 is stored as "1.5" and matches
            ' none of the cases.
            st = Val(rx)

            ' Select Case compares the String st as a number. Values other than 0, 1 and 2 leave
            ' ComboBox44's selection unchanged.
            Select Case st
                Case 0
                    ComboBox44.SelectedIndex = 0
                Case 1
                    ComboBox44.SelectedIndex = 1
                Case 2
                    ComboBox44.SelectedIndex = 2
            End Select


            write("#" & "1" & Chr(13) & "560" & Chr(13))
            ' Only 0 and 1 are mapped. Other replies leave ComboBox31's selection unchanged, and
            ' the temperature and limit blocks below depend on it.
            Select Case CInt(Val(rx))
                ' CInt rounds half to even before the cases are tested. A reply of 0.5 therefore
                ' selects index 0, and 1.5 becomes 2 and matches no case.
                Case 0
                    ComboBox31.SelectedIndex = 0
                    ComboBox31.Update()
                Case 1
                    ComboBox31.SelectedIndex = 1
                    ComboBox31.Update()
            End Select

            ' Setting 590 is mapped the same way onto ComboBox41: 0 and 1 select indexes 0 and 1,
            ' and any other reply leaves the current selection in place.
            write("#" & "1" & Chr(13) & "590" & Chr(13))
            Select Case CInt(Val(rx))
                Case 0
                    ComboBox41.SelectedIndex = 0
                    ComboBox41.Update()
                Case 1
                    ComboBox41.SelectedIndex = 1
                    ComboBox41.Update()
            End Select

            write("#" & "1" & Chr(13) & "70" & Chr(13))
            t = Val(rx)
            If t = 1 Then
                CheckBox51.Checked = True
                ' CheckBox39 and CheckBox40 are disabled when setting 70 is 1. The Else branch
                ' does not enable them again, so they stay disabled after a later refresh that
                ' reads 0.
                CheckBox39.Enabled = False
                CheckBox39.Update()
                CheckBox40.Enabled = False
                CheckBox40.Update()
            Else
                CheckBox51.Checked = False
            End If
            CheckBox51.Update()
            pause(30)

            write("#" & "1" & Chr(13) & "1964" & Chr(13))
            ' t2 is needed again only for the Label382 ratio computed two reads later. After that
            ' it is reused for setting 804 and for several checkbox replies, so its 1964 value is
            ' not kept.
            t = Val(rx)
            t2 = t
            ' t is Integer, so the tenths are rounded away. A reply of 125 shows 12 in Label168.
            ' t2 keeps the unscaled 125 for the division below.
            t = t / 10
            ' Assigning the Integer to Text writes its plain digits. Label168 therefore never
            ' shows a decimal point, whatever fraction the reply carried.
            Label168.Text = t
            Label168.Update()

            write("#" & "1" & Chr(13) & "1296" & Chr(13))
            t = Val(rx)
            ' The If operator on the next assignment evaluates only the branch it picks, so t2 / t
            ' is never computed when t is 0. If it were, the division would give Infinity or NaN,
            ' and storing that in the Integer t would throw.
            t = t * 10
            ' Raw 1964 value divided by ten times setting 1296, rounded to a whole number; 0 when
            ' setting 1296 is 0. Example: t2 = 125 and a 1296 reply of 5 give 125 / 50 = 2.5, shown
            ' as 2.
            t = If(t <> 0, t2 / t, 0)
            Label382.Text = t

            ' The port is checked again before the live readings "#4", "#28" and "#29". When it
            ' has closed by now, the three temperature labels keep their previous text and the
            ' handler carries on with the stored settings.
            If SerialPort1.IsOpen Then
                ' "#4", "#28" and "#29" are sent without the "1" prefix that the stored-setting
                ' reads use.
                write("#" & "4" & Chr(13))
                unit = Val(rx)
                ' Temperature display depends on ComboBox31, which was set from setting 560 above.
                ' Setting 560 must therefore be read before this block. Index 0 shows ºC and index
                ' 1 shows ºF.
                Select Case ComboBox31.SelectedIndex
                    Case 0
                        unit = unit / 10
                        ' The reply is in tenths: 235 shows as 23.5ºC. A value of 90 or more shows
                        ' N/A instead.
                        If unit < 90 Then
                            Label42.Text = unit & "ºC"
                            Label42.Update()
                        Else
                            Label42.Text = "N/A"
                            Label42.Update()
                            ' When the first temperature shows N/A, Exit Select skips the "#28"
                            ' and "#29" reads. Label28 and Label87 then keep whatever they showed
                            ' before.
                            Exit Select
                        End If
                        ' "#28" and "#29" have no N/A limit of their own. Whatever they return is
                        ' scaled to tenths and shown with ºC, so an empty reply shows 0ºC.
                        write("#" & "28" & Chr(13))
                        unit = Val(rx)
                        unit = unit / 10
                        Label28.Text = unit & "ºC"
                        Label42.Refresh()
                        Label28.Update()
                        write("#" & "29" & Chr(13))
                        unit = Val(rx)
                        unit = unit / 10
                        Label87.Text = unit & "ºC"
                        Label87.Refresh()
                        Label87.Update()
                        Label42.Update()

                    Case 1
                        unit = unit / 10
                        ' Celsius to Fahrenheit conversion, in tenths first: reply 235 gives 23.5
                        ' × 9 / 5 + 32 = 74.3ºF. In this branch the "#28" and "#29" reads always
                        ' run.
                        unit = unit * 9 / 5 + 32
                        ' The limit of 90 is tested after the Fahrenheit conversion, so in this
                        ' branch it stands for 90ºF. A reply of 330 gives 33.0ºC, which is 91.4ºF,
                        ' and shows N/A, while the ºC branch shows the same reply as a
                        ' temperature.
                        If unit < 90 Then
                            ' FormatNumber rounds to one decimal and uses the current culture's
                            ' separators, so 74.3 appears as "74,3" on a system that writes
                            ' decimals with a comma.
                            Label42.Text = FormatNumber(unit, 1)
                            Label42.Text = Label42.Text & "ºF"

                        Else
                            Label42.Text = "N/A"
                        End If
                        write("#" & "28" & Chr(13))
                        unit = Val(rx)
                        unit = unit / 10
                        unit = unit * 9 / 5 + 32
                        Label28.Text = FormatNumber(unit, 1)
                        Label28.Text = Label28.Text & "ºF"
                        Label28.Update()
                        write("#" & "29" & Chr(13))
                        unit = Val(rx)
                        unit = unit / 10
                        unit = unit * 9 / 5 + 32
                        Label87.Text = FormatNumber(unit, 1)
                        Label87.Text = Label87.Text & "ºF"
                        Label87.Refresh()
                        Label87.Update()
                        Label42.Update()
                End Select

            End If

            ' Device codes 60, 150 and 255 map to positions 0, 1 and 2. The same mapping is used
            ' for settings 112, 114, 116 and 118.
            write("#" & "1" & Chr(13) & 110 & Chr(13))
            ' m is Integer, so a fractional reply is rounded before it is compared with the codes.
            ' Any value other than 60, 150 or 255 after rounding leaves ComboBox15 as it was.
            m = Val(rx)
            Select Case m
                Case 60
                    ComboBox15.SelectedIndex = 0
                Case 150
                    ComboBox15.SelectedIndex = 1
                Case 255
                    ComboBox15.SelectedIndex = 2
            End Select
            ComboBox15.Update()

            ' ComboBox50 and ComboBox51 are reset to their first entry on every refresh; no device
            ' value is read for them.
            ComboBox50.SelectedIndex = 0
            ComboBox51.SelectedIndex = 0
            ComboBox50.Refresh()
            ComboBox51.Refresh()

            write("#" & "1" & Chr(13) & 128 & Chr(13))
            m = Val(rx)
            ' The reply is used unscaled, so NumericUpDown25's Minimum and Maximum must span the
            ' raw range the doser can store for setting 128. A value outside that range throws
            ' ArgumentOutOfRangeException here.
            NumericUpDown25.Value = m
            NumericUpDown25.Update()

            ' Settings 112 and 114 fill ComboBox16 and ComboBox17. After two checkbox reads, 116
            ' and 118 fill ComboBox18 and ComboBox19. All four use the same 60/150/255 table.
            write("#" & "1" & Chr(13) & 112 & Chr(13))
            m = Val(rx)
            Select Case m
                Case 60
                    ComboBox16.SelectedIndex = 0
                Case 150
                    ComboBox16.SelectedIndex = 1
                Case 255
                    ComboBox16.SelectedIndex = 2
            End Select
            ComboBox16.Update()

            write("#" & "1" & Chr(13) & 114 & Chr(13))
            m = Val(rx)
            Select Case m
                Case 60
                    ComboBox17.SelectedIndex = 0
                Case 150
                    ComboBox17.SelectedIndex = 1
                Case 255
                    ComboBox17.SelectedIndex = 2
            End Select
            ComboBox17.Update()

            ' Setting 576 drives CheckBox52 and 544 drives CheckBox49. Both use the exact-1 rule,
            ' so anything but 1 clears the box.
            write("#" & "1" & Chr(13) & 576 & Chr(13))
            m = Val(rx)
            If m = 1 Then
                CheckBox52.Checked = True
            Else
                CheckBox52.Checked = False
            End If
            CheckBox52.Update()

            write("#" & "1" & Chr(13) & 544 & Chr(13))
            m = Val(rx)
            If m = 1 Then
                CheckBox49.Checked = True
            Else
                CheckBox49.Checked = False
            End If
            CheckBox49.Update()

            write("#" & "1" & Chr(13) & 116 & Chr(13))
            m = Val(rx)
            Select Case m
                Case 60
                    ComboBox18.SelectedIndex = 0
                Case 150
                    ComboBox18.SelectedIndex = 1
                Case 255
                    ComboBox18.SelectedIndex = 2
            End Select
            ComboBox18.Update()

            write("#" & "1" & Chr(13) & 118 & Chr(13))
            m = Val(rx)
            Select Case m
                Case 60
                    ComboBox19.SelectedIndex = 0
                Case 150
                    ComboBox19.SelectedIndex = 1
                Case 255
                    ComboBox19.SelectedIndex = 2
            End Select
            ComboBox19.Update()

            ' Setting 540 is written straight into NumericUpDown28 here without an Update call. It
            ' is read again further down for the same control, and that later value is the one the
            ' control keeps.
            write("#" & "1" & Chr(13) & 540 & Chr(13))
            NumericUpDown28.Value = Val(rx)


            write("#" & "1" & Chr(13) & 1650 & Chr(13))
            NumericUpDown42.Value = Val(rx)
            NumericUpDown42.Refresh()

            ' Setting 1650 picks the names file. 0 reads MIREREX.ini and any other value reads
            ' MIREREX2.ini. The choice goes through NumericUpDown42, so the control must accept
            ' the reply first.
            If NumericUpDown42.Value = 0 Then
                Dim custom_name As IniFile
                ' The path is built from the application's folder, so MIREREX.ini has to sit next
                ' to the executable. Every key falls back to "no data", and that fallback then
                ' becomes the name shown on the labels.
                custom_name = New IniFile(My.Application.Info.DirectoryPath & "\MIREREX.ini")

                ' Val of the fallback text "no data" is 0, so a missing Enable_tcrit key leaves
                ' enable_tcrit at 0.
                strData = custom_name.GetString("Settings", "Enable_tcrit", "no data")
                enable_tcrit = Val(strData)

                ' liquid1 to liquid7 name channels 1 to 7. TextBox12 is used only to carry each
                ' name to its labels, so it ends up holding liquid7.
                strData = custom_name.GetString("Settings", "liquid1", "no data")
                ' Each liquid key fills the Name of one checkbox and the Text of four labels, all
                ' copied from TextBox12. For liquid1 these are CheckBox6 with Label159, Label247,
                ' Label311 and Label288.
                Label159.Text = strData
                TextBox12.Text = strData
                TextBox12.Update()
                ' This sets the checkbox's Name, not its Text, so no caption on the form changes
                ' here.
                CheckBox6.Name = TextBox12.Text
                CheckBox6.Update()
                Label247.Text = TextBox12.Text
                Label247.Update()
                Label311.Text = TextBox12.Text
                Label311.Update()
                Label159.Text = TextBox12.Text
                Label159.Update()
                Label288.Text = TextBox12.Text
                Label288.Update()

                ' liquid2 goes to CheckBox8 and to Label160, Label312, Label246 and Label291.
                strData = custom_name.GetString("Settings", "liquid2", "no data")
                Label160.Text = strData
                TextBox12.Text = strData
                TextBox12.Update()
                CheckBox8.Name = TextBox12.Text
                CheckBox8.Update()

                Label312.Text = TextBox12.Text
                Label312.Update()
                Label246.Text = TextBox12.Text
                Label246.Update()
                Label160.Text = TextBox12.Text
                Label160.Update()
                Label291.Text = TextBox12.Text
                Label291.Update()

                ' liquid3 to liquid7 follow the same pattern. liquid3 goes to CheckBox38 and
                ' Label161, 313, 245 and 287. liquid4 goes to CheckBox39 and Label162, 314, 244
                ' and 289. liquid5 goes to CheckBox40 and Label163, 315, 243 and 290. liquid6 goes
                ' to CheckBox124 and Label352, 380, 370 and 377. liquid7 goes to CheckBox123 and
                ' Label347, 379, 369 and 375.
                strData = custom_name.GetString("Settings", "liquid3", "no data")
                Label161.Text = strData
                TextBox12.Text = strData
                TextBox12.Update()
                CheckBox38.Name = TextBox12.Text
                CheckBox38.Update()

                Label313.Text = TextBox12.Text
                Label313.Update()
                Label245.Text = TextBox12.Text
                Label245.Update()
                Label161.Text = TextBox12.Text
                Label161.Update()
                Label287.Text = TextBox12.Text
                Label287.Update()

                strData = custom_name.GetString("Settings", "liquid4", "no data")
                Label162.Text = strData
                TextBox12.Text = strData
                TextBox12.Update()
                CheckBox39.Name = TextBox12.Text
                CheckBox39.Update()

                Label314.Text = TextBox12.Text
                Label314.Update()
                Label244.Text = TextBox12.Text
                Label244.Update()
                Label162.Text = TextBox12.Text
                Label162.Update()
                Label289.Text = TextBox12.Text
                Label289.Update()

                strData = custom_name.GetString("Settings", "liquid5", "no data")
                Label163.Text = strData
                TextBox12.Text = strData
                TextBox12.Update()
                CheckBox40.Name = TextBox12.Text
                CheckBox40.Update()

                Label315.Text = TextBox12.Text
                Label315.Update()
                Label243.Text = TextBox12.Text
                Label243.Update()
                Label163.Text = TextBox12.Text
                Label163.Update()
                Label290.Text = TextBox12.Text
                Label290.Update()

                strData = custom_name.GetString("Settings", "liquid6", "no data")
                Label352.Text = strData
                TextBox12.Text = strData
                TextBox12.Update()
                CheckBox124.Name = TextBox12.Text
                CheckBox124.Update()

                Label380.Text = TextBox12.Text
                Label380.Update()
                Label370.Text = TextBox12.Text
                Label370.Update()
                Label352.Text = TextBox12.Text
                Label352.Update()
                Label377.Text = TextBox12.Text
                Label377.Update()

                strData = custom_name.GetString("Settings", "liquid7", "no data")
                Label347.Text = strData
                TextBox12.Text = strData
                TextBox12.Update()
                CheckBox123.Name = TextBox12.Text
                CheckBox123.Update()

                Label379.Text = TextBox12.Text
                Label379.Update()
                Label369.Text = TextBox12.Text
                Label369.Update()
                Label347.Text = TextBox12.Text
                Label347.Update()
                Label375.Text = TextBox12.Text
                Label375.Update()

            Else


                Dim custom_name As IniFile
                ' This branch repeats the MIREREX.ini branch key for key and control for control,
                ' reading MIREREX2.ini from the same folder. Any change to which label receives
                ' which name has to be made in both branches.
                custom_name = New IniFile(My.Application.Info.DirectoryPath & "\MIREREX2.ini")

                strData = custom_name.GetString("Settings", "Enable_tcrit", "no data")
                enable_tcrit = Val(strData)

                strData = custom_name.GetString("Settings", "liquid1", "no data")
                Label159.Text = strData
                TextBox12.Text = strData
                TextBox12.Update()
                CheckBox6.Name = TextBox12.Text

                CheckBox6.Update()
                Label247.Text = TextBox12.Text
                Label247.Update()
                Label311.Text = TextBox12.Text
                Label311.Update()
                Label159.Text = TextBox12.Text
                Label159.Update()
                Label288.Text = TextBox12.Text
                Label288.Update()

                strData = custom_name.GetString("Settings", "liquid2", "no data")
                Label160.Text = strData
                TextBox12.Text = strData
                TextBox12.Update()
                CheckBox8.Name = TextBox12.Text
                CheckBox8.Update()

                Label312.Text = TextBox12.Text
                Label312.Update()
                Label246.Text = TextBox12.Text
                Label246.Update()
                Label160.Text = TextBox12.Text
                Label160.Update()
                Label291.Text = TextBox12.Text
                Label291.Update()

                strData = custom_name.GetString("Settings", "liquid3", "no data")
                Label161.Text = strData
                TextBox12.Text = strData
                TextBox12.Update()
                CheckBox38.Name = TextBox12.Text

                CheckBox38.Update()
                Label313.Text = TextBox12.Text
                Label313.Update()
                Label245.Text = TextBox12.Text
                Label245.Update()
                Label161.Text = TextBox12.Text
                Label161.Update()
                Label287.Text = TextBox12.Text
                Label287.Update()

                strData = custom_name.GetString("Settings", "liquid4", "no data")
                Label162.Text = strData
                TextBox12.Text = strData
                TextBox12.Update()
                CheckBox39.Name = TextBox12.Text

                CheckBox39.Update()
                Label314.Text = TextBox12.Text
                Label314.Update()
                Label244.Text = TextBox12.Text
                Label244.Update()
                Label162.Text = TextBox12.Text
                Label162.Update()
                Label289.Text = TextBox12.Text
                Label289.Update()

                strData = custom_name.GetString("Settings", "liquid5", "no data")
                Label163.Text = strData
                TextBox12.Text = strData
                TextBox12.Update()
                CheckBox40.Name = TextBox12.Text

                CheckBox40.Update()
                Label315.Text = TextBox12.Text
                Label315.Update()
                Label243.Text = TextBox12.Text
                Label243.Update()
                Label163.Text = TextBox12.Text
                Label163.Update()
                Label290.Text = TextBox12.Text
                Label290.Update()

                strData = custom_name.GetString("Settings", "liquid6", "no data")
                Label352.Text = strData
                TextBox12.Text = strData
                TextBox12.Update()
                CheckBox124.Name = TextBox12.Text

                CheckBox124.Update()
                Label380.Text = TextBox12.Text
                Label380.Update()
                Label370.Text = TextBox12.Text
                Label370.Update()
                Label352.Text = TextBox12.Text
                Label352.Update()
                Label377.Text = TextBox12.Text
                Label377.Update()

                strData = custom_name.GetString("Settings", "liquid7", "no data")
                Label347.Text = strData
                TextBox12.Text = strData
                TextBox12.Update()
                CheckBox123.Name = TextBox12.Text

                CheckBox123.Update()
                Label379.Text = TextBox12.Text
                Label379.Update()
                Label369.Text = TextBox12.Text
                Label369.Update()
                Label347.Text = TextBox12.Text
                Label347.Update()
                Label375.Text = TextBox12.Text
                Label375.Update()

            End If

            write("#" & "1" & Chr(13) & 1720 & Chr(13))

            temp = Val(rx)
            ' Reply in hundredths: 2350 gives "23.5". temp and t7 are Strings, and the comparison
            ' below converts t7 back to a number.
            t7 = temp / 100
            ' Negative values are shown as 0.
            If t7 < 0 Then
                ' Assigning 0 stores the text "0", so a negative setting is shown as 0 rather than
                ' with a minus sign whenever its flag is on.
                t7 = 0
            End If

            write("#" & "1" & Chr(13) & 580 & Chr(13))

            ' temp2 is a String as well, and the test temp2 = 1 turns it back into a number. A
            ' reply such as 1.0, stored by Val as "1", also counts as on.
            temp2 = Val(rx)

            ' The value of setting 1720 is shown only when flag 580 is 1. Any other flag value,
            ' including 0 from an unreadable reply, shows OFF. The same pattern follows for the
            ' pairs 1722/582, 1724/584, 1726/586, 1728/588, 1750/1896 and 1752/1898.
            If temp2 = 1 Then
                Label283.Text = t7
                Label283.Update()
            Else
                Label283.Text = "OFF"
                Label283.Update()
            End If


            write("#" & "1" & Chr(13) & 1722 & Chr(13))

            temp = Val(rx)
            t7 = temp / 100
            If t7 < 0 Then
                t7 = 0
            End If

            write("#" & "1" & Chr(13) & 582 & Chr(13))

            temp2 = Val(rx)

            If temp2 = 1 Then
                Label286.Text = t7
                Label286.Update()
            Else
                Label286.Text = "OFF"
                Label286.Update()
            End If

            write("#" & "1" & Chr(13) & 1724 & Chr(13))

            temp = Val(rx)
            t7 = temp / 100
            If t7 < 0 Then
                t7 = 0
            End If

            write("#" & "1" & Chr(13) & 584 & Chr(13))

            temp2 = Val(rx)

            If temp2 = 1 Then
                Label282.Text = t7
                Label282.Update()
            Else
                Label282.Text = "OFF"
                Label282.Update()
            End If

            write("#" & "1" & Chr(13) & 1726 & Chr(13))

            temp = Val(rx)
            t7 = temp / 100
            If t7 < 0 Then
                t7 = 0
            End If

            write("#" & "1" & Chr(13) & 586 & Chr(13))

            temp2 = Val(rx)

            If temp2 = 1 Then
                Label284.Text = t7
                Label284.Update()
            Else
                Label284.Text = "OFF"
                Label284.Update()
            End If

            write("#" & "1" & Chr(13) & 1728 & Chr(13))

            temp = Val(rx)
            t7 = temp / 100
            If t7 < 0 Then
                t7 = 0
            End If

            write("#" & "1" & Chr(13) & 588 & Chr(13))
            temp2 = Val(rx)

            If temp2 = 1 Then
                Label285.Text = t7
                Label285.Update()

            Else
                Label285.Text = "OFF"
                Label285.Update()
            End If


            ' Besides driving these two labels, flags 1896 and 1898 are read again later, inside
            ' the schedule block, and mapped onto ComboBox53 and ComboBox52.
            write("#" & "1" & Chr(13) & 1750 & Chr(13))

            temp = Val(rx)
            t7 = temp / 100
            If t7 < 0 Then
                t7 = 0
            End If

            write("#" & "1" & Chr(13) & 1896 & Chr(13))
            temp2 = Val(rx)
            If temp2 = 1 Then
                Label351.Text = t7
                Label351.Update()
            Else
                Label351.Text = "OFF"
                Label351.Update()
            End If

            write("#" & "1" & Chr(13) & 1752 & Chr(13))

            temp = Val(rx)
            t7 = temp / 100
            If t7 < 0 Then
                t7 = 0
            End If

            write("#" & "1" & Chr(13) & 1898 & Chr(13))
            temp2 = Val(rx)
            If temp2 = 1 Then
                Label345.Text = t7
                Label345.Update()
            Else
                Label345.Text = "OFF"
                Label345.Update()
            End If

            ' Setting 98 drives CheckBox45. Just below, 550 drives CheckBox47 and 138 drives
            ' CheckBox44, each checked only for a reply of exactly 1.
            write("#" & "1" & Chr(13) & 98 & Chr(13))
            m = Val(rx)
            If m = 1 Then
                CheckBox45.Checked = True
            Else
                CheckBox45.Checked = False
            End If
            CheckBox45.Update()

            ' Setting 128 is read again here, and this later value is the one left in
            ' NumericUpDown25.
            write("#" & "1" & Chr(13) & 128 & Chr(13))
            m = Val(rx)
            NumericUpDown25.Value = m

            NumericUpDown25.Update()

            write("#" & "1" & Chr(13) & 550 & Chr(13))
            m = Val(rx)
            If m = 1 Then
                CheckBox47.Checked = True
            Else
                CheckBox47.Checked = False
            End If
            CheckBox47.Update()

            write("#" & "1" & Chr(13) & 138 & Chr(13))
            m = Val(rx)
            If m = 1 Then
                CheckBox44.Checked = True
            Else
                CheckBox44.Checked = False
            End If
            CheckBox44.Update()

            write("#" & "1" & Chr(13) & 500 & Chr(13))

            ' Unlike the If tests around it, this Select maps only 0 and 1. Any other reply leaves
            ' CheckBox1 in its earlier state instead of clearing it. CInt rounds first, so 0.5
            ' counts as 0 and 1.5 becomes 2.
            Select Case CInt(Val(rx))
                Case 0
                    CheckBox1.Checked = False
                    CheckBox1.Update()
                Case 1
                    CheckBox1.Checked = True
                    CheckBox1.Update()

            End Select

            write("#" & "1" & Chr(13) & 136 & Chr(13))
            m = Val(rx)
            If m = 1 Then
                CheckBox42.Checked = True
                CheckBox42.Update()
            Else
                CheckBox42.Checked = False
                CheckBox42.Update()
            End If

            write("#" & "1" & Chr(13) & 126 & Chr(13))
            m = Val(rx)
            ' The raw reply of setting 126 becomes the trackbar position directly. This code
            ' applies no scaling and no range check before the assignment.
            VTrackBar2.Value = m
            VTrackBar2.Update()

            write("#" & "1" & Chr(13) & 542 & Chr(13))
            m = Val(rx)
            If m = 1 Then
                CheckBox48.Checked = True
                CheckBox48.Update()
            Else
                CheckBox48.Checked = False
                CheckBox48.Update()
            End If

            write("#" & "1" & Chr(13) & 540 & Chr(13))
            m = Val(rx)
            NumericUpDown28.Value = m
            NumericUpDown28.Update()
            ' The tabs and buttons become usable once the settings up to here have been read.
            TabPage2.Enabled = True
            TabPage3.Enabled = True
            TabPage8.Enabled = True
            Button25.Enabled = True
            Button59.Enabled = True
            Button78.Enabled = True


            write("#" & "1" & Chr(13) & 570 & Chr(13))
            m = Val(rx)
            ' The reply is used directly as the list index. SelectedIndex throws for any value of
            ' the item count or more, or below -1, so the device value must match ComboBox32's
            ' item positions.
            ComboBox32.SelectedIndex = m
            ComboBox32.Update()

            write("#" & "1" & Chr(13) & 572 & Chr(13))
            t = Val(rx)
            ' convert_int_time leaves its result in the shared str_time. Each picker must be
            ' assigned right after its own convert_int_time call, before the next call overwrites
            ' str_time.
            convert_int_time(t)
            DateTimePicker11.Text = str_time
            DateTimePicker11.Update()

            write("#" & "1" & Chr(13) & 574 & Chr(13))
            t = Val(rx)
            convert_int_time(t)
            DateTimePicker29.Text = str_time
            DateTimePicker29.Update()

            ' Setting 1700 fills DateTimePicker35 and 1702 fills DateTimePicker34, so here the
            ' picker numbers run opposite to the setting numbers. 572 and 574 above go to
            ' DateTimePicker11 and DateTimePicker29.
            write("#" & "1" & Chr(13) & 1700 & Chr(13))
            t = Val(rx)
            convert_int_time(t)
            DateTimePicker35.Text = str_time
            DateTimePicker35.Update()

            write("#" & "1" & Chr(13) & 1702 & Chr(13))
            t = Val(rx)

            convert_int_time(t)
            DateTimePicker34.Text = str_time
            DateTimePicker34.Update()

            ' Both unit branches scale settings 546 and 548 the same way: a reply of 255 gives
            ' 25.5, formatted as "25.50" before it is passed to the control.
            Select Case ComboBox31.SelectedIndex
                ' Index 0 and index 1 read the same two settings with the same scaling. When
                ' ComboBox31 has no selection, neither case runs, and NumericUpDown26 and
                ' NumericUpDown27 keep their previous values. The values reach the controls as
                ' text such as "25.50", which is converted to Decimal.
                Case 0
                    write("#" & "1" & Chr(13) & 546 & Chr(13))
                    HH = Val(rx)
                    HH = HH / 10

                    NumericUpDown26.Value = FormatNumber(HH, 2)

                    write("#" & "1" & Chr(13) & 548 & Chr(13))
                    LL = Val(rx)
                    LL = LL / 10

                    NumericUpDown27.Value = FormatNumber(LL, 2)

                Case 1

                    write("#" & "1" & Chr(13) & 546 & Chr(13))
                    H = Val(rx)
                    H = H / 10
                    NumericUpDown26.Value = FormatNumber(H, 2)
                    write("#" & "1" & Chr(13) & 548 & Chr(13))
                    L = Val(rx)
                    L = L / 10
                    NumericUpDown27.Value = FormatNumber(L, 2)

            End Select

            ' In the built-in language RTB1 is set back to the reading message. With Customlan 1
            ' the text is only fetched into strData, and RTB1 is left as it is at this point.
            If Customlan = 1 Then
                SS = New IniFile(My.Application.Info.DirectoryPath & "\custom.ini")
                strData = SS.GetString("Info", "Readingsettings", "no data")
            Else
                RTB1.Text = "Reading settings from doser. Please wait..."
            End If

            write("#" & "1" & Chr(13) & 930 & Chr(13))
            st = Val(rx)

            ' Setting 930 is inverted: 0 selects position 1 and 1 selects position 0. It is read
            ' again at 1225 and 2466, and the last read decides the selection.
            Select Case st
                Case 0
                    ComboBox43.SelectedIndex = 1
                Case 1
                    ComboBox43.SelectedIndex = 0
            End Select

            ' Setting 1824 drives CheckBox102, checked only for a reply of exactly 1.
            write("#" & "1" & Chr(13) & 1824 & Chr(13))
            t = Val(rx)
            If t = 1 Then
                CheckBox102.Checked = True
            Else
                CheckBox102.Checked = False
            End If

            CheckBox102.Update()


            write("#" & "1" & Chr(13) & 1756 & Chr(13))
            temp = Val(rx)
            ' Setting 1756 goes unscaled into NumericUpDown44. Because temp is a String, the
            ' Double reply passes through text before the control converts it to Decimal. It is
            ' read twice more later, and the last read stays.
            NumericUpDown44.Value = temp
            NumericUpDown44.Update()


            write("#" & "1" & Chr(13) & 1822 & Chr(13))
            str4 = Val(rx)

            ' Codes 0 to 6 map to the same index, so this Select acts like SelectedIndex = reply
            ' for 0 to 6. Unlike the direct assignment used for ComboBox32, a reply outside that
            ' range, or a fraction, cannot throw here; it just leaves the selection unchanged.
            Select Case str4
                Case 0
                    ComboBox45.SelectedIndex = 0
                Case 1
                    ComboBox45.SelectedIndex = 1
                Case 2
                    ComboBox45.SelectedIndex = 2
                Case 3
                    ComboBox45.SelectedIndex = 3
                Case 4
                    ComboBox45.SelectedIndex = 4
                Case 5
                    ComboBox45.SelectedIndex = 5
                Case 6
                    ComboBox45.SelectedIndex = 6
            End Select

            write("#" & "1" & Chr(13) & 650 & Chr(13))
            t = Val(rx)

            ' Any value other than 1, including 0 from an unreadable reply, shows No. Settings
            ' 652, 654 and 656 follow the same rule for Label272, Label274 and Label276.
            If Customlan = 1 Then
                ' custom.ini is opened afresh for each of the four Yes/No labels, and both the Yes
                ' text and the No text are fetched every time. Only the one that matches t is put
                ' into the label.
                SS = New IniFile(My.Application.Info.DirectoryPath & "\custom.ini")
                strData = SS.GetString("Info", "Yes", "no data")
                If t = 1 Then
                    Label270.Text = strData
                End If

                strData = SS.GetString("Info", "No", "no data")
                If Not (t = 1) Then
                    Label270.Text = strData

                End If

            Else
                ' Between them the two Ifs cover every value of t, and exactly one of them runs.
                ' Label270 therefore always shows Yes or No once this block is done.
                If t = 1 Then
                    Label270.Text = "Yes"
                End If

                If Not (t = 1) Then

                    Label270.Text = "No"

                End If

            End If

            Label270.Update()

            ' Setting 652 feeds Label272, 654 feeds Label274 and 656 feeds Label276, each with the
            ' same Yes/No rule.
            write("#" & "1" & Chr(13) & 652 & Chr(13))
            t = Val(rx)

            If Customlan = 1 Then
                SS = New IniFile(My.Application.Info.DirectoryPath & "\custom.ini")
                strData = SS.GetString("Info", "Yes", "no data")
                If t = 1 Then
                    Label272.Text = strData
                End If

                strData = SS.GetString("Info", "No", "no data")
                If Not (t = 1) Then
                    Label272.Text = strData

                End If

            Else
                If t = 1 Then
                    Label272.Text = "Yes"
                End If
                If Not (t = 1) Then
                    Label272.Text = "No"
                End If

            End If

            Label272.Update()

            write("#" & "1" & Chr(13) & 654 & Chr(13))
            t = Val(rx)

            If Customlan = 1 Then
                SS = New IniFile(My.Application.Info.DirectoryPath & "\custom.ini")
                strData = SS.GetString("Info", "Yes", "no data")
                If t = 1 Then
                    Label274.Text = strData
                End If

                strData = SS.GetString("Info", "No", "no data")
                If Not (t = 1) Then
                    Label274.Text = strData

                End If

            Else
                If t = 1 Then
                    Label274.Text = "Yes"
                End If

                If Not (t = 1) Then

                    Label274.Text = "No"

                End If

            End If

            Label274.Update()
            write("#" & "1" & Chr(13) & 656 & Chr(13))
            t = Val(rx)

            If Customlan = 1 Then
                SS = New IniFile(My.Application.Info.DirectoryPath & "\custom.ini")
                strData = SS.GetString("Info", "Yes", "no data")
                If t = 1 Then
                    Label276.Text = strData
                End If

                strData = SS.GetString("Info", "No", "no data")
                If Not (t = 1) Then
                    Label276.Text = strData
                End If

            Else
                If t = 1 Then
                    Label276.Text = "Yes"
                End If

                If Not (t = 1) Then

                    Label276.Text = "No"

                End If

            End If
            Label276.Update()

            write("#" & "1" & Chr(13) & 1908 & Chr(13))
            temp = Val(rx)
            ' temp holds the reply as text. The division turns it into a number and stores the
            ' result as text again, and the zero test below converts that text back to compare it
            ' with 0.
            temp = temp / 100
            ' A zero reply is shown as 0.01 rather than 0. A reply of 250 gives 2.5.
            If temp = 0 Then temp = 0.01
            ' Setting 1908 is the same value that is later shown as channel 6's dose in Label368.
            ' Here it keeps its hundredths, while the Integer dose there is rounded to a whole
            ' number: a reply of 250 shows 2.5 here and 2 there.
            NumericUpDown57.Value = temp
            NumericUpDown57.Update()

            ' Setting 1910 reaches NumericUpDown56 in the same way. It is the value later shown,
            ' rounded, as channel 7's dose in Label366.
            write("#" & "1" & Chr(13) & 1910 & Chr(13))
            temp = Val(rx)
            temp = temp / 100
            If temp = 0 Then temp = 0.01
            NumericUpDown56.Value = temp
            NumericUpDown56.Update()

            write("#" & "1" & Chr(13) & 1904 & Chr(13))
            temp1 = Val(rx)
            ' Device codes 1, 2, 4, 6, 12, 24, 5 and 11 map to list positions 0 to 7 in that
            ' order, so 5 and 11 sit after 24. The item order in ComboBox55 and ComboBox54 must
            ' follow this mapping. Codes outside it leave the selection unchanged.
            Select Case temp1
                Case 1
                    ComboBox55.SelectedIndex = 0
                Case 2
                    ComboBox55.SelectedIndex = 1
                Case 4
                    ComboBox55.SelectedIndex = 2
                Case 6
                    ComboBox55.SelectedIndex = 3
                Case 12
                    ComboBox55.SelectedIndex = 4
                Case 24
                    ComboBox55.SelectedIndex = 5
                Case 5
                    ComboBox55.SelectedIndex = 6
                Case 11
                    ComboBox55.SelectedIndex = 7
            End Select
            ComboBox55.Update()

            write("#" & "1" & Chr(13) & 1906 & Chr(13))
            temp1 = Val(rx)
            Select Case temp1
                Case 1
                    ComboBox54.SelectedIndex = 0
                Case 2
                    ComboBox54.SelectedIndex = 1
                Case 4
                    ComboBox54.SelectedIndex = 2
                Case 6
                    ComboBox54.SelectedIndex = 3
                Case 12
                    ComboBox54.SelectedIndex = 4
                Case 24
                    ComboBox54.SelectedIndex = 5
                Case 5
                    ComboBox54.SelectedIndex = 6
                Case 11
                    ComboBox54.SelectedIndex = 7
            End Select

            ComboBox54.Update()

            ' Setting 1100 fills DateTimePicker39 and 1150 fills DateTimePicker38. Both pickers
            ' are already filled here but are enabled only inside the port check below.
            write("#" & "1" & Chr(13) & 1100 & Chr(13))
            t = Val(rx)

            convert_int_time(t)
            DateTimePicker39.Text = str_time
            DateTimePicker39.Update()

            write("#" & "1" & Chr(13) & 1150 & Chr(13))
            t = Val(rx)
            convert_int_time(t)
            DateTimePicker38.Text = str_time
            DateTimePicker38.Update()


            ' The port is checked again before the schedule controls are enabled and filled. If it
            ' has closed, they are not enabled, and in the built-in language "Connect first!" is
            ' shown.
            If SerialPort1.IsOpen Then

                ' These NumericUpDowns, combo boxes and pickers are enabled only inside this
                ' check. If the port has closed by now, each keeps the Enabled state it already
                ' had, even though several of them were filled above.
                NumericUpDown2.Enabled = True
                NumericUpDown3.Enabled = True
                NumericUpDown7.Enabled = True
                NumericUpDown23.Enabled = True
                NumericUpDown24.Enabled = True
                NumericUpDown56.Enabled = True
                NumericUpDown57.Enabled = True

                ComboBox8.Enabled = True
                ComboBox9.Enabled = True
                ComboBox10.Enabled = True
                ComboBox11.Enabled = True
                ComboBox12.Enabled = True
                ComboBox55.Enabled = True
                ComboBox54.Enabled = True

                DateTimePicker8.Enabled = True
                DateTimePicker9.Enabled = True
                DateTimePicker12.Enabled = True
                DateTimePicker13.Enabled = True
                DateTimePicker24.Enabled = True
                DateTimePicker39.Enabled = True
                DateTimePicker38.Enabled = True

                write("#" & "1" & Chr(13) & 200 & Chr(13))
                t = Val(rx)
                convert_int_time(t)

                ' Settings 150 to 158 are the same doses that are read again near the end for the
                ' channel labels. Here temp is a String and keeps the fraction, so a 150 reply of
                ' 125 gives 12.5 in NumericUpDown2, while the Integer dose later shows 12 in
                ' Label144.
                write("#" & "1" & Chr(13) & 150 & Chr(13))
                temp = Val(rx)
                temp = temp / 10
                ' Channel 1's dose (setting 150) is in tenths, with 0.1 used for a zero reply.
                ' Channels 2 to 5 (152 to 158) are in hundredths with 0.01.
                If temp = 0 Then temp = 0.1
                NumericUpDown2.Value = temp
                NumericUpDown2.Update()

                write("#" & "1" & Chr(13) & 152 & Chr(13))
                temp = Val(rx)
                temp = temp / 100
                If temp = 0 Then temp = 0.01
                NumericUpDown3.Value = temp
                NumericUpDown3.Update()

                write("#" & "1" & Chr(13) & 154 & Chr(13))
                temp = Val(rx)
                temp = temp / 100
                If temp = 0 Then temp = 0.01
                NumericUpDown7.Value = temp
                NumericUpDown7.Update()

                write("#" & "1" & Chr(13) & 156 & Chr(13))
                temp = Val(rx)
                temp = temp / 100
                If temp = 0 Then temp = 0.01
                NumericUpDown23.Value = temp
                NumericUpDown23.Update()

                write("#" & "1" & Chr(13) & 158 & Chr(13))
                temp = Val(rx)
                temp = temp / 100
                If temp = 0 Then temp = 0.01
                NumericUpDown24.Value = temp
                NumericUpDown24.Update()

                ' Settings 160 to 168 fill ComboBox8 to ComboBox12 through the code table used for
                ' ComboBox55. A code that has no case in a given box, such as 11, or 144 for
                ' ComboBox9 to ComboBox12, leaves that box's selection unchanged.
                write("#" & "1" & Chr(13) & 160 & Chr(13))
                temp1 = Val(rx)
                Select Case temp1
                    Case 1
                        ComboBox8.SelectedIndex = 0

                    Case 2
                        ComboBox8.SelectedIndex = 1

                    Case 4
                        ComboBox8.SelectedIndex = 2

                    Case 6
                        ComboBox8.SelectedIndex = 3

                    Case 12
                        ComboBox8.SelectedIndex = 4

                    Case 24
                        ComboBox8.SelectedIndex = 5

                    Case 5
                        ComboBox8.SelectedIndex = 6

                    ' ComboBox8 has code 144 at position 7, where ComboBox55 and ComboBox54 use
                    ' 11. ComboBox9 to ComboBox12 stop at position 6.
                    Case 144
                        ComboBox8.SelectedIndex = 7

                End Select

                ComboBox8.Update()

                write("#" & "1" & Chr(13) & 162 & Chr(13))
                temp1 = Val(rx)
                Select Case temp1
                    Case 1
                        ComboBox9.SelectedIndex = 0
                    Case 2
                        ComboBox9.SelectedIndex = 1
                    Case 4
                        ComboBox9.SelectedIndex = 2
                    Case 6
                        ComboBox9.SelectedIndex = 3
                    Case 12
                        ComboBox9.SelectedIndex = 4
                    Case 24
                        ComboBox9.SelectedIndex = 5
                    Case 5
                        ComboBox9.SelectedIndex = 6
                End Select
                ComboBox9.Update()
                write("#" & "1" & Chr(13) & 164 & Chr(13))
                temp1 = Val(rx)
                Select Case temp1
                    Case 1
                        ComboBox10.SelectedIndex = 0
                    Case 2
                        ComboBox10.SelectedIndex = 1
                    Case 4
                        ComboBox10.SelectedIndex = 2
                    Case 6
                        ComboBox10.SelectedIndex = 3
                    Case 12
                        ComboBox10.SelectedIndex = 4
                    Case 24
                        ComboBox10.SelectedIndex = 5
                    Case 5
                        ComboBox10.SelectedIndex = 6
                End Select
                ComboBox10.Update()
                write("#" & "1" & Chr(13) & 166 & Chr(13))
                temp1 = Val(rx)
                Select Case temp1
                    Case 1
                        ComboBox11.SelectedIndex = 0
                    Case 2
                        ComboBox11.SelectedIndex = 1
                    Case 4
                        ComboBox11.SelectedIndex = 2
                    Case 6
                        ComboBox11.SelectedIndex = 3
                    Case 12
                        ComboBox11.SelectedIndex = 4
                    Case 24
                        ComboBox11.SelectedIndex = 5
                    Case 5
                        ComboBox11.SelectedIndex = 6
                End Select
                ComboBox11.Update()
                write("#" & "1" & Chr(13) & 168 & Chr(13))
                temp1 = Val(rx)
                Select Case temp1
                    Case 1
                        ComboBox12.SelectedIndex = 0
                    Case 2
                        ComboBox12.SelectedIndex = 1
                    Case 4
                        ComboBox12.SelectedIndex = 2
                    Case 6
                        ComboBox12.SelectedIndex = 3
                    Case 12
                        ComboBox12.SelectedIndex = 4
                    Case 24
                        ComboBox12.SelectedIndex = 5
                    Case 5
                        ComboBox12.SelectedIndex = 6
                End Select

                ComboBox12.Update()

                write("#" & "1" & Chr(13) & 930 & Chr(13))
                str3 = Val(rx)

                Select Case str3
                    Case 0
                        ComboBox43.SelectedIndex = 1
                    Case 1
                        ComboBox43.SelectedIndex = 0


                End Select


                ' Settings 1756 and 1822 repeat reads made earlier, and both are read a third time
                ' after the gauges. Each read overwrites the value the previous one put into the
                ' control.
                write("#" & "1" & Chr(13) & 1756 & Chr(13))
                temp = Val(rx)
                NumericUpDown44.Value = temp
                NumericUpDown44.Update()

                ' Settings 1756 and 1984 are passed to the controls unscaled.
                write("#" & "1" & Chr(13) & 1984 & Chr(13))
                temp = Val(rx)
                NumericUpDown66.Value = temp
                NumericUpDown66.Update()

                write("#" & "1" & Chr(13) & 1822 & Chr(13))
                str4 = Val(rx)

                Select Case str4
                    Case 0
                        ComboBox45.SelectedIndex = 0
                    Case 1
                        ComboBox45.SelectedIndex = 1
                    Case 2
                        ComboBox45.SelectedIndex = 2
                    Case 3
                        ComboBox45.SelectedIndex = 3
                    Case 4
                        ComboBox45.SelectedIndex = 4
                    Case 5
                        ComboBox45.SelectedIndex = 5
                    Case 6
                        ComboBox45.SelectedIndex = 6

                End Select


                ' Settings 200, 250, 300, 350 and 400 fill DateTimePicker8, 9, 12, 13 and 24 in
                ' that order. There is one convert_int_time call per picker, and each picker is
                ' assigned right after its own call.
                write("#" & "1" & Chr(13) & 200 & Chr(13))

                t = Val(rx)

                convert_int_time(t)
                DateTimePicker8.Text = str_time
                DateTimePicker8.Update()

                write("#" & "1" & Chr(13) & 250 & Chr(13))

                temp1 = Val(rx)
                ' temp1 is Integer like t, so the reply reaches convert_int_time already rounded
                ' to a whole number.
                convert_int_time(temp1)
                DateTimePicker9.Text = str_time
                DateTimePicker9.Update()


                write("#" & "1" & Chr(13) & 300 & Chr(13))

                temp1 = Val(rx)

                convert_int_time(temp1)
                DateTimePicker12.Text = str_time
                DateTimePicker12.Update()

                write("#" & "1" & Chr(13) & 350 & Chr(13))

                temp1 = Val(rx)

                convert_int_time(temp1)
                DateTimePicker13.Text = str_time
                DateTimePicker13.Update()

                write("#" & "1" & Chr(13) & 400 & Chr(13))

                temp1 = Val(rx)

                convert_int_time(temp1)
                DateTimePicker24.Text = str_time
                DateTimePicker24.Update()

                write("#" & "1" & Chr(13) & 580 & Chr(13))

                ' The same on/off flags are mapped onto the combo boxes with position 0 for 1 and
                ' position 1 for everything else. Case Else makes any unexpected value show as
                ' position 1.
                Select Case CInt(Val(rx))
                    Case 0
                        ComboBox33.SelectedIndex = 1

                    Case 1
                        ComboBox33.SelectedIndex = 0

                    Case Else
                        ComboBox33.SelectedIndex = 1
                End Select

                write("#" & "1" & Chr(13) & 582 & Chr(13))

                Select Case CInt(Val(rx))
                    Case 0
                        ComboBox34.SelectedIndex = 1

                    Case 1
                        ComboBox34.SelectedIndex = 0

                    Case Else
                        ComboBox34.SelectedIndex = 1
                End Select

                write("#" & "1" & Chr(13) & 584 & Chr(13))

                Select Case CInt(Val(rx))
                    Case 0
                        ComboBox35.SelectedIndex = 1

                    Case 1
                        ComboBox35.SelectedIndex = 0

                    Case Else
                        ComboBox35.SelectedIndex = 1
                End Select

                write("#" & "1" & Chr(13) & 586 & Chr(13))

                Select Case CInt(Val(rx))
                    Case 0
                        ComboBox36.SelectedIndex = 1

                    Case 1
                        ComboBox36.SelectedIndex = 0

                    Case Else
                        ComboBox36.SelectedIndex = 1
                End Select

                write("#" & "1" & Chr(13) & 588 & Chr(13))

                Select Case CInt(Val(rx))
                    Case 0
                        ComboBox37.SelectedIndex = 1

                    Case 1
                        ComboBox37.SelectedIndex = 0

                    Case Else
                        ComboBox37.SelectedIndex = 1
                End Select


                write("#" & "1" & Chr(13) & 1896 & Chr(13))

                ' Flags 1896 and 1898 have no Case Else, so a value other than 0 or 1 leaves
                ' ComboBox53 or ComboBox52 unchanged.
                Select Case CInt(Val(rx))
                    Case 0
                        ComboBox53.SelectedIndex = 1

                    Case 1
                        ComboBox53.SelectedIndex = 0

                End Select

                write("#" & "1" & Chr(13) & 1898 & Chr(13))

                Select Case CInt(Val(rx))
                    Case 0
                        ComboBox52.SelectedIndex = 1

                    Case 1
                        ComboBox52.SelectedIndex = 0

                End Select

                pause(50)

            Else

                ' This branch runs only when the port closed after the first check. With Customlan
                ' 1 the Connectfirst text is only fetched into strData, and RTB1 keeps what it
                ' showed before.
                If Customlan = 1 Then
                    SS = New IniFile(My.Application.Info.DirectoryPath & "\custom.ini")
                    strData = SS.GetString("Info", "Connectfirst", "no data")
                Else
                    RTB1.Text = "Connect first!"
                End If

            End If
            ' From here on the reads sit outside the second port check. They run whether or not
            ' that check passed, and only the check at the top of the handler guards them.
            pause(5)
            write("#" & "1" & Chr(13) & 194 & Chr(13))
            t = Val(rx)
            ' Setting 194 goes unscaled into NumericUpDown69, so that control's range must cover
            ' the raw value the doser returns.
            NumericUpDown69.Value = t
            NumericUpDown69.Update()


            ' Settings 800 to 812, in steps of 2, fill CheckBox60 to CheckBox66. Only a value of
            ' exactly 1 checks a box.
            write("#" & "1" & Chr(13) & 800 & Chr(13))
            t = Val(rx)
            x1 = t
            If x1 = 1 Then
                CheckBox60.Checked = True
                CheckBox60.Update()
            Else
                CheckBox60.Checked = False
                CheckBox60.Update()
            End If

            write("#" & "1" & Chr(13) & 802 & Chr(13))
            ' t1 to t6 and x9 are Byte. A reply above 255 or below 0 raises OverflowException on
            ' this assignment, so these settings must stay within 0 to 255.
            t1 = Val(rx)
            x2 = t1
            If x2 = 1 Then
                CheckBox61.Checked = True
                CheckBox61.Update()
            Else
                CheckBox61.Checked = False
                CheckBox61.Update()
            End If

            write("#" & "1" & Chr(13) & 804 & Chr(13))
            ' t2 is Integer, not Byte, so setting 804 has no 0 to 255 limit. t2 also gives up the
            ' 1964 value it held earlier, which is no longer needed by this point.
            t2 = Val(rx)
            x3 = t2
            If x3 = 1 Then
                CheckBox62.Checked = True
                CheckBox62.Update()
            Else
                CheckBox62.Checked = False
                CheckBox62.Update()
            End If

            write("#" & "1" & Chr(13) & 806 & Chr(13))
            t3 = Val(rx)
            x4 = t3
            If x4 = 1 Then
                CheckBox63.Checked = True
                CheckBox63.Update()
            Else
                CheckBox63.Checked = False
                CheckBox63.Update()
            End If

            write("#" & "1" & Chr(13) & 808 & Chr(13))
            t4 = Val(rx)
            x5 = t4
            If x5 = 1 Then
                CheckBox64.Checked = True
                CheckBox64.Update()
            Else
                CheckBox64.Checked = False
                CheckBox64.Update()
            End If

            write("#" & "1" & Chr(13) & 810 & Chr(13))
            t5 = Val(rx)
            x6 = t5
            If x6 = 1 Then
                CheckBox65.Checked = True
                CheckBox65.Update()
            Else
                CheckBox65.Checked = False
                CheckBox65.Update()
            End If

            write("#" & "1" & Chr(13) & 812 & Chr(13))
            t6 = Val(rx)
            x7 = t6
            If x7 = 1 Then
                CheckBox66.Checked = True
                CheckBox66.Update()
            Else
                CheckBox66.Checked = False
                CheckBox66.Update()
            End If


            pause(5)


            ' Settings 1878 to 1890 map to CheckBox108, 110, 112, 113, 111, 109 and 107 in that
            ' order, and 1862 maps to CheckBox114. Keep the pairing when adding or moving a
            ' channel.
            write("#" & "1" & Chr(13) & 1878 & Chr(13))
            t = Val(rx)
            x71 = t
            If x71 = 1 Then
                CheckBox108.Checked = True
                CheckBox108.Update()
            Else
                CheckBox108.Checked = False
                CheckBox108.Update()
            End If

            write("#" & "1" & Chr(13) & 1880 & Chr(13))
            t1 = Val(rx)
            x72 = t1
            If x72 = 1 Then
                CheckBox110.Checked = True
                CheckBox110.Update()
            Else
                CheckBox110.Checked = False
                CheckBox110.Update()
            End If

            write("#" & "1" & Chr(13) & 1882 & Chr(13))
            t2 = Val(rx)
            x73 = t2
            If x73 = 1 Then
                CheckBox112.Checked = True
                CheckBox112.Update()
            Else
                CheckBox112.Checked = False
                CheckBox112.Update()
            End If

            write("#" & "1" & Chr(13) & 1884 & Chr(13))
            t3 = Val(rx)
            x74 = t3
            If x74 = 1 Then
                CheckBox113.Checked = True
                CheckBox113.Update()
            Else
                CheckBox113.Checked = False
                CheckBox113.Update()
            End If

            write("#" & "1" & Chr(13) & 1886 & Chr(13))
            t4 = Val(rx)
            x75 = t4
            If x75 = 1 Then
                CheckBox111.Checked = True
                CheckBox111.Update()
            Else
                CheckBox111.Checked = False
                CheckBox111.Update()
            End If

            write("#" & "1" & Chr(13) & 1888 & Chr(13))
            t5 = Val(rx)
            x76 = t5
            If x76 = 1 Then
                CheckBox109.Checked = True
                CheckBox109.Update()
            Else
                CheckBox109.Checked = False
                CheckBox109.Update()
            End If

            write("#" & "1" & Chr(13) & 1890 & Chr(13))
            t6 = Val(rx)
            x77 = t6
            If x77 = 1 Then
                CheckBox107.Checked = True
                CheckBox107.Update()
            Else
                CheckBox107.Checked = False
                CheckBox107.Update()
            End If

            write("#" & "1" & Chr(13) & 1862 & Chr(13))
            x9 = Val(rx)
            x78 = x9
            If x78 = 1 Then
                CheckBox114.Checked = True
                CheckBox114.Update()
            Else
                CheckBox114.Checked = False
                CheckBox114.Update()
            End If


            pause(50)
            ' Settings 820 to 832 map to CheckBox70, 72, 74, 75, 73, 71 and 69 in that order.
            write("#" & "1" & Chr(13) & 820 & Chr(13))
            t = Val(rx)
            y1 = t
            If y1 = 1 Then
                CheckBox70.Checked = True
                CheckBox70.Update()
            Else
                CheckBox70.Checked = False
                CheckBox70.Update()
            End If

            write("#" & "1" & Chr(13) & 822 & Chr(13))
            t1 = Val(rx)
            y2 = t1
            If y2 = 1 Then
                CheckBox72.Checked = True
                CheckBox72.Update()
            Else
                CheckBox72.Checked = False
                CheckBox72.Update()
            End If

            write("#" & "1" & Chr(13) & 824 & Chr(13))
            t2 = Val(rx)
            y3 = t2
            If y3 = 1 Then
                CheckBox74.Checked = True
                CheckBox74.Update()
            Else
                CheckBox74.Checked = False
                CheckBox74.Update()
            End If

            write("#" & "1" & Chr(13) & 826 & Chr(13))
            t3 = Val(rx)
            y4 = t3
            If y4 = 1 Then
                CheckBox75.Checked = True
                CheckBox75.Update()
            Else
                CheckBox75.Checked = False
                CheckBox75.Update()
            End If

            write("#" & "1" & Chr(13) & 828 & Chr(13))
            t4 = Val(rx)
            y5 = t4
            If y5 = 1 Then
                CheckBox73.Checked = True
                CheckBox73.Update()
            Else
                CheckBox73.Checked = False
                CheckBox73.Update()
            End If

            write("#" & "1" & Chr(13) & 830 & Chr(13))
            t5 = Val(rx)
            y6 = t5
            If y6 = 1 Then
                CheckBox71.Checked = True
                CheckBox71.Update()
            Else
                CheckBox71.Checked = False
                CheckBox71.Update()
            End If

            write("#" & "1" & Chr(13) & 832 & Chr(13))
            t6 = Val(rx)
            y7 = t6
            If y7 = 1 Then
                CheckBox69.Checked = True
                CheckBox69.Update()
            Else
                CheckBox69.Checked = False
                CheckBox69.Update()
            End If

            ' Settings 840 to 852 map to CheckBox78, 80, 82, 83, 81, 79 and 77 in that order.
            write("#" & "1" & Chr(13) & 840 & Chr(13))
            t = Val(rx)
            z1 = t
            If z1 = 1 Then
                CheckBox78.Checked = True
                CheckBox78.Update()
            Else
                CheckBox78.Checked = False
                CheckBox78.Update()
            End If

            write("#" & "1" & Chr(13) & 842 & Chr(13))
            t1 = Val(rx)
            z2 = t1
            If z2 = 1 Then
                CheckBox80.Checked = True
                CheckBox80.Update()
            Else
                CheckBox80.Checked = False
                CheckBox80.Update()
            End If

            write("#" & "1" & Chr(13) & 844 & Chr(13))
            t2 = Val(rx)
            z3 = t2
            If z3 = 1 Then
                CheckBox82.Checked = True
                CheckBox82.Update()
            Else
                CheckBox82.Checked = False
                CheckBox82.Update()
            End If

            write("#" & "1" & Chr(13) & 846 & Chr(13))
            t3 = Val(rx)
            z4 = t3
            If z4 = 1 Then
                CheckBox83.Checked = True
                CheckBox83.Update()
            Else
                CheckBox83.Checked = False
                CheckBox83.Update()
            End If

            write("#" & "1" & Chr(13) & 848 & Chr(13))
            t4 = Val(rx)
            z5 = t4
            If z5 = 1 Then
                CheckBox81.Checked = True
                CheckBox81.Update()
            Else
                CheckBox81.Checked = False
                CheckBox81.Update()
            End If

            write("#" & "1" & Chr(13) & 850 & Chr(13))
            t5 = Val(rx)
            z6 = t5
            If z6 = 1 Then
                CheckBox79.Checked = True
                CheckBox79.Update()
            Else
                CheckBox79.Checked = False
                CheckBox79.Update()
            End If
            write("#" & "1" & Chr(13) & 852 & Chr(13))
            t6 = Val(rx)
            z7 = t6
            If z7 = 1 Then
                CheckBox77.Checked = True
                CheckBox77.Update()
            Else
                CheckBox77.Checked = False
                CheckBox77.Update()
            End If

            ' Settings 860 to 872 map to CheckBox86, 88, 90, 91, 89, 87 and 85 in that order.
            write("#" & "1" & Chr(13) & 860 & Chr(13))
            t = Val(rx)
            z01 = t
            If z01 = 1 Then
                CheckBox86.Checked = True
                CheckBox86.Update()
            Else
                CheckBox86.Checked = False
                CheckBox86.Update()
            End If

            write("#" & "1" & Chr(13) & 862 & Chr(13))
            t1 = Val(rx)
            z02 = t1
            If z02 = 1 Then
                CheckBox88.Checked = True
                CheckBox88.Update()
            Else
                CheckBox88.Checked = False
                CheckBox88.Update()
            End If
            write("#" & "1" & Chr(13) & 864 & Chr(13))
            t2 = Val(rx)
            z03 = t2
            If z03 = 1 Then
                CheckBox90.Checked = True
                CheckBox90.Update()
            Else
                CheckBox90.Checked = False
                CheckBox90.Update()
            End If

            write("#" & "1" & Chr(13) & 866 & Chr(13))
            t3 = Val(rx)
            z04 = t3
            If z04 = 1 Then
                CheckBox91.Checked = True
                CheckBox91.Update()
            Else
                CheckBox91.Checked = False
                CheckBox91.Update()
            End If

            write("#" & "1" & Chr(13) & 868 & Chr(13))
            t4 = Val(rx)
            z05 = t4
            If z05 = 1 Then
                CheckBox89.Checked = True
                CheckBox89.Update()
            Else
                CheckBox89.Checked = False
                CheckBox89.Update()
            End If

            write("#" & "1" & Chr(13) & 870 & Chr(13))
            t5 = Val(rx)
            z06 = t5
            If z06 = 1 Then
                CheckBox87.Checked = True
                CheckBox87.Update()
            Else
                CheckBox87.Checked = False
                CheckBox87.Update()
            End If

            write("#" & "1" & Chr(13) & 872 & Chr(13))
            t6 = Val(rx)
            z07 = t6
            If z07 = 1 Then
                CheckBox85.Checked = True
                CheckBox85.Update()
            Else
                CheckBox85.Checked = False
                CheckBox85.Update()
            End If

            ' Settings 880 to 892 map to CheckBox94, 96, 98, 99, 97, 95 and 93 in that order. z1
            ' to z7 are reused only as temporaries.
            write("#" & "1" & Chr(13) & 880 & Chr(13))
            t = Val(rx)
            z1 = t
            If z1 = 1 Then
                CheckBox94.Checked = True
                CheckBox94.Update()
            Else
                CheckBox94.Checked = False
                CheckBox94.Update()
            End If

            write("#" & "1" & Chr(13) & 882 & Chr(13))
            t1 = Val(rx)
            z2 = t1
            If z2 = 1 Then
                CheckBox96.Checked = True
                CheckBox96.Update()
            Else
                CheckBox96.Checked = False
                CheckBox96.Update()
            End If


            write("#" & "1" & Chr(13) & 884 & Chr(13))
            t2 = Val(rx)
            z3 = t2
            If z3 = 1 Then
                CheckBox98.Checked = True
                CheckBox98.Update()
            Else
                CheckBox98.Checked = False
                CheckBox98.Update()
            End If

            write("#" & "1" & Chr(13) & 886 & Chr(13))
            t3 = Val(rx)
            z4 = t3
            If z4 = 1 Then
                CheckBox99.Checked = True
                CheckBox99.Update()
            Else
                CheckBox99.Checked = False
                CheckBox99.Update()
            End If

            write("#" & "1" & Chr(13) & 888 & Chr(13))
            t4 = Val(rx)
            z5 = t4
            If z5 = 1 Then
                CheckBox97.Checked = True
                CheckBox97.Update()
            Else
                CheckBox97.Checked = False
                CheckBox97.Update()
            End If

            write("#" & "1" & Chr(13) & 890 & Chr(13))
            t5 = Val(rx)
            z6 = t5
            If z6 = 1 Then
                CheckBox95.Checked = True
                CheckBox95.Update()
            Else
                CheckBox95.Checked = False
                CheckBox95.Update()
            End If

            write("#" & "1" & Chr(13) & 892 & Chr(13))
            t6 = Val(rx)
            z7 = t6

            If z7 = 1 Then
                CheckBox93.Checked = True
                CheckBox93.Update()
            Else
                CheckBox93.Checked = False
                CheckBox93.Update()
            End If
            pause(5)

            ' Settings 1864 to 1876 map to CheckBox116, 118, 120, 122, 119, 117 and 115, and 1860
            ' maps to CheckBox121.
            write("#" & "1" & Chr(13) & 1864 & Chr(13))
            t = Val(rx)
            ' x74 to x78 held the replies for 1884 to 1890 and 1862 above and are overwritten
            ' here. x78 is reused for 1872, 1874, 1876 and 1860 in turn.
            x74 = t
            If x74 = 1 Then
                CheckBox116.Checked = True
                CheckBox116.Update()
            Else
                CheckBox116.Checked = False
                CheckBox116.Update()
            End If

            write("#" & "1" & Chr(13) & 1866 & Chr(13))
            t1 = Val(rx)
            x75 = t1
            If x75 = 1 Then
                CheckBox118.Checked = True
                CheckBox118.Update()
            Else
                CheckBox118.Checked = False
                CheckBox118.Update()
            End If


            write("#" & "1" & Chr(13) & 1868 & Chr(13))
            t2 = Val(rx)
            x76 = t2
            If x76 = 1 Then
                CheckBox120.Checked = True
                CheckBox120.Update()
            Else
                CheckBox120.Checked = False
                CheckBox120.Update()
            End If

            write("#" & "1" & Chr(13) & 1870 & Chr(13))
            t3 = Val(rx)
            x77 = t3
            If x77 = 1 Then
                CheckBox122.Checked = True
                CheckBox122.Update()
            Else
                CheckBox122.Checked = False
                CheckBox122.Update()
            End If

            write("#" & "1" & Chr(13) & 1872 & Chr(13))
            t4 = Val(rx)
            x78 = t4
            If x78 = 1 Then
                CheckBox119.Checked = True
                CheckBox119.Update()
            Else
                CheckBox119.Checked = False
                CheckBox119.Update()
            End If

            write("#" & "1" & Chr(13) & 1874 & Chr(13))
            t5 = Val(rx)
            x78 = t5
            If x78 = 1 Then
                CheckBox117.Checked = True
                CheckBox117.Update()
            Else
                CheckBox117.Checked = False
                CheckBox117.Update()
            End If


            write("#" & "1" & Chr(13) & 1876 & Chr(13))
            t6 = Val(rx)
            x78 = t6
            If x78 = 1 Then
                CheckBox115.Checked = True
                CheckBox115.Update()
            Else
                CheckBox115.Checked = False
                CheckBox115.Update()
            End If


            write("#" & "1" & Chr(13) & 1860 & Chr(13))
            x9 = Val(rx)
            x78 = x9
            If x78 = 1 Then
                CheckBox121.Checked = True
                CheckBox121.Update()
            Else
                CheckBox121.Checked = False
                CheckBox121.Update()
            End If


            ' Channel 1 gauge uses capacity 530, remaining 520 and dose 150, each divided by 10.
            ' Channels 2 to 5 use 532/522/152 up to 538/528/158, with doses in hundredths.
            write("#" & "1" & Chr(13) & 530 & Chr(13))

            capacity = Val(rx)
            ' capacity is Integer, so the tenths are rounded half to even before anything is
            ' shown. A reply of 995 gives 99.5, stored as 100, and 1005 gives 100.5, also stored
            ' as 100.
            capacity = capacity / 10
            Label186.Text = capacity
            Label186.Update()

            write("#" & "1" & Chr(13) & 520 & Chr(13))

            remaining = Val(rx)
            ' remaining is rounded the same way before it is shown. With capacity 1000 (100) and
            ' remaining 1004 (100.4, stored as 100), the ratio comes out as exactly 1 and the
            ' gauge shows but6s.
            remaining = remaining / 10
            Label54.Text = remaining
            Label54.Update()

            write("#" & "1" & Chr(13) & 150 & Chr(13))
            dose = Val(rx)
            ' dose is Integer, so a reply of 125 is shown as 12, not 12.5. The doses-left figure
            ' below divides by this rounded value.
            dose = dose / 10
            Label144.Text = dose
            Label144.Update()

            ' Fill ratio of channel 1, computed from the label texts, so it uses the already
            ' rounded whole numbers. Example: capacity reply 1000 gives 100, remaining reply 425
            ' gives 42.5, stored as 42, and the ratio is 0.42.
            fillRatio = Label54.Text / Label186.Text
            ' Number of doses left, rounded to a whole number. With remaining 42 and a dose reply
            ' of 125 (12.5, stored as 12), 42 / 12 = 3.5 is shown as 4. A dose of 0 shows 0.
            dosesLeft = If(Label144.Text <> 0, Label54.Text / Label144.Text, 0)
            Label134.Text = dosesLeft
            ' Gauge bands: up to 0.03 gives but0s, then 0.15, 0.3, 0.45, 0.6, 0.8 and 1 for but1s
            ' to but6s. A ratio below 0 or above 1 matches no band and leaves the previous image
            ' in place. In the example, 0.42 shows but3s.
            If (fillRatio >= 0) And (fillRatio <= 0.03) Then
                PictureBox1.BackgroundImage = My.Resources.but0s
            End If

            ' The bands share their end points, so a ratio of exactly 0.15 falls in this band and
            ' anything just above it falls in the next. The seven Ifs are not joined by Else, so
            ' every one is tested, but no two bands overlap and at most one image is set.
            If (fillRatio > 0.03) And (fillRatio <= 0.15) Then
                PictureBox1.BackgroundImage = My.Resources.but1s
            End If

            If (fillRatio > 0.15) And (fillRatio <= 0.3) Then
                PictureBox1.BackgroundImage = My.Resources.but2s
            End If

            If (fillRatio > 0.3) And (fillRatio <= 0.45) Then
                PictureBox1.BackgroundImage = My.Resources.but3s
            End If

            If (fillRatio > 0.45) And (fillRatio <= 0.6) Then
                PictureBox1.BackgroundImage = My.Resources.but4s

            End If

            If (fillRatio > 0.6) And (fillRatio <= 0.8) Then
                PictureBox1.BackgroundImage = My.Resources.but5s
            End If

            If (fillRatio > 0.8) And (fillRatio <= 1) Then
                PictureBox1.BackgroundImage = My.Resources.but6s

            End If

            ' Channel 2 repeats channel 1's steps. Capacity goes to Label192, remaining to Label55
            ' and dose to Label145, doses left goes to Label135, and the gauge is PictureBox2.
            write("#" & "1" & Chr(13) & 532 & Chr(13))

            capacity = Val(rx)
            capacity = capacity / 10
            Label192.Text = capacity
            Label192.Update()

            write("#" & "1" & Chr(13) & 522 & Chr(13))

            remaining = Val(rx)
            remaining = remaining / 10
            Label55.Text = remaining
            Label55.Update()

            write("#" & "1" & Chr(13) & 152 & Chr(13))
            dose = Val(rx)
            ' Hundredths stored in an Integer round to a whole number: a reply of 250 gives 2.5,
            ' which is shown as 2.
            dose = dose / 100
            Label145.Text = dose
            Label145.Update()

            ' Because hundredths are rounded to a whole number, any dose reply of 50 or less gives
            ' 0 (50 is 0.5, rounded to even 0). Label145 then shows 0 and the doses-left figure
            ' falls back to 0. A reply of 150 gives 1.5, shown as 2.
            dosesLeft = If(Label145.Text <> 0, Label55.Text / Label145.Text, 0)
            Label135.Text = dosesLeft


            fillRatio = Label55.Text / Label192.Text

            If (fillRatio >= 0) And (fillRatio <= 0.03) Then
                PictureBox2.BackgroundImage = My.Resources.but0s
            End If

            If (fillRatio > 0.03) And (fillRatio <= 0.15) Then
                PictureBox2.BackgroundImage = My.Resources.but1s
            End If

            If (fillRatio > 0.15) And (fillRatio <= 0.3) Then
                PictureBox2.BackgroundImage = My.Resources.but2s
            End If

            If (fillRatio > 0.3) And (fillRatio <= 0.45) Then
                PictureBox2.BackgroundImage = My.Resources.but3s
            End If

            If (fillRatio > 0.45) And (fillRatio <= 0.6) Then
                PictureBox2.BackgroundImage = My.Resources.but4s

            End If

            If (fillRatio > 0.6) And (fillRatio <= 0.8) Then
                PictureBox2.BackgroundImage = My.Resources.but5s
            End If

            If (fillRatio > 0.8) And (fillRatio <= 1) Then
                PictureBox2.BackgroundImage = My.Resources.but6s

            End If

            ' Channel 3 puts capacity 534 in Label193, remaining 524 in Label91 and dose 154 in
            ' Label146, with doses left in Label136 and the gauge in PictureBox7.
            write("#" & "1" & Chr(13) & 534 & Chr(13))

            capacity = Val(rx)
            capacity = capacity / 10
            Label193.Text = capacity
            Label193.Update()
            write("#" & "1" & Chr(13) & 524 & Chr(13))

            remaining = Val(rx)
            remaining = remaining / 10
            Label91.Text = remaining
            Label91.Update()

            write("#" & "1" & Chr(13) & 154 & Chr(13))
            dose = Val(rx)
            dose = dose / 100
            Label146.Text = dose
            Label146.Update()
            dosesLeft = If(Label146.Text <> 0, Label91.Text / Label146.Text, 0)
            Label136.Text = dosesLeft

            fillRatio = Label91.Text / Label193.Text

            If (fillRatio >= 0) And (fillRatio <= 0.03) Then
                PictureBox7.BackgroundImage = My.Resources.but0s
            End If

            If (fillRatio > 0.03) And (fillRatio <= 0.15) Then
                PictureBox7.BackgroundImage = My.Resources.but1s
            End If

            If (fillRatio > 0.15) And (fillRatio <= 0.3) Then
                PictureBox7.BackgroundImage = My.Resources.but2s
            End If

            If (fillRatio > 0.3) And (fillRatio <= 0.45) Then
                PictureBox7.BackgroundImage = My.Resources.but3s
            End If

            If (fillRatio > 0.45) And (fillRatio <= 0.6) Then
                PictureBox7.BackgroundImage = My.Resources.but4s
            End If

            If (fillRatio > 0.6) And (fillRatio <= 0.8) Then
                PictureBox7.BackgroundImage = My.Resources.but5s
            End If

            If (fillRatio > 0.8) And (fillRatio <= 1) Then
                PictureBox7.BackgroundImage = My.Resources.but6s
            End If

            ' Channel 4 puts capacity 536 in Label194, remaining 526 in Label92 and dose 156 in
            ' Label147, with doses left in Label137 and the gauge in PictureBox19.
            write("#" & "1" & Chr(13) & 536 & Chr(13))

            capacity = Val(rx)
            capacity = capacity / 10
            Label194.Text = capacity
            Label194.Update()

            write("#" & "1" & Chr(13) & 526 & Chr(13))

            remaining = Val(rx)
            remaining = remaining / 10
            Label92.Text = remaining
            Label92.Update()

            write("#" & "1" & Chr(13) & 156 & Chr(13))

            dose = Val(rx)
            dose = dose / 100
            Label147.Text = dose
            Label147.Update()
            dosesLeft = If(Label147.Text <> 0, Label92.Text / Label147.Text, 0)
            Label137.Text = dosesLeft

            fillRatio = Label92.Text / Label194.Text

            If (fillRatio >= 0) And (fillRatio <= 0.03) Then
                PictureBox19.BackgroundImage = My.Resources.but0s
            End If

            If (fillRatio > 0.03) And (fillRatio <= 0.15) Then
                PictureBox19.BackgroundImage = My.Resources.but1s
            End If

            If (fillRatio > 0.15) And (fillRatio <= 0.3) Then
                PictureBox19.BackgroundImage = My.Resources.but2s
            End If

            If (fillRatio > 0.3) And (fillRatio <= 0.45) Then
                PictureBox19.BackgroundImage = My.Resources.but3s
            End If

            If (fillRatio > 0.45) And (fillRatio <= 0.6) Then
                PictureBox19.BackgroundImage = My.Resources.but4s

            End If

            If (fillRatio > 0.6) And (fillRatio <= 0.8) Then
                PictureBox19.BackgroundImage = My.Resources.but5s
            End If

            If (fillRatio > 0.8) And (fillRatio <= 1) Then
                PictureBox19.BackgroundImage = My.Resources.but6s

            End If

            ' Channel 5 puts capacity 538 in Label195, remaining 528 in Label123 and dose 158 in
            ' Label148, with doses left in Label138 and the gauge in PictureBox20.
            write("#" & "1" & Chr(13) & 538 & Chr(13))

            capacity = Val(rx)
            capacity = capacity / 10
            Label195.Text = capacity
            Label195.Update()

            write("#" & "1" & Chr(13) & 528 & Chr(13))

            remaining = Val(rx)
            remaining = remaining / 10
            Label123.Text = remaining
            Label123.Update()

            write("#" & "1" & Chr(13) & 158 & Chr(13))

            dose = Val(rx)
            dose = dose / 100
            Label148.Text = dose
            Label148.Update()
            dosesLeft = If(Label148.Text <> 0, Label123.Text / Label148.Text, 0)
            Label138.Text = dosesLeft

            fillRatio = Label123.Text / Label195.Text

            If (fillRatio >= 0) And (fillRatio <= 0.03) Then
                PictureBox20.BackgroundImage = My.Resources.but0s
            End If

            If (fillRatio > 0.03) And (fillRatio <= 0.15) Then
                PictureBox20.BackgroundImage = My.Resources.but1s
            End If

            If (fillRatio > 0.15) And (fillRatio <= 0.3) Then
                PictureBox20.BackgroundImage = My.Resources.but2s
            End If

            If (fillRatio > 0.3) And (fillRatio <= 0.45) Then
                PictureBox20.BackgroundImage = My.Resources.but3s
            End If

            If (fillRatio > 0.45) And (fillRatio <= 0.6) Then
                PictureBox20.BackgroundImage = My.Resources.but4s
            End If

            If (fillRatio > 0.6) And (fillRatio <= 0.8) Then
                PictureBox20.BackgroundImage = My.Resources.but5s
            End If

            If (fillRatio > 0.8) And (fillRatio <= 1) Then
                PictureBox20.BackgroundImage = My.Resources.but6s

            End If

            ' Channel 6 uses capacity 1900, remaining 730 and dose 1908. Channel 7 uses 1902, 732
            ' and 1910.
            write("#" & "1" & Chr(13) & 1900 & Chr(13))

            ' Channel 6 shows capacity in Label357, remaining in Label358 and dose in Label368,
            ' with doses left in Label372 and its gauge in PictureBox8.
            capacity = Val(rx)
            capacity = capacity / 10
            Label357.Text = capacity
            Label357.Update()

            ' The setting number is written as the quoted text "730" here. Concatenation turns a
            ' numeric literal into the same digits, so this sends the same bytes an unquoted 730
            ' would.
            write("#" & "1" & Chr(13) & "730" & Chr(13))

            remaining = Val(rx)
            remaining = remaining / 10
            Label358.Text = remaining
            Label358.Update()

            write("#" & "1" & Chr(13) & 1908 & Chr(13))
            dose = Val(rx)
            dose = dose / 100
            Label368.Text = dose
            Label368.Update()
            dosesLeft = If(Label368.Text <> 0, Label358.Text / Label368.Text, 0)
            Label372.Text = dosesLeft

            fillRatio = Label358.Text / Label357.Text

            If (fillRatio >= 0) And (fillRatio <= 0.03) Then
                PictureBox8.BackgroundImage = My.Resources.but0s
            End If

            If (fillRatio > 0.03) And (fillRatio <= 0.15) Then
                PictureBox8.BackgroundImage = My.Resources.but1s
            End If

            If (fillRatio > 0.15) And (fillRatio <= 0.3) Then
                PictureBox8.BackgroundImage = My.Resources.but2s
            End If

            If (fillRatio > 0.3) And (fillRatio <= 0.45) Then
                PictureBox8.BackgroundImage = My.Resources.but3s
            End If

            If (fillRatio > 0.45) And (fillRatio <= 0.6) Then
                PictureBox8.BackgroundImage = My.Resources.but4s
            End If

            If (fillRatio > 0.6) And (fillRatio <= 0.8) Then
                PictureBox8.BackgroundImage = My.Resources.but5s
            End If

            If (fillRatio > 0.8) And (fillRatio <= 1) Then
                PictureBox8.BackgroundImage = My.Resources.but6s

            End If


            ' The channel 6 reads run again here, so the labels and gauge show the values from
            ' this second pass.
            write("#" & "1" & Chr(13) & 1900 & Chr(13))

            capacity = Val(rx)
            capacity = capacity / 10
            Label357.Text = capacity
            Label357.Update()

            write("#" & "1" & Chr(13) & "730" & Chr(13))

            remaining = Val(rx)
            remaining = remaining / 10
            Label358.Text = remaining
            Label358.Update()

            write("#" & "1" & Chr(13) & 1908 & Chr(13))
            dose = Val(rx)
            dose = dose / 100
            Label368.Text = dose
            Label368.Update()
            dosesLeft = If(Label368.Text <> 0, Label358.Text / Label368.Text, 0)
            Label372.Text = dosesLeft

            fillRatio = Label358.Text / Label357.Text
            If (fillRatio >= 0) And (fillRatio <= 0.03) Then
                PictureBox8.BackgroundImage = My.Resources.but0s
            End If

            If (fillRatio > 0.03) And (fillRatio <= 0.15) Then
                PictureBox8.BackgroundImage = My.Resources.but1s
            End If

            If (fillRatio > 0.15) And (fillRatio <= 0.3) Then
                PictureBox8.BackgroundImage = My.Resources.but2s
            End If

            If (fillRatio > 0.3) And (fillRatio <= 0.45) Then
                PictureBox8.BackgroundImage = My.Resources.but3s
            End If

            If (fillRatio > 0.45) And (fillRatio <= 0.6) Then
                PictureBox8.BackgroundImage = My.Resources.but4s
            End If

            If (fillRatio > 0.6) And (fillRatio <= 0.8) Then
                PictureBox8.BackgroundImage = My.Resources.but5s
            End If

            If (fillRatio > 0.8) And (fillRatio <= 1) Then
                PictureBox8.BackgroundImage = My.Resources.but6s

            End If

            ' Channel 7 shows capacity in Label355, remaining in Label356 and dose in Label366,
            ' with doses left in Label371 and its gauge in PictureBox4.
            write("#" & "1" & Chr(13) & 1902 & Chr(13))

            capacity = Val(rx)
            capacity = capacity / 10
            Label355.Text = capacity
            Label355.Update()

            write("#" & "1" & Chr(13) & "732" & Chr(13))

            remaining = Val(rx)
            remaining = remaining / 10
            Label356.Text = remaining
            Label356.Update()
            write("#" & "1" & Chr(13) & 1910 & Chr(13))
            dose = Val(rx)
            dose = dose / 100
            Label366.Text = dose
            Label366.Update()
            dosesLeft = If(Label366.Text <> 0, Label356.Text / Label366.Text, 0)
            Label371.Text = dosesLeft

            fillRatio = Label356.Text / Label355.Text

            If (fillRatio >= 0) And (fillRatio <= 0.03) Then
                PictureBox4.BackgroundImage = My.Resources.but0s
            End If

            If (fillRatio > 0.03) And (fillRatio <= 0.15) Then
                PictureBox4.BackgroundImage = My.Resources.but1s
            End If

            If (fillRatio > 0.15) And (fillRatio <= 0.3) Then
                PictureBox4.BackgroundImage = My.Resources.but2s
            End If

            If (fillRatio > 0.3) And (fillRatio <= 0.45) Then
                PictureBox4.BackgroundImage = My.Resources.but3s
            End If

            If (fillRatio > 0.45) And (fillRatio <= 0.6) Then
                PictureBox4.BackgroundImage = My.Resources.but4s
            End If

            If (fillRatio > 0.6) And (fillRatio <= 0.8) Then
                PictureBox4.BackgroundImage = My.Resources.but5s
            End If

            If (fillRatio > 0.8) And (fillRatio <= 1) Then
                PictureBox4.BackgroundImage = My.Resources.but6s

            End If

            ' As with channel 6, channel 7's three reads run a second time. This pass sets the
            ' labels and the gauge image that remain.
            write("#" & "1" & Chr(13) & 1902 & Chr(13))

            capacity = Val(rx)
            capacity = capacity / 10
            Label355.Text = capacity
            Label355.Update()

            write("#" & "1" & Chr(13) & "732" & Chr(13))

            remaining = Val(rx)
            remaining = remaining / 10
            Label356.Text = remaining
            Label356.Update()
            write("#" & "1" & Chr(13) & 1910 & Chr(13))
            dose = Val(rx)
            dose = dose / 100
            Label366.Text = dose
            Label366.Update()
            dosesLeft = If(Label366.Text <> 0, Label356.Text / Label366.Text, 0)
            Label371.Text = dosesLeft

            fillRatio = Label356.Text / Label355.Text
            If (fillRatio >= 0) And (fillRatio <= 0.03) Then
                PictureBox4.BackgroundImage = My.Resources.but0s
            End If

            If (fillRatio > 0.03) And (fillRatio <= 0.15) Then
                PictureBox4.BackgroundImage = My.Resources.but1s
            End If

            If (fillRatio > 0.15) And (fillRatio <= 0.3) Then
                PictureBox4.BackgroundImage = My.Resources.but2s
            End If

            If (fillRatio > 0.3) And (fillRatio <= 0.45) Then
                PictureBox4.BackgroundImage = My.Resources.but3s
            End If

            If (fillRatio > 0.45) And (fillRatio <= 0.6) Then
                PictureBox4.BackgroundImage = My.Resources.but4s
            End If

            If (fillRatio > 0.6) And (fillRatio <= 0.8) Then
                PictureBox4.BackgroundImage = My.Resources.but5s
            End If

            If (fillRatio > 0.8) And (fillRatio <= 1) Then
                PictureBox4.BackgroundImage = My.Resources.but6s

            End If
            write("#" & "1" & Chr(13) & 930 & Chr(13))
            str3 = Val(rx)

            Select Case str3
                Case 0
                    ComboBox43.SelectedIndex = 1
                Case 1
                    ComboBox43.SelectedIndex = 0


            End Select


            ' Settings 1756 and 1822 are read here for the third time, and these last replies are
            ' what NumericUpDown44 and ComboBox45 keep.
            write("#" & "1" & Chr(13) & 1756 & Chr(13))
            temp = Val(rx)
            NumericUpDown44.Value = temp
            NumericUpDown44.Update()

            write("#" & "1" & Chr(13) & 1822 & Chr(13))
            str4 = Val(rx)

            Select Case str4
                Case 0
                    ComboBox45.SelectedIndex = 0
                Case 1
                    ComboBox45.SelectedIndex = 1
                Case 2
                    ComboBox45.SelectedIndex = 2
                Case 3
                    ComboBox45.SelectedIndex = 3
                Case 4
                    ComboBox45.SelectedIndex = 4
                Case 5
                    ComboBox45.SelectedIndex = 5
                Case 6
                    ComboBox45.SelectedIndex = 6

            End Select

            ' Settings 920 to 928 map to CheckBox68, 76, 84, 92 and 100.
            write("#" & "1" & Chr(13) & 920 & Chr(13))
            x9 = Val(rx)
            x91 = x9
            If x91 = 1 Then
                CheckBox68.Checked = True
            Else
                ' CheckBox68 gets no Update call in either branch. Its new state is therefore
                ' painted later than the four boxes below, which each call Update.
                CheckBox68.Checked = False


            End If

            write("#" & "1" & Chr(13) & 922 & Chr(13))
            x9 = Val(rx)
            x10 = x9
            If x10 = 1 Then
                CheckBox76.Checked = True
                CheckBox76.Update()
            Else
                CheckBox76.Checked = False
                CheckBox76.Update()
            End If

            write("#" & "1" & Chr(13) & 924 & Chr(13))
            x9 = Val(rx)
            x11 = x9
            If x11 = 1 Then
                CheckBox84.Checked = True
                CheckBox84.Update()
            Else
                CheckBox84.Checked = False
                CheckBox84.Update()
            End If

            write("#" & "1" & Chr(13) & 926 & Chr(13))
            x9 = Val(rx)
            x12 = x9
            If x12 = 1 Then
                CheckBox92.Checked = True
                CheckBox92.Update()
            Else
                CheckBox92.Checked = False
                CheckBox92.Update()
            End If

            write("#" & "1" & Chr(13) & 928 & Chr(13))
            x9 = Val(rx)
            x13 = x9
            If x13 = 1 Then
                CheckBox100.Checked = True
                CheckBox100.Update()
            Else
                CheckBox100.Checked = False
                CheckBox100.Update()
            End If

            ' Setting 136 is read again here, and this last value decides CheckBox42.
            write("#" & "1" & Chr(13) & 136 & Chr(13))
            m = Val(rx)
            If m = 1 Then
                CheckBox42.Checked = True
                CheckBox42.Update()
            Else
                CheckBox42.Checked = False
                CheckBox42.Update()

            End If

            ' When Customlan is 1, the finishing text is read from custom.ini.
            If Customlan = 1 Then
                SS = New IniFile(My.Application.Info.DirectoryPath & "\custom.ini")
                strData = SS.GetString("Info", "Refreshingfinished", "no data")
            Else
                ' This assignment replaces all the text RTB1 held, including the reading message
                ' written at the start.
                RTB1.Text = "Refreshing finished. Doser ready to work..."
            End If



            ' With Customlan 1 the Connectedrefreshed text is only fetched into strData. RTB1 is
            ' just repainted and keeps its earlier text.
            If Customlan = 1 Then
                SS = New IniFile(My.Application.Info.DirectoryPath & "\custom.ini")
                strData = SS.GetString("Info", "Connectedrefreshed", "no data")
                RTB1.Refresh()
            Else
                ' vbCr is itself Chr(13), so the appended message ends with two carriage returns.
                RTB1.Text = RTB1.Text & "Connected and settings refreshed. Doser ready to use. .." & vbCr & Chr(13)
                RTB1.Refresh()

            End If

            RTB1.Text = RTB1.Text & "Connected and settings refreshed. Doser ready to use. .." & vbCr & Chr(13)
            RTB1.Refresh()


        Else

            ' Nothing is read and no control is enabled when the port was closed at the start.
            MsgBox("Reconnect with doser firstly!")

        End If

    End Sub

    ''' <summary>
    ''' Reads settings 1964 and 1296 again and shows them in Label168 and Label382, as
    ''' Button113 does.
    ''' </summary>
    Private Sub Button217_Click(sender As Object, e As EventArgs) Handles Button217.Click
        ' t and t2 are Integer here as in Button113, so Label168 and Label382 round the same way
        ' and show the same figures for the same replies.
        Dim t, t2 As Integer
        ' There is no Else: with the port closed, the click does nothing and both labels keep
        ' their text.
        If SerialPort1.IsOpen Then
            write("#" & "1" & Chr(13) & "1964" & Chr(13))
            t = Val(rx)
            t2 = t
            t = t / 10
            Label168.Text = t
            Label168.Update()

            ' This read must follow the 1964 read, because the ratio below divides the 1964 value
            ' held in t2 by ten times this reply.
            write("#" & "1" & Chr(13) & "1296" & Chr(13))
            t = Val(rx)
            t = t * 10
            ' The If operator evaluates only the selected branch, so with a 1296 reply of 0 the
            ' division is skipped and Label382 shows 0. For example, a 1964 reply of 300 and a
            ' 1296 reply of 3 give 300 / 30 = 10.
            t = If(t <> 0, t2 / t, 0)
            Label382.Text = t
        End If
    End Sub
End Class

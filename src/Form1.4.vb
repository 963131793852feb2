' Relabels the form's controls from a Polish INI file, opens the serial port picked in ComboBox1,
' and sends text commands over that port while collecting each reply. polish reads each caption by
' key from the Language section of polish.ini and writes it into Text properties, or into the
' leading items of combo boxes. connect configures and opens SerialPort1, then enables the command
' buttons, so it has to run before write can reach the device. write sends one ASCII string and
' reads the reply one byte at a time until a Chr(26) marker arrives. It leaves the reply without
' the marker in rx and TS3. Errors during sending or receiving are routed to a handler that calls
' disconnect and shows a message, so they do not reach write's caller.
Imports Teximg
Imports System
Imports System.IO.Ports
Imports System.Data.OleDb
Imports System.Text
Imports System.Windows.Forms.VisualStyles
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms
Imports System.Drawing.Imaging.ImageFormat
Imports System.Management
Imports System.Threading.Thread
Imports System.Data
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up captions one key at a time and assigns each to one or more controls in a fixed
    ''' order. Keys shared by several controls, such as Read, Save, Set, Pump1 to Pump5 and the
    ''' weekdays, are usually read once and then copied into every control of the group. Combo boxes
    ''' are rebuilt by removing a fixed number of leading items and then inserting or appending the
    ''' same number of translated ones. Every such box must already hold at least that many items,
    ''' or RemoveAt throws ArgumentOutOfRangeException, which this method does not catch. Because
    ''' each block removes and adds equal counts, calling polish again leaves every item count
    ''' unchanged.
    ''' </summary>
    Private Sub polish()


        Dim PolishFile As IniFile
        ' The path is built from the application's directory, so polish.ini is always read from
        ' beside the executable, whatever the current working directory is.
        PolishFile = New IniFile(My.Application.Info.DirectoryPath & "\polish.ini")

        ' One scratch variable serves every lookup, so each control has to be assigned before the
        ' next GetString call overwrites the value.
        Dim readedValue As String


        'polish language
        readedValue = PolishFile.GetString("Language", "Readsettings", "no data")
        Button113.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Connect", "no data")
        Button2.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Disconnect", "no data")
        Button112.Text = readedValue

        readedValue = PolishFile.GetString("Language", "BluetoothConnection", "no data")
        VGroupBox2.Text = readedValue

        readedValue = PolishFile.GetString("Language", "PortCom", "no data")
        Label15.Text = readedValue

        readedValue = PolishFile.GetString("Language", "WaterTemperature", "no data")
        VGroupBox4.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Actual", "no data")
        Label48.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Highest", "no data")
        Label49.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Lowest", "no data")
        Label86.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Refresh", "no data")
        Button114.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Activealarms", "no data")
        VGroupBox1.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Temperaturealarm", "no data")
        ' Label269 is set again from the same Temperaturealarm key in the temperature sensor
        ' section below, so both assignments give it the same text.
        Label269.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Atoalarm", "no data")
        Label273.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Liquidalarm", "no data")
        Label271.Text = readedValue


        readedValue = PolishFile.GetString("Language", "Highwater", "no data")
        Label275.Text = readedValue


        readedValue = PolishFile.GetString("Language", "Check", "no data")
        Button11.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Pumpactivities", "no data")
        VGroupBox9.Text = readedValue

        ' One Dosed caption is copied into five labels, and the ml today caption below is copied
        ' into five more, so both strings are read once each.
        readedValue = PolishFile.GetString("Language", "Dosed", "no data")
        Label280.Text = readedValue
        Label279.Text = readedValue
        Label278.Text = readedValue
        Label277.Text = readedValue
        Label281.Text = readedValue

        readedValue = PolishFile.GetString("Language", "ml today", "no data")
        Label293.Text = readedValue
        Label296.Text = readedValue
        Label292.Text = readedValue
        Label294.Text = readedValue
        Label295.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Connection tab", "no data")
        ' The TabPage numbers do not follow the order of the keys. For example, the Ato settings
        ' key goes to TabPage2 while Dose settings goes to TabPage3, so match tabs by name when
        ' adding a language key.
        TabPage1.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Dose settings tab", "no data")
        TabPage3.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Advance dose tab", "no data")
        TabPage5.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Manual control tab", "no data")
        TabPage7.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Liquid setup tab", "no data")
        TabPage8.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Ato settings tab", "no data")
        TabPage2.Text = readedValue

        readedValue = PolishFile.GetString("Language", "AWC tab", "no data")
        TabPage6.Text = readedValue

        readedValue = PolishFile.GetString("Language", "System tab", "no data")
        TabPage9.Text = readedValue


        'pump settings
        readedValue = PolishFile.GetString("Language", "Dailydose", "no data")
        GroupBox6.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Savesettings", "no data")
        Label131.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Channelonoff", "no data")
        Label264.Text = readedValue


        readedValue = PolishFile.GetString("Language", "Dailydose", "no data")
        ' The Dailydose key is read twice: once for GroupBox6 above and again here for Label33, so
        ' both controls show the same caption.
        Label33.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Dosesperday", "no data")
        Label9.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Perdose", "no data")
        Label171.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Dosetime", "no data")
        Label183.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Schedule", "no data")
        Label182.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Read", "no data")
        ' The Read caption goes to six buttons, and the Save caption below goes to six others.
        ' Their numbers follow no common pattern, so a new button has to be added to the list by
        ' name.
        Button35.Text = readedValue
        Button98.Text = readedValue
        Button100.Text = readedValue
        Button101.Text = readedValue
        Button102.Text = readedValue
        Button103.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Save", "no data")
        Button36.Text = readedValue
        Button90.Text = readedValue
        Button91.Text = readedValue
        Button92.Text = readedValue
        Button93.Text = readedValue
        Button94.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Pump1", "no data")
        ' Each PumpN key labels three controls for that pump: a check box, a label and a group
        ' box. The same five keys are read again later to rebuild the pump pickers.
        CheckBox6.Text = readedValue
        Label311.Text = readedValue
        GroupBox11.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Pump2", "no data")
        CheckBox8.Text = readedValue
        Label312.Text = readedValue
        GroupBox9.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Pump3", "no data")
        CheckBox38.Text = readedValue
        Label313.Text = readedValue
        GroupBox5.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Pump4", "no data")
        CheckBox39.Text = readedValue
        Label314.Text = readedValue
        GroupBox3.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Pump5", "no data")
        CheckBox40.Text = readedValue
        Label315.Text = readedValue
        GroupBox2.Text = readedValue

        'advance dose config
        readedValue = PolishFile.GetString("Language", "Advancedoseconfiguration", "no data")
        GroupBox27.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Monday", "no data")
        ' Each weekday key is copied into five check boxes, and the Stirrerenabled key below
        ' follows the same five-way pattern. The box numbers within one day are not consecutive,
        ' so each block lists them explicitly.
        CheckBox60.Text = readedValue
        CheckBox70.Text = readedValue
        CheckBox78.Text = readedValue
        CheckBox86.Text = readedValue
        CheckBox94.Text = readedValue


        readedValue = PolishFile.GetString("Language", "Tuesday", "no data")
        CheckBox61.Text = readedValue
        CheckBox72.Text = readedValue
        CheckBox80.Text = readedValue
        CheckBox88.Text = readedValue
        CheckBox96.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Wednesday", "no data")
        CheckBox62.Text = readedValue
        CheckBox74.Text = readedValue
        CheckBox82.Text = readedValue
        CheckBox90.Text = readedValue
        CheckBox98.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Thursday", "no data")
        CheckBox63.Text = readedValue
        CheckBox75.Text = readedValue
        CheckBox83.Text = readedValue
        CheckBox91.Text = readedValue
        CheckBox99.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Friday", "no data")
        CheckBox64.Text = readedValue
        CheckBox73.Text = readedValue
        CheckBox81.Text = readedValue
        CheckBox89.Text = readedValue
        CheckBox97.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Saturday", "no data")
        CheckBox65.Text = readedValue
        CheckBox71.Text = readedValue
        CheckBox79.Text = readedValue
        CheckBox87.Text = readedValue
        CheckBox95.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Sunday", "no data")
        CheckBox66.Text = readedValue
        CheckBox69.Text = readedValue
        CheckBox77.Text = readedValue
        CheckBox85.Text = readedValue
        CheckBox93.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Stirrerenabled", "no data")
        CheckBox68.Text = readedValue
        CheckBox76.Text = readedValue
        CheckBox84.Text = readedValue
        CheckBox92.Text = readedValue
        CheckBox100.Text = readedValue


        'delay doses
        readedValue = PolishFile.GetString("Language", "Delaydoses", "no data")
        GroupBox41.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Delay", "no data")
        Label321.Text = readedValue

        readedValue = PolishFile.GetString("Language", "For", "no data")
        Label322.Text = readedValue

        readedValue = PolishFile.GetString("Language", "H", "no data")
        Label323.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Set", "no data")
        ' The Set caption is shared by two buttons here. It is read again further down for
        ' Button41, Button5, Button115 and Button129.
        Button116.Text = readedValue
        Button105.Text = readedValue


        'personalized liquid
        readedValue = PolishFile.GetString("Language", "Personalizedliquid", "no data")
        GroupBox39.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Choosepump", "no data")
        ' ComboBox40's Choosepump prompt is assigned here, before the five pump items are replaced
        ' further down in this section.
        ComboBox40.Text = readedValue

        ' Removes the first five items, since each RemoveAt(0) shifts the rest down. The list must
        ' hold at least five items or RemoveAt throws. The Inserts then put Pump1 to Pump5 back at
        ' indexes 0 to 4, ahead of any further items.
        ComboBox42.Items.RemoveAt(0)
        ComboBox42.Items.RemoveAt(0)
        ComboBox42.Items.RemoveAt(0)
        ComboBox42.Items.RemoveAt(0)
        ComboBox42.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "Pump1", "no data")
        ComboBox42.Items.Insert(0, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump2", "no data")
        ComboBox42.Items.Insert(1, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump3", "no data")
        ComboBox42.Items.Insert(2, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump4", "no data")
        ComboBox42.Items.Insert(3, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump5", "no data")
        ComboBox42.Items.Insert(4, readedValue)

        ' Same five-item replacement as ComboBox42 above. The Pump1 to Pump5 keys are read again
        ' rather than reused, so each Insert still sits right after the lookup whose value it
        ' uses.
        ComboBox40.Items.RemoveAt(0)
        ComboBox40.Items.RemoveAt(0)
        ComboBox40.Items.RemoveAt(0)
        ComboBox40.Items.RemoveAt(0)
        ComboBox40.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "Pump1", "no data")
        ComboBox40.Items.Insert(0, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump2", "no data")
        ComboBox40.Items.Insert(1, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump3", "no data")
        ComboBox40.Items.Insert(2, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump4", "no data")
        ComboBox40.Items.Insert(3, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump5", "no data")
        ComboBox40.Items.Insert(4, readedValue)


        ' Unlike the pump pickers, the On/Off boxes use Add, which appends to the end. If a box
        ' holds exactly two items, On lands at index 0 and Off at index 1. If it held a third item
        ' X, the result would be X, On, Off.
        ComboBox33.Items.RemoveAt(0)
        ComboBox33.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "On", "no data")
        ComboBox33.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Off", "no data")
        ComboBox33.Items.Add(readedValue)

        ' ComboBox34 to ComboBox37 repeat the same two-item On/Off rebuild, each with its own pair
        ' of lookups.
        ComboBox34.Items.RemoveAt(0)
        ComboBox34.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "On", "no data")
        ComboBox34.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Off", "no data")
        ComboBox34.Items.Add(readedValue)

        ComboBox35.Items.RemoveAt(0)
        ComboBox35.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "On", "no data")
        ComboBox35.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Off", "no data")
        ComboBox35.Items.Add(readedValue)

        ComboBox36.Items.RemoveAt(0)
        ComboBox36.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "On", "no data")
        ComboBox36.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Off", "no data")
        ComboBox36.Items.Add(readedValue)

        ComboBox37.Items.RemoveAt(0)
        ComboBox37.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "On", "no data")
        ComboBox37.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Off", "no data")
        ComboBox37.Items.Add(readedValue)


        'manual pump control
        readedValue = PolishFile.GetString("Language", "Manualpumpcontrol", "no data")
        GroupBox10.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Off", "no data")
        ' The Off caption goes to five labels. Only Label43 is switched to AutoSize, so it resizes
        ' to fit the translated text, while the others keep their designed size.
        Label43.Text = readedValue
        Label43.AutoSize = True
        Label40.Text = readedValue
        Label14.Text = readedValue
        Label16.Text = readedValue
        Label201.Text = readedValue


        ' Each speed list drops three items and appends Precise, Moderate and Fast. With exactly
        ' three items beforehand, they end at indexes 0, 1 and 2 in that order, and the same holds
        ' for ComboBox16 to ComboBox19.
        ComboBox15.Items.RemoveAt(0)
        ComboBox15.Items.RemoveAt(0)
        ComboBox15.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "Precise", "no data")
        ComboBox15.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Moderate", "no data")
        ComboBox15.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Fast", "no data")
        ComboBox15.Items.Add(readedValue)

        ComboBox16.Items.RemoveAt(0)
        ComboBox16.Items.RemoveAt(0)
        ComboBox16.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "Precise", "no data")
        ComboBox16.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Moderate", "no data")
        ComboBox16.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Fast", "no data")
        ComboBox16.Items.Add(readedValue)

        ComboBox17.Items.RemoveAt(0)
        ComboBox17.Items.RemoveAt(0)
        ComboBox17.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "Precise", "no data")
        ComboBox17.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Moderate", "no data")
        ComboBox17.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Fast", "no data")
        ComboBox17.Items.Add(readedValue)

        ComboBox18.Items.RemoveAt(0)
        ComboBox18.Items.RemoveAt(0)
        ComboBox18.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "Precise", "no data")
        ComboBox18.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Moderate", "no data")
        ComboBox18.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Fast", "no data")
        ComboBox18.Items.Add(readedValue)

        ComboBox19.Items.RemoveAt(0)
        ComboBox19.Items.RemoveAt(0)
        ComboBox19.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "Precise", "no data")
        ComboBox19.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Moderate", "no data")
        ComboBox19.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Fast", "no data")
        ComboBox19.Items.Add(readedValue)

        'pump calibration
        readedValue = PolishFile.GetString("Language", "Pumpcalibration", "no data")
        GroupBox1.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Calibrationmode", "no data")
        CheckBox41.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Worktime", "no data")
        readedValue = PolishFile.GetString("Language", "Averageflow", "no data")
        Label210.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Manualdose", "no data")
        Label310.Text = readedValue


        readedValue = PolishFile.GetString("Language", "Choosepump", "no data")
        ' ComboBox39 and ComboBox13 below each get the Choosepump prompt and then the same
        ' five-item pump replacement by Insert, so Pump1 to Pump5 sit at indexes 0 to 4.
        ComboBox39.Text = readedValue

        ComboBox39.Items.RemoveAt(0)
        ComboBox39.Items.RemoveAt(0)
        ComboBox39.Items.RemoveAt(0)
        ComboBox39.Items.RemoveAt(0)
        ComboBox39.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "Pump1", "no data")
        ComboBox39.Items.Insert(0, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump2", "no data")
        ComboBox39.Items.Insert(1, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump3", "no data")
        ComboBox39.Items.Insert(2, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump4", "no data")
        ComboBox39.Items.Insert(3, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump5", "no data")
        ComboBox39.Items.Insert(4, readedValue)


        readedValue = PolishFile.GetString("Language", "Choosepump", "no data")
        ComboBox13.Text = readedValue

        ComboBox13.Items.RemoveAt(0)
        ComboBox13.Items.RemoveAt(0)
        ComboBox13.Items.RemoveAt(0)
        ComboBox13.Items.RemoveAt(0)
        ComboBox13.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "Pump1", "no data")
        ComboBox13.Items.Insert(0, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump2", "no data")
        ComboBox13.Items.Insert(1, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump3", "no data")
        ComboBox13.Items.Insert(2, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump4", "no data")
        ComboBox13.Items.Insert(3, readedValue)
        readedValue = PolishFile.GetString("Language", "Pump5", "no data")
        ComboBox13.Items.Insert(4, readedValue)

        readedValue = PolishFile.GetString("Language", "Amount", "no data")
        Label84.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Calibrationlevel", "no data")
        ComboBox14.Text = readedValue

        ' Only the first item of ComboBox14 is removed, and the 10ml caption is appended at the
        ' end. Any later items therefore move ahead of it: items A, B become B, 10ml.
        ComboBox14.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "10ml", "no data")
        ComboBox14.Items.Add(readedValue)

        readedValue = PolishFile.GetString("Language", "Startcalibration", "no data")
        Button37.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Readcalibration", "no data")
        Button64.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Checkcalibration", "no data")
        Button42.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Startdose", "no data")
        Button89.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Saveresults", "no data")
        Button38.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Applydose", "no data")
        Button48.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Preciseflowadjustment", "no data")
        CheckBox50.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Liquidlowlevelalarm", "no data")
        GroupBox45.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Set", "no data")
        Button41.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Magneticstirrersettings", "no data")
        GroupBox44.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Stirrermodel", "no data")
        Label344.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Stirringtime", "no data")
        Label341.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Seconds", "no data")
        Label342.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Read", "no data")
        Button133.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Save", "no data")
        Button132.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Capacity", "no data")
        Label80.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Liquidleft", "no data")
        Label5.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Dailydose2", "no data")
        Label139.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Daysleft", "no data")
        Label129.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Refill_label", "no data")
        Label196.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Refill", "no data")
        ' The Refill caption is shared by five buttons, while Refill_label above is a separate key
        ' for Label196.
        Button4.Text = readedValue
        Button17.Text = readedValue
        Button27.Text = readedValue
        Button31.Text = readedValue
        Button33.Text = readedValue


        'auto topoff system
        readedValue = PolishFile.GetString("Language", "Autotopoffsystem", "no data")
        VGroupBox6.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Dcpumpcontrol", "no data")
        VGroupBox7.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Refilltime", "no data")
        Label85.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Unsuccesfulalarm", "no data")
        CheckBox43.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Shortbeep", "no data")
        CheckBox44.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Opticalsensor", "no data")
        CheckBox49.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Uppersensor", "no data")
        CheckBox52.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Soundalarm", "no data")
        CheckBox42.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Activealarmtime", "no data")
        Label324.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Alarmtype", "no data")
        ' ComboBox7 gets its Alarmtype prompt here; its five list items are replaced later, in the
        ' temperature section.
        ComboBox7.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Testalarm", "no data")
        Button32.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Resetatoalarm", "no data")
        Button12.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Manualturnon", "no data")
        Button13.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Pumppower", "no data")
        Label32.Text = readedValue

        'AUTOmatic top of
        readedValue = PolishFile.GetString("Language", "Atoenabled", "no data")
        CheckBox1.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Atodelay", "no data")
        Label317.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Turnoffato", "no data")
        Label261.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Intimebetween", "no data")
        Label262.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Readsettings", "no data")
        Button117.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Savesettings", "no data")
        Button15.Text = readedValue

        'water temperature sensor
        readedValue = PolishFile.GetString("Language", "Temperaturesensor", "no data")
        VGroupBox8.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Resethightemp", "no data")
        Button43.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Resetlowtemp", "no data")
        Button44.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Temperaturealarm", "no data")
        ' Label269 was already set from this key in the alarms section. Repeating it leaves the
        ' text unchanged, because the key is the same.
        Label269.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Lowtemp", "no data")
        Label88.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Hightemp", "no data")
        Label120.Text = readedValue

        ' ComboBox32 is rebuilt as eight entries: seven weekdays, then Disabled. With exactly
        ' eight items beforehand, Monday ends at index 0, Sunday at index 6 and Disabled at index
        ' 7.
        ComboBox32.Items.RemoveAt(0)
        ComboBox32.Items.RemoveAt(0)
        ComboBox32.Items.RemoveAt(0)
        ComboBox32.Items.RemoveAt(0)
        ComboBox32.Items.RemoveAt(0)
        ComboBox32.Items.RemoveAt(0)
        ComboBox32.Items.RemoveAt(0)
        ComboBox32.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "Monday", "no data")
        ComboBox32.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Tuesday", "no data")
        ComboBox32.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Wednesday", "no data")
        ComboBox32.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Thursday", "no data")
        ComboBox32.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Friday", "no data")
        ComboBox32.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Saturday", "no data")
        ComboBox32.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Sunday", "no data")
        ComboBox32.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Disabled", "no data")
        ComboBox32.Items.Add(readedValue)

        ' Five removals are matched by five appended alarm types. With exactly five items
        ' beforehand, Alarmtype1 ends at index 0 and Alarmtype5 at index 4.
        ComboBox7.Items.RemoveAt(0)
        ComboBox7.Items.RemoveAt(0)
        ComboBox7.Items.RemoveAt(0)
        ComboBox7.Items.RemoveAt(0)
        ComboBox7.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "Alarmtype1", "no data")
        ComboBox7.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Alarmtype2", "no data")
        ComboBox7.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Alarmtype3", "no data")
        ComboBox7.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Alarmtype4", "no data")
        ComboBox7.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Alarmtype5", "no data")
        ComboBox7.Items.Add(readedValue)

        ' The unit list keeps Celsius before Fahrenheit: with exactly two items beforehand, they
        ' end at indexes 0 and 1.
        ComboBox31.Items.RemoveAt(0)
        ComboBox31.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "Celsiusdegree", "no data")
        ComboBox31.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Fahrenheitdegree", "no data")
        ComboBox31.Items.Add(readedValue)


        'cool breeze
        readedValue = PolishFile.GetString("Language", "Coolbreezestarton", "no data")
        CheckBox101.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Savesettings", "no data")
        Button47.Text = readedValue


        'awc tab
        readedValue = PolishFile.GetString("Language", "Awcdosingpumps", "no data")
        CheckBox51.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Awcdcpumps", "no data")
        CheckBox67.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Aquariumwatervolume", "no data")
        Label133.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Weeklywaterchange", "no data")
        Label184.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Weeklywaterchange%", "no data")
        Label231.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Dailywaterchange", "no data")
        Label225.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Singlewaterchange", "no data")
        Label228.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Pump4wastewater", "no data")
        Label234.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Pump5freshwater", "no data")
        Label235.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Liters", "no data")
        ' The Liters unit caption is copied into four labels on the AWC tab.
        Label143.Text = readedValue
        Label185.Text = readedValue
        Label227.Text = readedValue
        Label230.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Dcpumpsettings", "no data")
        Label333.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Worktime", "no data")

        readedValue = PolishFile.GetString("Language", "Averageflow", "no data")


        readedValue = PolishFile.GetString("Language", "Startcalibration2", "no data")
        ' This uses its own key, Startcalibration2, not the Startcalibration key used for Button37
        ' on the liquid setup tab.
        Button128.Text = readedValue


        readedValue = PolishFile.GetString("Language", "Readcalibration", "no data")
        Button130.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Testdc1", "no data")
        Button124.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Testdc2", "no data")
        Button126.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Read", "no data")
        Button66.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Savesettings", "no data")
        Button67.Text = readedValue


        'system tab 
        readedValue = PolishFile.GetString("Language", "Instruction", "no data")
        Label248.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Dosermanagement", "no data")
        GroupBox28.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Defaultsettings", "no data")
        Button1.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Cleanmemory", "no data")
        Button26.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Softreset", "no data")
        Button23.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Emergencyconnect", "no data")
        Button49.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Firmwareupgrade", "no data")
        Button25.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Memorybackup", "no data")
        Button59.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Restorebackup", "no data")
        Button78.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Calibrationbackup", "no data")
        Button110.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Calibrationrestore", "no data")
        Button111.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Datetimesettings", "no data")
        GroupBox24.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Sensorcheck", "no data")
        CheckBox53.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Usertime", "no data")
        CheckBox4.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Calibrationmode", "no data")
        CheckBox59.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Set", "no data")
        Button5.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Opticalsensorconfig", "no data")
        GroupBox40.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Usesensoras", "no data")
        Label320.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Set", "no data")
        Button115.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Dosernamenumber", "no data")
        GroupBox43.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Set", "no data")
        Button129.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Firmwareupgrade", "no data")
        ' The Firmwareupgrade key labels both Button25 in the management group and GroupBox26, so
        ' they always show the same words.
        GroupBox26.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Languagesettings", "no data")
        GroupBox14.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Chooselanguage", "no data")
        ComboBox44.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Read", "no data")
        Button131.Text = readedValue

        readedValue = PolishFile.GetString("Language", "Save", "no data")
        Button134.Text = readedValue

        ' ComboBox44 uses Insert at 0 and 1, so Language1 and Language2 always lead the list,
        ' whatever items follow the first two.
        ComboBox44.Items.RemoveAt(0)
        ComboBox44.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "Language1", "no data")
        ComboBox44.Items.Insert(0, readedValue)
        readedValue = PolishFile.GetString("Language", "Language2", "no data")
        ComboBox44.Items.Insert(1, readedValue)


        ' ComboBox41 appends its two modes with Add. With exactly two items beforehand, Atomode1
        ' is at index 0 and Atomode2 at index 1.
        ComboBox41.Items.RemoveAt(0)
        ComboBox41.Items.RemoveAt(0)
        readedValue = PolishFile.GetString("Language", "Atomode1", "no data")
        ComboBox41.Items.Add(readedValue)
        readedValue = PolishFile.GetString("Language", "Atomode2", "no data")
        ComboBox41.Items.Add(readedValue)


        readedValue = PolishFile.GetString("Language", "No", "no data")
        ' The same No key is read before each of the four alarm status labels, so all four start
        ' with identical text.
        Label270.Text = readedValue
        readedValue = PolishFile.GetString("Language", "No", "no data")
        Label272.Text = readedValue
        readedValue = PolishFile.GetString("Language", "No", "no data")
        Label274.Text = readedValue
        readedValue = PolishFile.GetString("Language", "No", "no data")
        Label276.Text = readedValue

        readedValue = PolishFile.GetString("Language", "stirmethod", "no data")
        Label165.Text = readedValue

        readedValue = PolishFile.GetString("Language", "stirhand", "no data")
        Button135.Text = readedValue

    End Sub

    ''' <summary>
    ''' Opens SerialPort1 on the name chosen in ComboBox1 at 19200 baud, 8 data bits, no parity and
    ''' one stop bit, then unlocks the device controls. The port name and line settings are applied
    ''' before Open. Open throws if the name is not a usable port or the port is already in use. No
    ''' handler is present here, so that exception goes to the caller before any status text or
    ''' button changes happen.
    ''' </summary>
    Private Sub connect()
        portcomname = ComboBox1.Text                             'sensor wskazujacy jaki jest wybranyy port 
        SerialPort1.PortName = portcomname                       'ustawienie portu na wybrany w comboboxie
        SerialPort1.BaudRate = 19200                             'preskaler
        SerialPort1.Parity = IO.Ports.Parity.None
        SerialPort1.DataBits = 8
        SerialPort1.StopBits = IO.Ports.StopBits.One
        ' ReadTimeout and WriteTimeout are in milliseconds, so a single read or write waits up to
        ' ten seconds. write depends on ReadTimeout both for its wait loop and for its Read call.
        SerialPort1.ReadTimeout = 10000
        ' Both buffers are enlarged to 128000 bytes, so a long reply or command can be queued
        ' without filling the driver buffer.
        SerialPort1.ReadBufferSize = 128000
        SerialPort1.WriteBufferSize = 128000
        SerialPort1.WriteTimeout = 10000
        SerialPort1.Open()  ' otwarcie portu
        ' RTS is raised and DTR is held low only after Open, so these line states are set on the
        ' open port.
        SerialPort1.RtsEnable = True
        SerialPort1.DtrEnable = False
        ' Discarding both buffers throws away any bytes received or queued before this point. The
        ' first reply that write reads therefore starts with the device's own response.
        SerialPort1.DiscardInBuffer()
        SerialPort1.DiscardOutBuffer()
        TSL2.Text = "Connected"


        ' The device command buttons become usable only after a successful Open, because an
        ' exception from Open skips these lines.
        Button5.Enabled = True
        Button16.Enabled = True
        Button18.Enabled = True
        Button23.Enabled = True
        Button25.Enabled = True
        Button49.Enabled = True
        Button26.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        Button1.Enabled = True

        ' Button2 and ComboBox1 are disabled so the port cannot be reopened or renamed while it is
        ' in use.
        Button2.Enabled = False
        ComboBox1.Enabled = False
        pause(2000)
    End Sub

    '################# transmisja danych ##########################
    Public Sub write(ByVal str_write As String)            'deklaracja connection
        ' Errors from the encoding, sending and receiving steps below jump to err_COM, so a
        ' timeout or a port failure does not reach the caller.
        On Error GoTo err_COM
        Dim pbuff_send(), pbuff_receive() As Byte  'deklaracja tablic danych
        ' ASCII encoding maps each character to one byte; characters above 127 are sent as a
        ' question mark.
        pbuff_send = System.Text.Encoding.ASCII.GetBytes(str_write)
        pause(50)
        SerialPort1.Write(pbuff_send, 0, pbuff_send.Length)
        ' ReDim allocates 1001 zeroed bytes, of which only index 0 is used. Its starting value of
        ' zero makes the loop below run at least once.
        ReDim pbuff_receive(1000)
        ' rx is cleared so that it holds only the reply to this call's command.
        rx = ""

        While pbuff_receive(0) <> 26       'Chr(26)=SUB or Ctrl+Z
            ' Waits until at least one byte is buffered or ReadTimeout has passed. If no byte
            ' arrives, the Read below times out and the error goes to err_COM.
            Dim waitTimer As System.Diagnostics.Stopwatch = System.Diagnostics.Stopwatch.StartNew()
            ' The worst case per byte is about twice ReadTimeout: up to 10 s in this spin, then up
            ' to 10 s inside Read. A silent device therefore costs roughly 20 s before err_COM
            ' runs, and the spin keeps the calling thread busy the whole time.
            While SerialPort1.BytesToRead <= 0 AndAlso waitTimer.ElapsedMilliseconds < SerialPort1.ReadTimeout
            End While
            ' Exactly one byte is read into index 0, which the loop condition then compares with
            ' 26.
            SerialPort1.Read(pbuff_receive, 0, 1)
            ' Each byte, the terminator included, is appended to rx as one ASCII character.
            rx = rx & System.Text.Encoding.ASCII.GetString(pbuff_receive, 0, 1)
        End While

        ' The last character, the Chr(26) terminator, is removed. For example, bytes O, K, 26
        ' build rx as OK plus Chr(26), which becomes OK. A reply made of the terminator alone
        ' leaves rx empty.
        rx = Microsoft.VisualBasic.Left(rx, Len(rx) - 1)
        ' TS3 shows the stripped reply, the same text that stays in rx after write returns.
        TS3.Text = rx
        ' Exit Sub keeps a successful exchange from running into the error handler below.
        Exit Sub

err_COM:
        ' The error is cleared and disconnect is called before the status text is set and the
        ' message box blocks, so the port handling runs even if the user takes a while to dismiss
        ' the message.
        Err.Clear()
        disconnect()
        TSL2.Text = "Disconnected."
        MsgBox("Please check connection - looks like your Kore dosing station is not connected to application. Choose proper COM used during device instalation procedure than press Connect button on first page of application...", MsgBoxStyle.Critical, "Transmission error...")
    End Sub
End Class

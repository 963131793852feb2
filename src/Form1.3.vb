' Applies French captions to this form. french() opens french.ini in the executable's folder
' through IniFile and reads each string from the file's "Language" section. Each string is written
' to the Text of labels, buttons, check boxes, group boxes, tab pages and combo-box prompts. One
' key often feeds several controls, passed along in the reused Ra_1 variable. For drop-down lists
' it removes a fixed number of leading entries and then inserts or appends translated ones. That
' only works when each list holds at least as many entries as are removed. The method overwrites
' what it touches and never restores anything, including status labels that other code may have
' filled.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs top to bottom with no error handling, so the first call that throws stops it. For
    ''' example, a RemoveAt on a list that is too short leaves every later control with whatever
    ''' text it already had. Repeat calls give the same result only while each list holds exactly
    ''' the number of entries removed from it. Lists that are longer drift on each call, as traced
    ''' at ComboBox33 below.
    ''' </summary>
    Private Sub french()

        ' The path is built from the application's own folder, not the current directory, so
        ' french.ini has to sit beside the program. This single IniFile instance serves every
        ' lookup in the method.
        Dim La_1 As IniFile = New IniFile(My.Application.Info.DirectoryPath & "\french.ini")

        ' Every lookup uses the "Language" section and passes "no data" as the third argument, so
        ' whatever GetString yields for a missing entry becomes a visible caption. Keys must match
        ' the file as written here, including the spaces in "ml today" and "Connection tab" and
        ' the percent sign in "Weeklywaterchange%".
        Dim Ra_1 As String = La_1.GetString("Language", "Readsettings", "no data")
        Button113.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Connect", "no data")
        Button2.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Disconnect", "no data")
        Button112.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "BluetoothConnection", "no data")
        VGroupBox2.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "PortCom", "no data")
        Label15.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "WaterTemperature", "no data")
        VGroupBox4.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Actual", "no data")
        Label48.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Highest", "no data")
        Label49.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Lowest", "no data")
        Label86.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Refresh", "no data")
        Button114.Text = Ra_1
        ' Label269 is given the "Temperaturealarm" text here and again in the temperature section
        ' further down. Both reads use the same key, so the label ends with the same string either
        ' way.
        Ra_1 = La_1.GetString("Language", "Activealarms", "no data")
        VGroupBox1.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Temperaturealarm", "no data")
        Label269.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Atoalarm", "no data")
        Label273.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Liquidalarm", "no data")
        Label271.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Highwater", "no data")
        Label275.Text = Ra_1
        ' Button11 gets the "Check" text. Like every caption here, it is a plain Text assignment
        ' and does not affect the button's handler.
        Ra_1 = La_1.GetString("Language", "Check", "no data")
        Button11.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Pumpactivities", "no data")
        VGroupBox9.Text = Ra_1
        ' One "Dosed" string goes to five labels, and the "ml today" string below goes to five
        ' more. Nothing loops over these controls, so each one must be listed by name and a new
        ' label in the same row needs its own line.
        Ra_1 = La_1.GetString("Language", "Dosed", "no data")
        Label280.Text = Ra_1
        Label279.Text = Ra_1
        Label278.Text = Ra_1
        Label277.Text = Ra_1
        Label281.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "ml today", "no data")
        Label293.Text = Ra_1
        Label296.Text = Ra_1
        Label292.Text = Ra_1
        Label294.Text = Ra_1
        Label295.Text = Ra_1
        ' Each tab caption is an independent assignment to a TabPage's Text, so the order in which
        ' the pages are set has no effect on the result.
        Ra_1 = La_1.GetString("Language", "Connection tab", "no data")
        TabPage1.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Dose settings tab", "no data")
        TabPage3.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Advance dose tab", "no data")
        TabPage5.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Manual control tab", "no data")
        TabPage7.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Liquid setup tab", "no data")
        TabPage8.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Ato settings tab", "no data")
        TabPage2.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "AWC tab", "no data")
        TabPage6.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "System tab", "no data")
        TabPage9.Text = Ra_1
        ' The "Dailydose" key is read here for GroupBox6 and read again a few lines down for
        ' Label33, so both controls show the same text.
        Ra_1 = La_1.GetString("Language", "Dailydose", "no data")
        GroupBox6.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Savesettings", "no data")
        Label131.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Channelonoff", "no data")
        Label264.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Dailydose", "no data")
        Label33.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Dosesperday", "no data")
        Label9.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Perdose", "no data")
        Label171.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Dosetime", "no data")
        Label183.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Schedule", "no data")
        Label182.Text = Ra_1
        ' One "Read" string is shared by six buttons, and the "Save" string that follows by six
        ' more, because Ra_1 keeps its value until the next GetString call.
        Ra_1 = La_1.GetString("Language", "Read", "no data")
        Button35.Text = Ra_1
        Button98.Text = Ra_1
        Button100.Text = Ra_1
        Button101.Text = Ra_1
        Button102.Text = Ra_1
        Button103.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Save", "no data")
        Button36.Text = Ra_1
        Button90.Text = Ra_1
        Button91.Text = Ra_1
        Button92.Text = Ra_1
        Button93.Text = Ra_1
        Button94.Text = Ra_1
        ' Each pump name goes to a check box, a label and a group box at once. The same five pump
        ' keys are read again later to rebuild several pump-selection lists, so editing a pump
        ' entry in the file changes all of these places together.
        Ra_1 = La_1.GetString("Language", "Pump1", "no data")
        CheckBox6.Text = Ra_1
        Label311.Text = Ra_1
        GroupBox11.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Pump2", "no data")
        CheckBox8.Text = Ra_1
        Label312.Text = Ra_1
        GroupBox9.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Pump3", "no data")
        CheckBox38.Text = Ra_1
        Label313.Text = Ra_1
        GroupBox5.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Pump4", "no data")
        CheckBox39.Text = Ra_1
        Label314.Text = Ra_1
        GroupBox3.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Pump5", "no data")
        CheckBox40.Text = Ra_1
        Label315.Text = Ra_1
        GroupBox2.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Advancedoseconfiguration", "no data")
        GroupBox27.Text = Ra_1
        ' Each weekday string is written to five check boxes. The control numbers are not in day
        ' order within a set (Tuesday gets CheckBox72 and Friday CheckBox73), so a new day control
        ' has to be matched by name, not by numbering.
        Ra_1 = La_1.GetString("Language", "Monday", "no data")
        CheckBox60.Text = Ra_1
        CheckBox70.Text = Ra_1
        CheckBox78.Text = Ra_1
        CheckBox86.Text = Ra_1
        CheckBox94.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Tuesday", "no data")
        CheckBox61.Text = Ra_1
        CheckBox72.Text = Ra_1
        CheckBox80.Text = Ra_1
        CheckBox88.Text = Ra_1
        CheckBox96.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Wednesday", "no data")
        CheckBox62.Text = Ra_1
        CheckBox74.Text = Ra_1
        CheckBox82.Text = Ra_1
        CheckBox90.Text = Ra_1
        CheckBox98.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Thursday", "no data")
        CheckBox63.Text = Ra_1
        CheckBox75.Text = Ra_1
        CheckBox83.Text = Ra_1
        CheckBox91.Text = Ra_1
        CheckBox99.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Friday", "no data")
        CheckBox64.Text = Ra_1
        CheckBox73.Text = Ra_1
        CheckBox81.Text = Ra_1
        CheckBox89.Text = Ra_1
        CheckBox97.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Saturday", "no data")
        CheckBox65.Text = Ra_1
        CheckBox71.Text = Ra_1
        CheckBox79.Text = Ra_1
        CheckBox87.Text = Ra_1
        CheckBox95.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Sunday", "no data")
        CheckBox66.Text = Ra_1
        CheckBox69.Text = Ra_1
        CheckBox77.Text = Ra_1
        CheckBox85.Text = Ra_1
        CheckBox93.Text = Ra_1
        ' "Stirrerenabled" is applied to five check boxes that sit next to the weekday check boxes
        ' in numbering.
        Ra_1 = La_1.GetString("Language", "Stirrerenabled", "no data")
        CheckBox68.Text = Ra_1
        CheckBox76.Text = Ra_1
        CheckBox84.Text = Ra_1
        CheckBox92.Text = Ra_1
        CheckBox100.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Delaydoses", "no data")
        GroupBox41.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Delay", "no data")
        Label321.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "For", "no data")
        Label322.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "H", "no data")
        Label323.Text = Ra_1
        ' "Set" is read here for two buttons and read again separately later for Button41,
        ' Button5, Button115 and Button129. Each read returns the same entry.
        Ra_1 = La_1.GetString("Language", "Set", "no data")
        Button116.Text = Ra_1
        Button105.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Personalizedliquid", "no data")
        GroupBox39.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Choosepump", "no data")
        ' Only the prompt Text of ComboBox40 is set here. Its item list is rebuilt further down,
        ' after ComboBox42's.
        ComboBox40.Text = Ra_1
        ' Calling RemoveAt(0) five times clears the first five designer entries. The French ones are
        ' then inserted at indexes 0 to 4, so index 0 is still pump 1 and any code reading
        ' SelectedIndex sees the same numbering. A list with fewer than five entries throws
        ' ArgumentOutOfRangeException here, and every caption after this point stays untranslated.
        ' A list with more keeps its extra entries after the new ones, at their own indexes.
        ComboBox42.Items.RemoveAt(0)
        ComboBox42.Items.RemoveAt(0)
        ComboBox42.Items.RemoveAt(0)
        ComboBox42.Items.RemoveAt(0)
        ComboBox42.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "Pump1", "no data")
        ComboBox42.Items.Insert(0, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump2", "no data")
        ComboBox42.Items.Insert(1, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump3", "no data")
        ComboBox42.Items.Insert(2, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump4", "no data")
        ComboBox42.Items.Insert(3, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump5", "no data")
        ComboBox42.Items.Insert(4, Ra_1)
        ' ComboBox40 is rebuilt exactly like ComboBox42 from the same five pump keys. Both lists
        ' therefore end with identical French entries at indexes 0 to 4.
        ComboBox40.Items.RemoveAt(0)
        ComboBox40.Items.RemoveAt(0)
        ComboBox40.Items.RemoveAt(0)
        ComboBox40.Items.RemoveAt(0)
        ComboBox40.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "Pump1", "no data")
        ComboBox40.Items.Insert(0, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump2", "no data")
        ComboBox40.Items.Insert(1, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump3", "no data")
        ComboBox40.Items.Insert(2, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump4", "no data")
        ComboBox40.Items.Insert(3, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump5", "no data")
        ComboBox40.Items.Insert(4, Ra_1)
        ' Two-entry lists use Add rather than Insert, so the new text goes to the end. With
        ' exactly two entries, both are removed and "On" lands at index 0 and "Off" at index 1.
        ' With three entries [A, B, C], the result is [C, On, Off] and "On" sits at index 1. A
        ' second call on that list turns it into [Off, On, Off].
        ComboBox33.Items.RemoveAt(0)
        ComboBox33.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "On", "no data")
        ComboBox33.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Off", "no data")
        ComboBox33.Items.Add(Ra_1)
        ' ComboBox34 to ComboBox37 repeat ComboBox33's two-out, two-in pattern. Each needs at
        ' least two entries, or its RemoveAt throws and halts the rest of the method.
        ComboBox34.Items.RemoveAt(0)
        ComboBox34.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "On", "no data")
        ComboBox34.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Off", "no data")
        ComboBox34.Items.Add(Ra_1)
        ComboBox35.Items.RemoveAt(0)
        ComboBox35.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "On", "no data")
        ComboBox35.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Off", "no data")
        ComboBox35.Items.Add(Ra_1)
        ComboBox36.Items.RemoveAt(0)
        ComboBox36.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "On", "no data")
        ComboBox36.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Off", "no data")
        ComboBox36.Items.Add(Ra_1)
        ComboBox37.Items.RemoveAt(0)
        ComboBox37.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "On", "no data")
        ComboBox37.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Off", "no data")
        ComboBox37.Items.Add(Ra_1)
        ' GroupBox10's caption comes from "Manualpumpcontrol".
        Ra_1 = La_1.GetString("Language", "Manualpumpcontrol", "no data")
        GroupBox10.Text = Ra_1
        ' The "Off" string lands on five labels and replaces whatever they currently show. Calling
        ' french() while these labels display a live state resets them to this text.
        Ra_1 = La_1.GetString("Language", "Off", "no data")
        Label43.Text = Ra_1
        ' Only Label43 is switched to AutoSize, so it grows to fit the French word. The other four
        ' labels keep their designer size.
        Label43.AutoSize = True
        Label40.Text = Ra_1
        Label14.Text = Ra_1
        Label16.Text = Ra_1
        Label201.Text = Ra_1
        ' Three entries are removed and three appended. With exactly three to start, "Precise"
        ' ends at index 0, "Moderate" at 1 and "Fast" at 2. ComboBox16 to ComboBox19 follow the
        ' same pattern and the same index layout.
        ComboBox15.Items.RemoveAt(0)
        ComboBox15.Items.RemoveAt(0)
        ComboBox15.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "Precise", "no data")
        ComboBox15.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Moderate", "no data")
        ComboBox15.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Fast", "no data")
        ComboBox15.Items.Add(Ra_1)
        ComboBox16.Items.RemoveAt(0)
        ComboBox16.Items.RemoveAt(0)
        ComboBox16.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "Precise", "no data")
        ComboBox16.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Moderate", "no data")
        ComboBox16.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Fast", "no data")
        ComboBox16.Items.Add(Ra_1)
        ComboBox17.Items.RemoveAt(0)
        ComboBox17.Items.RemoveAt(0)
        ComboBox17.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "Precise", "no data")
        ComboBox17.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Moderate", "no data")
        ComboBox17.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Fast", "no data")
        ComboBox17.Items.Add(Ra_1)
        ComboBox18.Items.RemoveAt(0)
        ComboBox18.Items.RemoveAt(0)
        ComboBox18.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "Precise", "no data")
        ComboBox18.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Moderate", "no data")
        ComboBox18.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Fast", "no data")
        ComboBox18.Items.Add(Ra_1)
        ComboBox19.Items.RemoveAt(0)
        ComboBox19.Items.RemoveAt(0)
        ComboBox19.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "Precise", "no data")
        ComboBox19.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Moderate", "no data")
        ComboBox19.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Fast", "no data")
        ComboBox19.Items.Add(Ra_1)
        ' The pump-calibration group's captions start here. "Calibrationmode" is read again later
        ' for CheckBox59.
        Ra_1 = La_1.GetString("Language", "Pumpcalibration", "no data")
        GroupBox1.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Calibrationmode", "no data")
        CheckBox41.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Worktime", "no data")
        Ra_1 = La_1.GetString("Language", "Averageflow", "no data")
        Label210.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Manualdose", "no data")
        Label310.Text = Ra_1
        ' ComboBox39 gets the "Choosepump" prompt and then the same remove-five, insert-at-0-to-4
        ' rebuild used for ComboBox42 and ComboBox40.
        Ra_1 = La_1.GetString("Language", "Choosepump", "no data")
        ComboBox39.Text = Ra_1
        ComboBox39.Items.RemoveAt(0)
        ComboBox39.Items.RemoveAt(0)
        ComboBox39.Items.RemoveAt(0)
        ComboBox39.Items.RemoveAt(0)
        ComboBox39.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "Pump1", "no data")
        ComboBox39.Items.Insert(0, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump2", "no data")
        ComboBox39.Items.Insert(1, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump3", "no data")
        ComboBox39.Items.Insert(2, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump4", "no data")
        ComboBox39.Items.Insert(3, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump5", "no data")
        ComboBox39.Items.Insert(4, Ra_1)
        ' ComboBox13 repeats that prompt-then-rebuild sequence, so four lists in all end with the
        ' same pump entries.
        Ra_1 = La_1.GetString("Language", "Choosepump", "no data")
        ComboBox13.Text = Ra_1
        ComboBox13.Items.RemoveAt(0)
        ComboBox13.Items.RemoveAt(0)
        ComboBox13.Items.RemoveAt(0)
        ComboBox13.Items.RemoveAt(0)
        ComboBox13.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "Pump1", "no data")
        ComboBox13.Items.Insert(0, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump2", "no data")
        ComboBox13.Items.Insert(1, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump3", "no data")
        ComboBox13.Items.Insert(2, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump4", "no data")
        ComboBox13.Items.Insert(3, Ra_1)
        Ra_1 = La_1.GetString("Language", "Pump5", "no data")
        ComboBox13.Items.Insert(4, Ra_1)
        Ra_1 = La_1.GetString("Language", "Amount", "no data")
        Label84.Text = Ra_1
        ' ComboBox14 loses only its first entry and has "10ml" appended. With one entry to start,
        ' it ends as [10ml]. With two entries [x, y], it ends as [y, 10ml] and "10ml" sits at
        ' index 1.
        Ra_1 = La_1.GetString("Language", "Calibrationlevel", "no data")
        ComboBox14.Text = Ra_1
        ComboBox14.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "10ml", "no data")
        ComboBox14.Items.Add(Ra_1)
        ' The calibration buttons each read their own key. "Startcalibration" is separate from the
        ' "Startcalibration2" key used later for Button128.
        Ra_1 = La_1.GetString("Language", "Startcalibration", "no data")
        Button37.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Readcalibration", "no data")
        Button64.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Checkcalibration", "no data")
        Button42.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Startdose", "no data")
        Button89.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Saveresults", "no data")
        Button38.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Applydose", "no data")
        Button48.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Preciseflowadjustment", "no data")
        CheckBox50.Text = Ra_1
        ' GroupBox45 holds the liquid low-level alarm settings, and its "Set" button is Button41.
        Ra_1 = La_1.GetString("Language", "Liquidlowlevelalarm", "no data")
        GroupBox45.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Set", "no data")
        Button41.Text = Ra_1
        ' The magnetic-stirrer captions below reuse the general "Read" and "Save" keys for
        ' Button133 and Button132.
        Ra_1 = La_1.GetString("Language", "Magneticstirrersettings", "no data")
        GroupBox44.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Stirrermodel", "no data")
        Label344.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Stirringtime", "no data")
        Label341.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Seconds", "no data")
        Label342.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Read", "no data")
        Button133.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Save", "no data")
        Button132.Text = Ra_1
        ' The liquid-level labels read distinct keys. "Refill_label" is for Label196, while
        ' "Refill" is shared by the five refill buttons that follow.
        Ra_1 = La_1.GetString("Language", "Capacity", "no data")
        Label80.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Liquidleft", "no data")
        Label5.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Dailydose2", "no data")
        Label139.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Daysleft", "no data")
        Label129.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Refill_label", "no data")
        Label196.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Refill", "no data")
        Button4.Text = Ra_1
        Button17.Text = Ra_1
        Button27.Text = Ra_1
        Button31.Text = Ra_1
        Button33.Text = Ra_1
        ' The automatic top-off and DC pump captions start here and run until the temperature
        ' section.
        Ra_1 = La_1.GetString("Language", "Autotopoffsystem", "no data")
        VGroupBox6.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Dcpumpcontrol", "no data")
        VGroupBox7.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Refilltime", "no data")
        Label85.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Unsuccesfulalarm", "no data")
        CheckBox43.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Shortbeep", "no data")
        CheckBox44.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Opticalsensor", "no data")
        CheckBox49.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Uppersensor", "no data")
        CheckBox52.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Soundalarm", "no data")
        CheckBox42.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Activealarmtime", "no data")
        Label324.Text = Ra_1
        ' Only the prompt Text of ComboBox7 is set here. Its five alarm-type entries are rebuilt
        ' further down, after the temperature captions.
        Ra_1 = La_1.GetString("Language", "Alarmtype", "no data")
        ComboBox7.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Testalarm", "no data")
        Button32.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Resetatoalarm", "no data")
        Button12.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Manualturnon", "no data")
        Button13.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Pumppower", "no data")
        Label32.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Atoenabled", "no data")
        CheckBox1.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Atodelay", "no data")
        Label317.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Turnoffato", "no data")
        Label261.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Intimebetween", "no data")
        Label262.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Readsettings", "no data")
        Button117.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Savesettings", "no data")
        Button15.Text = Ra_1
        ' The temperature-sensor captions include a second write to Label269 that uses the same
        ' key as at the top of the method.
        Ra_1 = La_1.GetString("Language", "Temperaturesensor", "no data")
        VGroupBox8.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Resethightemp", "no data")
        Button43.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Resetlowtemp", "no data")
        Button44.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Temperaturealarm", "no data")
        Label269.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Lowtemp", "no data")
        Label88.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Hightemp", "no data")
        Label120.Text = Ra_1
        ' Eight entries are removed and eight appended. With exactly eight to start, the result is
        ' Monday at index 0 through Sunday at index 6, and "Disabled" at index 7. Fewer than eight
        ' entries throws before any day is added.
        ComboBox32.Items.RemoveAt(0)
        ComboBox32.Items.RemoveAt(0)
        ComboBox32.Items.RemoveAt(0)
        ComboBox32.Items.RemoveAt(0)
        ComboBox32.Items.RemoveAt(0)
        ComboBox32.Items.RemoveAt(0)
        ComboBox32.Items.RemoveAt(0)
        ComboBox32.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "Monday", "no data")
        ComboBox32.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Tuesday", "no data")
        ComboBox32.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Wednesday", "no data")
        ComboBox32.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Thursday", "no data")
        ComboBox32.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Friday", "no data")
        ComboBox32.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Saturday", "no data")
        ComboBox32.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Sunday", "no data")
        ComboBox32.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Disabled", "no data")
        ComboBox32.Items.Add(Ra_1)
        ' ComboBox7's five entries are replaced in order, so "Alarmtype1" is at index 0 and
        ' "Alarmtype5" at index 4 when the list held exactly five.
        ComboBox7.Items.RemoveAt(0)
        ComboBox7.Items.RemoveAt(0)
        ComboBox7.Items.RemoveAt(0)
        ComboBox7.Items.RemoveAt(0)
        ComboBox7.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "Alarmtype1", "no data")
        ComboBox7.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Alarmtype2", "no data")
        ComboBox7.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Alarmtype3", "no data")
        ComboBox7.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Alarmtype4", "no data")
        ComboBox7.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Alarmtype5", "no data")
        ComboBox7.Items.Add(Ra_1)
        ' With exactly two entries to start, "Celsiusdegree" ends at index 0 and
        ' "Fahrenheitdegree" at index 1.
        ComboBox31.Items.RemoveAt(0)
        ComboBox31.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "Celsiusdegree", "no data")
        ComboBox31.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Fahrenheitdegree", "no data")
        ComboBox31.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Coolbreezestarton", "no data")
        CheckBox101.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Savesettings", "no data")
        Button47.Text = Ra_1
        ' The captions for automatic water change follow. "Awcdosingpumps" and "Awcdcpumps" label
        ' the two check boxes.
        Ra_1 = La_1.GetString("Language", "Awcdosingpumps", "no data")
        CheckBox51.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Awcdcpumps", "no data")
        CheckBox67.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Aquariumwatervolume", "no data")
        Label133.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Weeklywaterchange", "no data")
        Label184.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Weeklywaterchange%", "no data")
        Label231.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Dailywaterchange", "no data")
        Label225.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Singlewaterchange", "no data")
        Label228.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Pump4wastewater", "no data")
        Label234.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Pump5freshwater", "no data")
        Label235.Text = Ra_1
        ' One "Liters" string serves four unit labels.
        Ra_1 = La_1.GetString("Language", "Liters", "no data")
        Label143.Text = Ra_1
        Label185.Text = Ra_1
        Label227.Text = Ra_1
        Label230.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Dcpumpsettings", "no data")
        Label333.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Worktime", "no data")
        Ra_1 = La_1.GetString("Language", "Averageflow", "no data")
        ' Button128 uses "Startcalibration2", not the "Startcalibration" key given to Button37, so
        ' the two buttons can carry different wording.
        Ra_1 = La_1.GetString("Language", "Startcalibration2", "no data")
        Button128.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Readcalibration", "no data")
        Button130.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Testdc1", "no data")
        Button124.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Testdc2", "no data")
        Button126.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Read", "no data")
        Button66.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Savesettings", "no data")
        Button67.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Instruction", "no data")
        Label248.Text = Ra_1
        ' The management buttons below each read a separate key. "Firmwareupgrade" is read again
        ' later for GroupBox26, so that button and that group share the text.
        Ra_1 = La_1.GetString("Language", "Dosermanagement", "no data")
        GroupBox28.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Defaultsettings", "no data")
        Button1.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Cleanmemory", "no data")
        Button26.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Softreset", "no data")
        Button23.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Emergencyconnect", "no data")
        Button49.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Firmwareupgrade", "no data")
        Button25.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Memorybackup", "no data")
        Button59.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Restorebackup", "no data")
        Button78.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Calibrationbackup", "no data")
        Button110.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Calibrationrestore", "no data")
        Button111.Text = Ra_1
        ' GroupBox24 and the check boxes after it get the date and time captions. CheckBox59
        ' reuses the "Calibrationmode" key.
        Ra_1 = La_1.GetString("Language", "Datetimesettings", "no data")
        GroupBox24.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Sensorcheck", "no data")
        CheckBox53.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Usertime", "no data")
        CheckBox4.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Calibrationmode", "no data")
        CheckBox59.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Set", "no data")
        Button5.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Opticalsensorconfig", "no data")
        GroupBox40.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Usesensoras", "no data")
        Label320.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Set", "no data")
        Button115.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Dosernamenumber", "no data")
        GroupBox43.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Set", "no data")
        Button129.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Firmwareupgrade", "no data")
        GroupBox26.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Languagesettings", "no data")
        GroupBox14.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Chooselanguage", "no data")
        ComboBox44.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Read", "no data")
        Button131.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "Save", "no data")
        Button134.Text = Ra_1
        ' The language list uses Insert at 0 and 1. Even if it held a third entry, "Language1"
        ' stays at index 0 and "Language2" at index 1, and the third entry keeps index 2.
        ComboBox44.Items.RemoveAt(0)
        ComboBox44.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "Language1", "no data")
        ComboBox44.Items.Insert(0, Ra_1)
        Ra_1 = La_1.GetString("Language", "Language2", "no data")
        ComboBox44.Items.Insert(1, Ra_1)
        ' ComboBox41 uses Add, so with exactly two starting entries "Atomode1" is at index 0 and
        ' "Atomode2" at index 1. A longer list keeps its extra entries ahead of them.
        ComboBox41.Items.RemoveAt(0)
        ComboBox41.Items.RemoveAt(0)
        Ra_1 = La_1.GetString("Language", "Atomode1", "no data")
        ComboBox41.Items.Add(Ra_1)
        Ra_1 = La_1.GetString("Language", "Atomode2", "no data")
        ComboBox41.Items.Add(Ra_1)
        ' The "No" key is read once per label and written to four labels. This replaces any text
        ' they showed, so running french() while those labels hold other text resets them.
        Ra_1 = La_1.GetString("Language", "No", "no data")
        Label270.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "No", "no data")
        Label272.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "No", "no data")
        Label274.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "No", "no data")
        Label276.Text = Ra_1


        ' These two keys are lowercase, unlike the others, and the file must spell them as written
        ' here.
        Ra_1 = La_1.GetString("Language", "stirmethod", "no data")
        Label165.Text = Ra_1
        Ra_1 = La_1.GetString("Language", "stirhand", "no data")
        Button135.Text = Ra_1
    End Sub
End Class

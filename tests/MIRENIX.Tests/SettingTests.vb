Imports System.IO
Imports MIRENIX

''' <summary>
''' code/Setting.txt holds nine "|" fields: language, time voice, four bell names, repeat and music
''' mode as numbers, and the whole station entry. Saved is the shipped content.
''' </summary>
Public Class SettingMainTests
    Const Saved As String = "th|female|bell1|bell2|bell1|bell2|1|0|http://localhost:8001/one Radio One"

    ''' <summary>
    ''' Sorting makes the comparison independent of the order in which the form fills the box.
    ''' </summary>
    Private Shared Function Items(ByVal box As ComboBox) As String()
        Return box.Items.Cast(Of String)().OrderBy(Function(s) s).ToArray()
    End Function

    ''' <summary>
    ''' The main menu item opens the form as the only MDI child.
    ''' </summary>
    Private Shared Function Open() As frm_setting_main
        MainWindow.tsm_setting_main_.PerformClick()
        Return Child(Of frm_setting_main)()
    End Function

    <Fact>
    Public Sub SettingMain_ListsSelectsEditsAndSaves()
        Dim data As String = NewData()
        Dim f = Open()
        Assert.Equal({"en", "th"}, Items(f.cb_lang))
        Assert.Equal({"female", "male"}, Items(f.cb_sound_time))
        Assert.Equal({"bell1", "bell2"}, Items(f.cb_oot_a))
        Assert.Equal({"bell1", "bell2"}, Items(f.cb_declare_b))
        Assert.Equal({"Radio One", "Radio Two"}, Items(f.cb_radio_online))
        ' The numeric fields appear as Thai text: repeat 1 and music mode 0 show the labels
        ' asserted here, and the station field shows only its name.
        Assert.Equal({"th", "female", "bell1", "bell2", "bell1", "bell2", "ไม่ทวนเสียง", "แบบลำดับ", "Radio One"},
                     {f.cb_lang.Text, f.cb_sound_time.Text, f.cb_oot_a.Text, f.cb_oot_b.Text, f.cb_declare_a.Text, f.cb_declare_b.Text, f.cb_loop.Text, f.cb_music_mode.Text, f.cb_radio_online.Text})
        Assert.False(f.cb_lang.Enabled)
        f.btn_edit.PerformClick()
        f.cb_lang.Text = "en"
        ' Changing the language refills the time-voice list from that language's folder, which
        ' offers only "female" for en.
        Assert.Equal({"female"}, Items(f.cb_sound_time))
        f.cb_sound_time.Text = "female"
        f.cb_oot_a.Text = "bell2"
        f.cb_loop.Text = "ทวนเสียง"
        f.cb_music_mode.Text = "แบบสุ่ม"
        f.cb_radio_online.Text = "Radio Two"
        f.btn_save.PerformClick()
        ' Saved back as numbers, the labels chosen above become repeat 2 and mode 1, and the
        ' station name becomes its whole entry again.
        Assert.Equal("en|female|bell2|bell2|bell1|bell2|2|1|http://localhost:8002/two Radio Two", ReadData(data, "code/Setting.txt"))
        Assert.False(f.cb_lang.Enabled)
        Assert.False(f.btn_save.Enabled)
    End Sub

    <Fact>
    Public Sub SettingMain_SaveWithoutTimeVoiceShowsMessage_AndCancelReloads()
        Dim data As String = NewData()
        Dim f = Open()
        f.btn_edit.PerformClick()
        f.cb_lang.Text = "en"
        ' Switching language clears the time voice, so Save finds it empty, shows the main-setting
        ' message and leaves the file as shipped.
        Assert.Equal("", f.cb_sound_time.Text)
        Assert.Contains("ตั้งค่าหลัก", Answer(DialogResult.OK, Sub() f.btn_save.PerformClick()))
        Assert.Equal(Saved, ReadData(data, "code/Setting.txt"))
        ' Cancel reloads the file, restoring th/female and the read-only state.
        f.btn_cal.PerformClick()
        Assert.Equal({"th", "female"}, {f.cb_lang.Text, f.cb_sound_time.Text})
        Assert.False(f.btn_save.Enabled)
    End Sub

    <Fact>
    Public Sub SettingMain_PreviewsBellsChimesAndStation_AndStop()
        Dim data As String = NewData()
        Dim bell As String = "play file://" & data & "/sound/bell/"
        Dim f = Open()
        Assert.Equal("stop" & vbLf & bell & "bell1.mp3" & vbLf, Played(Sub() f.btn_test_oot_a.PerformClick()))
        Assert.Equal("stop" & vbLf & bell & "bell2.mp3" & vbLf, Played(Sub() f.btn_test_oot_b.PerformClick()))
        Assert.Equal("stop" & vbLf & bell & "bell1.mp3" & vbLf, Played(Sub() f.btn_declare_a.PerformClick()))
        Assert.Equal("stop" & vbLf & bell & "bell2.mp3" & vbLf, Played(Sub() f.btn_declare_b.PerformClick()))
        Assert.Equal("stop" & vbLf & "play http://localhost:8001/one" & vbLf, Played(Sub() f.btn_test_radio.PerformClick()))
        Assert.Equal("stop" & vbLf, Played(Sub() f.btn_stop.PerformClick()))
    End Sub

    <Fact>
    Public Sub SettingMain_StationWhoseNameStartsALaterOnePlaysAndSavesItsOwnAddress_AndNoDotFileIsSkipped()
        Dim data As String = NewData()
        ' "Radio One FM" starts with "Radio One", so the selected station must be matched by its
        ' whole name to play and save the first entry's address.
        File.WriteAllText(Path.Combine(data, "radio_online/radio_online.txt"), "http://localhost:8001/one Radio One|http://localhost:8003/three Radio One FM")
        ' A file without a dot in sound/bell is left out of the bell lists.
        File.WriteAllText(Path.Combine(data, "sound/bell/readme"), "")
        Dim f = Open()
        Assert.Equal({"bell1", "bell2"}, Items(f.cb_oot_a))
        Assert.Equal("Radio One", f.cb_radio_online.Text)
        Assert.Equal("stop" & vbLf & "play http://localhost:8001/one" & vbLf, Played(Sub() f.btn_test_radio.PerformClick()))
        f.btn_edit.PerformClick()
        f.btn_save.PerformClick()
        Assert.Equal(Saved, ReadData(data, "code/Setting.txt"))
    End Sub

    <Fact>
    Public Sub SettingMain_OpensWithAnEmptyStationList()
        Dim data As String = NewData()
        ' An empty station list leaves that box empty while the other fields still load.
        File.WriteAllText(Path.Combine(data, "radio_online/radio_online.txt"), "")
        Dim f = Open()
        Assert.Empty(f.cb_radio_online.Items)
        Assert.Equal("th", f.cb_lang.Text)
    End Sub

    ''' <summary>Sets the clock label as Timer1 does, presses the button and waits for time_now's tick.</summary>
    Private Shared Function Announce(ByVal f As frm_setting_main, ByVal clock As String) As String
        ' Played also captures the clips played while PumpUntil runs the message loop. The wait
        ' ends when time_now stops or after five seconds, and both buttons must stay disabled
        ' during the announcement.
        Return Played(Sub()
                          f.lbl_time_now.Text = clock
                          f.btn_test_sound_time.PerformClick()
                          Assert.False(f.btn_test_oot_a.Enabled)
                          Assert.False(f.btn_test_sound_time.Enabled)
                          PumpUntil(Function() Not f.time_now.Enabled, 5)
                      End Sub)
    End Function

    <Fact>
    Public Sub SettingMain_TimeAnnouncementQueuesHourAndMinuteClipsOnTheNextTick()
        Dim data As String = NewData()
        Dim clip As String = "play file://" & data & "/sound/time/th/time/female/"
        Dim f = Open()
        ' "14:5" is traced as now, 14, hour, 5, minute clips, all from sound/time/th/time/female/.
        Assert.Equal("stop" & vbLf & clip & "now.mp3" & vbLf & clip & "14.mp3" & vbLf & clip & "hour.mp3" & vbLf & clip & "5.mp3" & vbLf & clip & "minute.mp3" & vbLf, Announce(f, "14:5"))
        ' Once time_now stops, the preview buttons are enabled again.
        Assert.True(f.btn_test_oot_a.Enabled)
        Assert.True(f.btn_test_sound_time.Enabled)
        ' With minute 0 ("9:0") the minute and "minute" clips are left out.
        Assert.Equal("stop" & vbLf & clip & "now.mp3" & vbLf & clip & "9.mp3" & vbLf & clip & "hour.mp3" & vbLf, Announce(f, "9:0"))
    End Sub
End Class

''' <summary>
''' Each day's periods are kept in code/&lt;Day&gt;.txt as "|" fields. The form shows them in pages
''' switched by clicking lbl_p1 and lbl_p2, and page 2 starts at period 13.
''' </summary>
Public Class SettingBellTests
    Private Shared Function Open(ByVal item As ToolStripMenuItem) As frm_setting_bell
        item.PerformClick()
        Return Child(Of frm_setting_bell)()
    End Function

    ''' <summary>
    ''' TrimEnd drops a trailing line break so the last field compares cleanly.
    ''' </summary>
    Private Shared Function Fields(ByVal data As String, ByVal day As String) As String()
        Return ReadData(data, "code/" & day & ".txt").TrimEnd().Split("|"c)
    End Function

    <Fact>
    Public Sub Bell_ShowsTheDayAndBothPages()
        NewData()
        Dim f = Open(MainWindow.tsm_mon)
        ' The title joins the bell menu's text and the day item's text with a space.
        Assert.Equal(MainWindow.tsm_setting_bell_.Text & " " & MainWindow.tsm_mon.Text, MainWindow.lbl_title.Text)
        Assert.Equal("วันจันทร์", f.lbl_day.Text)
        Assert.True(f.cb_day_on.Checked)
        Assert.Equal({"th", "female"}, {f.cmb_lang_loop0.Text, f.cmb_sound_time2_0.Text})
        Assert.Equal({"ช่วงที่1", "7", "30", "morning", "th", "female", "morning", "เปิดเพลง"},
                     {f.lbl_time1.Text, f.cmb_h1.Text, f.cmb_m1.Text, f.cmb_voices1.Text, f.cmb_lang_loop1.Text, f.cmb_sound_time2_1.Text, f.cmb_voices2_1.Text, f.cmb_music_mode1.Text})
        Assert.True(f.chb_oot1.Checked And f.chb_sound_time1.Checked And f.chb_voices1.Checked)
        Assert.Equal({"เปิดวิทยุ", "Radio One"}, {f.cmb_music_mode3.Text, f.cmb_radio_online3.Text})
        Assert.False(f.chb_voices2.Checked)
        Assert.False(f.GroupBox1.Enabled)
        ' Labels have no PerformClick, so Click raises OnClick through reflection.
        Click(f.lbl_p2)
        Assert.Equal({"ช่วงที่13", "15", "30", "en", "female", "home", "off"},
                     {f.lbl_time1.Text, f.cmb_h1.Text, f.cmb_m1.Text, f.cmb_lang_loop1.Text, f.cmb_sound_time2_1.Text, f.cmb_voices2_1.Text, f.cmb_music_mode1.Text})
        Assert.False(f.chb_sound_time1.Checked)
        Click(f.lbl_p1)
        Assert.Equal({"ช่วงที่1", "7", "morning"}, {f.lbl_time1.Text, f.cmb_h1.Text, f.cmb_voices1.Text})
    End Sub

    <Fact>
    Public Sub Bell_EditOnBothPagesAndSaveRewritesTheDay()
        Dim data As String = NewData()
        Dim expected() As String = Fields(data, "Mon")
        Dim f = Open(MainWindow.tsm_mon)
        f.btn_edit.PerformClick()
        f.cmb_m2.Text = "45"
        Click(f.lbl_p2)
        f.cmb_h2.Text = "16"
        f.cmb_m2.Text = "10"
        Click(f.lbl_p1)
        ' An edit on page 1 survives a switch to page 2 and back, so the pages keep their own
        ' values until Save.
        Assert.Equal("45", f.cmb_m2.Text)
        Click(f.lbl_p2)
        Assert.Equal({"16", "10"}, {f.cmb_h2.Text, f.cmb_m2.Text})
        f.cb_day_on.Checked = False
        f.btn_save.PerformClick()
        ' Index 5 takes the edited page-1 time as h:mm:ss (hour 8 kept, minute 45), 41 takes the
        ' page-2 time, and 74 takes "off" from the cleared day switch.
        expected(5) = "8:45:00"
        expected(41) = "16:10:00"
        expected(74) = "off"
        Assert.Equal(expected, Fields(data, "Mon"))
        ' After Save the form shows page 1 again, read-only.
        Assert.Equal({"ช่วงที่1", "8", "45"}, {f.lbl_time1.Text, f.cmb_h2.Text, f.cmb_m2.Text})
        Assert.False(f.cb_day_on.Checked)
        Assert.False(f.GroupBox1.Enabled)
        Assert.True(f.btn_edit.Enabled)
    End Sub

    <Fact>
    Public Sub Bell_StationWhoseNameStartsALaterOnePlaysAndSavesItsOwnAddress()
        Dim data As String = NewData()
        ' Same prefix case as on the main setting form: the preview plays the first entry's
        ' address, and Save rewrites Mon unchanged.
        File.WriteAllText(Path.Combine(data, "radio_online/radio_online.txt"), "http://localhost:8001/one Radio One|http://localhost:8003/three Radio One FM")
        Dim expected() As String = Fields(data, "Mon")
        Dim f = Open(MainWindow.tsm_mon)
        f.btn_edit.PerformClick()
        Assert.Equal("stop" & vbLf & "play http://localhost:8001/one" & vbLf, Played(Sub() f.btn_play_sound3.PerformClick()))
        f.btn_save.PerformClick()
        Assert.Equal(expected, Fields(data, "Mon"))
    End Sub

    <Fact>
    Public Sub Bell_OpensAndSavesWithAnEmptyStationList_AndSkipsAVoiceFileWithoutDot()
        Dim data As String = NewData()
        File.WriteAllText(Path.Combine(data, "radio_online/radio_online.txt"), "")
        File.WriteAllText(Path.Combine(data, "sound/time/th/voices/notes"), "")
        Dim f = Open(MainWindow.tsm_mon)
        ' With no stations the station box holds a single blank item.
        Assert.Equal({""}, f.cmb_radio_online3.Items.Cast(Of String)())
        Assert.Equal({"", "lunch", "morning"}, f.cmb_voices1.Items.Cast(Of String)().OrderBy(Function(s) s))
        f.btn_edit.PerformClick()
        f.cmb_lang_loop1.Text = "en"
        ' The round trip from th to en and back refills the second voice list from the th folder,
        ' leaving out the file without a dot.
        f.cmb_lang_loop1.Text = "th"
        Assert.Equal({"", "lunch", "morning"}, f.cmb_voices2_1.Items.Cast(Of String)().OrderBy(Function(s) s))
        f.btn_save.PerformClick()
        Assert.Equal("th,male,,", Fields(data, "Mon")(10))
    End Sub

    <Fact>
    Public Sub Bell_SaveWithoutMainTimeVoiceShowsMessageAndWritesNothing()
        Dim data As String = NewData()
        Dim before As String = ReadData(data, "code/Tue.txt")
        Dim f = Open(MainWindow.tsm_tue)
        f.btn_edit.PerformClick()
        f.cmb_lang_loop0.Text = "en"
        Assert.Equal("", f.cmb_sound_time2_0.Text)
        ' Switching the main language clears its time voice, so Save shows the main-repeat message
        ' and Tue.txt stays as it was.
        Assert.Contains("ทวนเสียงหลัก", Answer(DialogResult.OK, Sub() f.btn_save.PerformClick()))
        Assert.Equal(before, ReadData(data, "code/Tue.txt"))
    End Sub

    <Fact>
    Public Sub Bell_CopiesTheDayToAnotherButNotItself()
        Dim data As String = NewData()
        Dim f = Open(MainWindow.tsm_mon)
        f.btn_edit.PerformClick()
        f.cmb_day.Text = "จันทร์"
        ' Copying onto the day being edited is refused by disabling the copy button.
        Assert.False(f.btn_copy_ok.Enabled)
        f.cmb_day.Text = "อาทิตย์"
        ' The copy target is shown as the day's file name, "Sun" for Sunday.
        Assert.Equal("Sun", f.lbl_day_copy.Text)
        Assert.Contains("คัดลอกข้อมูล", Answer(DialogResult.OK, Sub() f.btn_copy_ok.PerformClick()))
        Assert.Equal(ReadData(data, "code/Mon.txt"), ReadData(data, "code/Sun.txt"))
    End Sub

    <Fact>
    Public Sub Bell_PreviewsVoicesAndStation_AndClosingRemovesPageFiles()
        Dim data As String = NewData()
        Dim voices As String = "play file://" & data & "/sound/time/"
        Dim f = Open(MainWindow.tsm_sat)
        Assert.Equal("วันเสาร์", f.lbl_day.Text)
        Assert.False(f.cb_day_on.Checked)
        f.btn_edit.PerformClick()
        ' The first voice preview prints two stops before playing; the second prints one.
        Assert.Equal("stop" & vbLf & "stop" & vbLf & voices & "th/voices/morning.mp3" & vbLf, Played(Sub() f.btn_voices1.PerformClick()))
        Assert.Equal("stop" & vbLf & voices & "th/voices/morning.mp3" & vbLf, Played(Sub() f.btn_voices2_1.PerformClick()))
        Assert.Equal("stop" & vbLf & "play http://localhost:8001/one" & vbLf, Played(Sub() f.btn_play_sound3.PerformClick()))
        ' While the form is open its page data sits in code/p*.txt; closing the form deletes p0 to
        ' p3.
        Assert.True(File.Exists(Path.Combine(data, "code/p1.txt")))
        f.Close()
        For Each p As String In {"p0", "p1", "p2", "p3"}
            Assert.False(File.Exists(Path.Combine(data, "code/" & p & ".txt")))
        Next
    End Sub
End Class

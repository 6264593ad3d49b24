Imports System.IO
Imports MIRENIX

''' <summary>
''' Start-up and exit tests. Jobs that end with End run in a separate Mono process through
''' Driver.Run, because End there would end the test host; the in-process checks use the main window
''' that NewData shows.
''' </summary>
Public Class StartAndExitTests
    <Fact>
    Public Sub Start_OpensMainWindowOnDataFolder_AndEndsWithMessageWhenFolderIsMissing()
        ' NewData copies the shipped tree, points the setting at the copy, shows the main window
        ' and closes any children, so the window is already visible with its background loaded
        ' here.
        Dim data As String = NewData()
        Assert.True(MainWindow.Visible)
        Assert.NotNull(MainWindow.BackgroundImage)
        ' The temporary folder made by NewData holds only the copied tree, so a sibling named
        ' "missing" does not exist; Driver answers the start-up message with Yes and prints its
        ' title as "message: ...".
        Dim output As String = Run(Path.Combine(Path.GetDirectoryName(data), "missing"))
        Assert.Contains("message: GARDENIA_BELL_SCHOOL", output)
        ' Driver prints "program returned" only after the program's entry point comes back, so its
        ' absence shows the process ended inside the program's start rather than returning
        ' normally.
        Assert.DoesNotContain("program returned", output)
    End Sub

    <Fact>
    Public Sub Exit_AsksAndEndsTheProgramOnYes()
        ' With "exit" Driver clicks tsm_exit once the main window is visible. It then cuts args to
        ' one element so the click happens only once, and answers the confirmation box with Yes.
        Dim output As String = Run(NewData(), "exit")
        Assert.Contains("main window open", output)
        Assert.Contains("message: ยืนยันออกจากโปรแกรม", output)
        ' As above, the missing "program returned" line shows that answering Yes ended the
        ' process.
        Assert.DoesNotContain("program returned", output)
    End Sub

    <Fact>
    Public Sub Exit_BothItemsAskAndKeepTheProgramOnNo()
        NewData()
        ' Both exit items, tsm_exit_ and tsm_exit, must raise the same confirmation. Answering No
        ' to each must leave the window open, which the Visible check below confirms after both
        ' clicks.
        Assert.Contains("ยืนยันออกจากโปรแกรม", Answer(DialogResult.No, Sub() MainWindow.tsm_exit_.PerformClick()))
        Assert.Contains("ยืนยันออกจากโปรแกรม", Answer(DialogResult.No, Sub() MainWindow.tsm_exit.PerformClick()))
        Assert.True(MainWindow.Visible)
    End Sub
End Class

''' <summary>
''' The serial number lives in code/Serial.txt as a single value, shown read-only until Edit.
''' </summary>
Public Class SerialTests
    <Fact>
    Public Sub Serial_ShowsEditsAndSaves()
        Dim data As String = NewData()
        MainWindow.tsm_serial.PerformClick()
        Dim f = Child(Of frm_serial_number)()
        ' Opening a child form copies the menu item's text into the main window's title label.
        Assert.Equal(MainWindow.tsm_serial.Text, MainWindow.lbl_title.Text)
        Assert.Equal("MRX-000123", f.txt_serial.Text)
        Assert.False(f.txt_serial.Enabled)
        f.btn_edit.PerformClick()
        ' The surrounding spaces are there to show the save trims the value: " MRX-999 " is
        ' written as "MRX-999".
        f.txt_serial.Text = " MRX-999 "
        f.btn_save.PerformClick()
        Assert.Equal("MRX-999", ReadData(data, "code/Serial.txt"))
        ' A successful save closes the child form, so the main window is left with no MDI
        ' children.
        Assert.Empty(MainWindow.MdiChildren)
    End Sub

    <Fact>
    Public Sub Serial_CancelRereads_AndEmptySaveShowsMessageAndWritesNothing()
        Dim data As String = NewData()
        MainWindow.tsm_serial.PerformClick()
        Dim f = Child(Of frm_serial_number)()
        f.btn_edit.PerformClick()
        f.txt_serial.Text = "changed"
        ' Cancel rereads the file instead of keeping the typed text, and returns the form to its
        ' read-only state with Save disabled.
        f.btn_cal.PerformClick()
        Assert.Equal("MRX-000123", f.txt_serial.Text)
        Assert.False(f.btn_save.Enabled)
        f.btn_edit.PerformClick()
        f.txt_serial.Text = ""
        ' Saving an empty serial shows a message whose title names the serial setting (answered
        ' OK) and leaves the file as shipped.
        Assert.Contains("ตั้งค่า Serial Number", Answer(DialogResult.OK, Sub() f.btn_save.PerformClick()))
        Assert.Equal("MRX-000123", ReadData(data, "code/Serial.txt"))
    End Sub
End Class

''' <summary>
''' Wi-Fi settings are written to two files: wifi/ssid_pass.txt as "ssid|password" and
''' wifi/wpa_supplicant.conf as a network block.
''' </summary>
Public Class WifiTests
    <Fact>
    Public Sub Wifi_ShowsAndSavesBothFiles()
        Dim data As String = NewData()
        MainWindow.tsm_wifi.PerformClick()
        Dim f = Child(Of frm_wifi)()
        Assert.Equal("school_wifi", f.txt_ssid.Text)
        Assert.Equal("bell12345", f.txt_pass.Text)
        f.btn_edit.PerformClick()
        f.txt_ssid.Text = "hall"
        f.txt_pass.Text = "secret99"
        f.btn_save.PerformClick()
        Assert.Equal("hall|secret99", ReadData(data, "wifi/ssid_pass.txt"))
        Dim conf As String = ReadData(data, "wifi/wpa_supplicant.conf")
        ' The conf block uses Environment.NewLine and a four-space indent, with both values in
        ' double quotes.
        Assert.Contains("network={" & Environment.NewLine & "    ssid=""hall""" & Environment.NewLine & "    psk=""secret99""", conf)
        Assert.Empty(MainWindow.MdiChildren)
    End Sub

    <Fact>
    Public Sub Wifi_EmptySsidOrPasswordShowsMessageAndWritesNothing()
        Dim data As String = NewData()
        MainWindow.tsm_wifi.PerformClick()
        Dim f = Child(Of frm_wifi)()
        f.btn_edit.PerformClick()
        f.txt_ssid.Text = ""
        ' Each empty field gets its own message: an empty SSID is reported first, and an empty
        ' password is reported once the SSID is filled again.
        Assert.Contains("SSID", Answer(DialogResult.OK, Sub() f.btn_save.PerformClick()))
        f.txt_ssid.Text = "hall"
        f.txt_pass.Text = ""
        Assert.Contains("Password", Answer(DialogResult.OK, Sub() f.btn_save.PerformClick()))
        Assert.Equal("school_wifi|bell12345", ReadData(data, "wifi/ssid_pass.txt"))
        ' The shipped tree has no wpa_supplicant.conf, so its absence here shows that neither
        ' failed save wrote anything.
        Assert.False(File.Exists(Path.Combine(data, "wifi/wpa_supplicant.conf")))
    End Sub
End Class

''' <summary>
''' The reboot schedule is one line "day|hour|minute" in reboot/reboot.txt; the shipped value is
''' "Sun|3|00".
''' </summary>
Public Class RebootTests
    <Fact>
    Public Sub Reboot_ShowsAndSavesTheLine()
        Dim data As String = NewData()
        MainWindow.tsm_reboot.PerformClick()
        Dim f = Child(Of frm_reboot)()
        Assert.Equal({"Sun", "3", "00"}, {f.cmb_day.Text, f.cmb_hh.Text, f.cmb_mm.Text})
        f.btn_edit.PerformClick()
        f.cmb_day.Text = "Wed"
        f.cmb_hh.Text = "22"
        f.cmb_mm.Text = "45"
        f.btn_save.PerformClick()
        Assert.Equal("Wed|22|45", ReadData(data, "reboot/reboot.txt"))
        Assert.Empty(MainWindow.MdiChildren)
    End Sub

    <Fact>
    Public Sub Reboot_ShortEmptyOrMissingFileShowsBlanks()
        Dim data As String = NewData()
        Dim file As String = Path.Combine(data, "reboot/reboot.txt")
        ' A line with only two fields fills day and hour and leaves the minute box blank, without
        ' an error.
        IO.File.WriteAllText(file, "Mon|7")
        MainWindow.tsm_reboot.PerformClick()
        Dim f = Child(Of frm_reboot)()
        Assert.Equal({"Mon", "7", ""}, {f.cmb_day.Text, f.cmb_hh.Text, f.cmb_mm.Text})
        IO.File.WriteAllText(file, "")
        ' With the file now empty, Cancel rereads it and must leave Save disabled.
        f.btn_cal.PerformClick()
        Assert.False(f.btn_save.Enabled)
        IO.File.Delete(file)
        ' To test a missing file the form is closed and reopened, because only opening or Cancel
        ' reads the file.
        MainWindow.CloseAllChildForm()
        MainWindow.tsm_reboot.PerformClick()
        f = Child(Of frm_reboot)()
        Assert.Equal({"", "", ""}, {f.cmb_day.Text, f.cmb_hh.Text, f.cmb_mm.Text})
    End Sub
End Class

''' <summary>
''' radio_online/radio_online.txt holds stations joined by "|". Each entry is an address, a space
''' and a name, and the list box shows whole entries in file order.
''' </summary>
Public Class RadioTests
    Const One As String = "http://localhost:8001/one Radio One"
    Const Two As String = "http://localhost:8002/two Radio Two"

    <Fact>
    Public Sub Radio_ListsAddsEditsAndDeletes()
        Dim data As String = NewData()
        MainWindow.tsm_radio.PerformClick()
        Dim f = Child(Of frm_add_del_radio)()
        Assert.Equal({One, Two}, f.lb_radio_list.Items.Cast(Of String)())
        f.btn_add.PerformClick()
        f.txt_radio.Text = "http://localhost:8003/three"
        f.txt_note.Text = "Radio Three"
        ' Adding appends a new "address name" entry after the existing ones.
        f.btn_save.PerformClick()
        Assert.Equal(One & "|" & Two & "|http://localhost:8003/three Radio Three", ReadData(data, "radio_online/radio_online.txt"))
        Assert.Equal(3, f.lb_radio_list.Items.Count)
        f.lb_radio_list.SelectedIndex = 1
        ' Selecting an entry fills the name box with the text after the address.
        Assert.Equal("Radio Two", f.txt_note.Text)
        f.btn_edit.PerformClick()
        f.txt_note.Text = "Radio 2"
        ' Editing rewrites only the selected entry, in place.
        f.btn_save.PerformClick()
        Assert.Equal(One & "|http://localhost:8002/two Radio 2|http://localhost:8003/three Radio Three", ReadData(data, "radio_online/radio_online.txt"))
        f.lb_radio_list.SelectedIndex = 1
        ' Answering No to the delete confirmation keeps all three entries.
        Answer(DialogResult.No, Sub() f.btn_del.PerformClick())
        Assert.Equal(3, f.lb_radio_list.Items.Count)
        f.lb_radio_list.SelectedIndex = 1
        Assert.Contains("ยืนยันการลบข้อมูล", Answer(DialogResult.Yes, Sub() f.btn_del.PerformClick()))
        Assert.Equal(One & "|http://localhost:8003/three Radio Three", ReadData(data, "radio_online/radio_online.txt"))
        Assert.Equal(2, f.lb_radio_list.Items.Count)
    End Sub

    <Fact>
    Public Sub Radio_AddWithoutAddressShowsMessageAndWritesNothing()
        Dim data As String = NewData()
        MainWindow.tsm_radio.PerformClick()
        Dim f = Child(Of frm_add_del_radio)()
        f.btn_add.PerformClick()
        Assert.Contains("รายการวิทยุออนไลน์", Answer(DialogResult.OK, Sub() f.btn_save.PerformClick()))
        Assert.Equal(One & "|" & Two, ReadData(data, "radio_online/radio_online.txt"))
    End Sub

    <Fact>
    Public Sub Radio_TestPlaysTheChosenStation_StopAndClosingStop()
        NewData()
        MainWindow.tsm_radio.PerformClick()
        Dim f = Child(Of frm_add_del_radio)()
        f.lb_radio_list.SelectedIndex = 1
        Assert.Equal("stop" & vbLf & "play http://localhost:8002/two" & vbLf, Played(Sub() f.btn_test_radio.PerformClick()))
        Assert.Equal("stop" & vbLf, Played(Sub() f.btn_stop.PerformClick()))
        ' Closing the form also stops playback.
        Assert.Equal("stop" & vbLf, Played(Sub() f.Close()))
    End Sub
    <Fact>
    Public Sub Radio_EmptyListOpensAndTakesTheFirstStation()
        Dim data As String = NewData()
        ' With an empty file the first added entry is written alone, with no leading "|".
        File.WriteAllText(Path.Combine(data, "radio_online/radio_online.txt"), "")
        MainWindow.tsm_radio.PerformClick()
        Dim f = Child(Of frm_add_del_radio)()
        Assert.Empty(f.lb_radio_list.Items)
        f.btn_add.PerformClick()
        f.txt_radio.Text = "http://localhost:8003/three"
        f.txt_note.Text = "Radio Three"
        f.btn_save.PerformClick()
        Assert.Equal("http://localhost:8003/three Radio Three", ReadData(data, "radio_online/radio_online.txt"))
        Assert.Equal({"http://localhost:8003/three Radio Three"}, f.lb_radio_list.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Radio_EditAndDeleteChangeOnlyTheWholeEntry()
        Dim data As String = NewData()
        Dim list As String = Path.Combine(data, "radio_online/radio_online.txt")
        ' Longer starts with the first entry's address, so edit and delete must match whole
        ' entries and not a prefix of a later one.
        Const Longer As String = "http://localhost:8001/one2 Radio One Two"
        File.WriteAllText(list, "http://localhost:8001/one|" & Longer)
        MainWindow.tsm_radio.PerformClick()
        Dim f = Child(Of frm_add_del_radio)()
        f.lb_radio_list.SelectedIndex = 0
        f.btn_edit.PerformClick()
        f.txt_note.Text = "Radio One"
        f.btn_save.PerformClick()
        Assert.Equal("http://localhost:8001/one Radio One|" & Longer, ReadData(data, "radio_online/radio_online.txt"))
        File.WriteAllText(list, "http://localhost:8001/one|" & Longer)
        ' The file is reset and Cancel reloads the list before the delete, so the delete works on
        ' the original two entries.
        f.btn_cal.PerformClick()
        f.lb_radio_list.SelectedIndex = 0
        Answer(DialogResult.Yes, Sub() f.btn_del.PerformClick())
        Assert.Equal({Longer}, f.lb_radio_list.Items.Cast(Of String)())
    End Sub
End Class

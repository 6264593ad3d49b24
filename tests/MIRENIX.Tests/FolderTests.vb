Imports System.IO
Imports MIRENIX

''' <summary>
''' Tests drive menu items on MainWindow and the frm_usb screen, then check the effects on disk and
''' on the window. The Explorer tests delete explorer.log, run one action and poll until the log
''' appears, then compare the logged folder with the data path minus its backslashes. They also
''' check the title text and that no MDI child is left open. The card tests build a temporary folder
''' of files holding "old" and add it to cmb_usb. After a confirmed save, they check which card
''' folders were replaced, kept or left without the updater.
''' </summary>
Public Class ExplorerTests
    ''' <summary>Runs act and waits for the Explorer stand-in to log the folder it was asked to open.</summary>
    Private Shared Function Opened(ByVal act As Action) As String
        ' The log is deleted first, so a file found afterwards can only come from this action.
        Dim log As String = Path.Combine(Environment.CurrentDirectory, "explorer.log")
        File.Delete(log)
        act()
        ' Polls every 100 ms for up to 30 seconds; if the log never appears, ReadAllText throws
        ' and the test fails.
        Dim until As Date = Now.AddSeconds(30)
        While Not File.Exists(log) AndAlso Now < until
            Threading.Thread.Sleep(100)
        End While
        ' The short pause gives the append time to finish, and TrimEnd drops the trailing newline
        ' it writes.
        Threading.Thread.Sleep(200)
        Return File.ReadAllText(log).TrimEnd()
    End Function

    ''' <summary>The folder as Mono hands it to the stand-in: its backslashes dropped.</summary>
    Private Shared Function AsHandedOn(ByVal folder As String) As String
        ' For example, "C:\data\music" becomes "C:datamusic".
        Return folder.Replace("\", "")
    End Function

    <Fact>
    Public Sub MusicBellAndTimeVoiceFolders_CloseTheScreenSetTheTitleAndOpenExplorer()
        Dim data As String = NewData()
        ' Each tuple pairs a menu item with the data subfolder it is expected to open.
        For Each item In {Tuple.Create(MainWindow.tsm_music, "\music"), Tuple.Create(MainWindow.tsm_bell, "\sound\bell"), Tuple.Create(MainWindow.tsm_sond_time, "\sound\time")}
            MainWindow.tsm_serial.PerformClick()
            Assert.Equal(AsHandedOn(data & item.Item2), Opened(Sub() item.Item1.PerformClick()))
            Assert.Equal(item.Item1.Text, MainWindow.lbl_title.Text)
            Assert.Empty(MainWindow.MdiChildren)
        Next
    End Sub

    <Fact>
    Public Sub VoicesFolder_CreatesTheChosenLanguagesFolderAndOpensIt()
        Dim data As String = NewData()
        ' Deleting the en voices folder lets the test show that choosing the language creates it
        ' again.
        Directory.Delete(Path.Combine(data, "sound/time/en/voices"), True)
        MainWindow.tsm_voices.PerformClick()
        Dim f = Child(Of frm_select_voices)()
        ' Sorting makes the check independent of the order in which the list was filled.
        Assert.Equal({"en", "th"}, f.cb_lang.Items.Cast(Of String)().OrderBy(Function(s) s))
        Assert.Equal(AsHandedOn(data & "\sound\time\en\voices"), Opened(Sub() f.cb_lang.Text = "en"))
        Assert.True(Directory.Exists(Path.Combine(data, "sound/time/en/voices")))
        Assert.Equal(MainWindow.tsm_bell.Text, MainWindow.lbl_title.Text)
        Assert.Empty(MainWindow.MdiChildren)
    End Sub
End Class

Public Class SdCardTests
    ''' <summary>
    ''' Opens the SD card screen on a folder standing in for the card (its Load, which asks DriveInfo
    ''' for drive letters, cannot run under Mono) and selects it.
    ''' </summary>
    Private Shared Function OnCard(ByVal card As String) As frm_usb
        Dim f As New frm_usb With {.MdiParent = MainWindow}
        f.cmb_usb.Items.Add(card)
        ' Setting SelectedIndex, rather than Text, selects the card the way a user's pick would.
        f.cmb_usb.SelectedIndex = 0
        Return f
    End Function

    Private Shared Function Card(ByVal ParamArray files() As String) As String
        ' The "N" format gives 32 hex digits without hyphens, so each card folder is new and
        ' unique.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "card-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each name As String In files
            ' Parent folders are created for nested names such as GARVIRO_NET/code/old.txt, and
            ' every file holds "old" so a kept file can be told from a copied one.
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(folder, name)))
            File.WriteAllText(Path.Combine(folder, name), "old")
        Next
        Return folder
    End Function

    ''' <summary>Confirms the save and waits for the timer's second tick to copy; returns the messages.</summary>
    Private Shared Function Save(ByVal f As frm_usb) As String
        Return Answer(DialogResult.Yes, Sub()
                                            Click(f.btn_ok)
                                            PumpUntil(Function() f.IsDisposed, 10)
                                        End Sub)
    End Function

    <Fact>
    Public Sub SdCard_MusicReplacesTheDataFoldersOnTheCardAndDropsTheUpdater()
        Dim data As String = NewData()
        Dim target As String = Card("GARVIRO_NET/code/old.txt", "GARVIRO_NET/music/old.mp3", "GARVIRO_NET/wifi/keep.txt")
        Dim f = OnCard(target)
        Assert.True(f.cb_add_music.Enabled And f.cb_wifi.Enabled And f.cb_update.Enabled)
        f.cb_wifi.Checked = False
        f.cb_update.Checked = False
        ' With wifi and update cleared, only music remains, so txt_cb reads "m".
        Assert.Equal("m", f.txt_cb.Text)
        Dim messages As String = Save(f)
        Assert.Contains("บันทึกข้อมูล: บันทึกข้อมูล --> SD CARD " & target, messages)
        Dim cardData As String = Path.Combine(target, "GARVIRO_NET")
        Assert.False(File.Exists(Path.Combine(cardData, "code/old.txt")))
        Assert.False(File.Exists(Path.Combine(cardData, "music/old.mp3")))
        Assert.Equal(ReadData(data, "code/Mon.txt"), ReadData(cardData, "code/Mon.txt"))
        Assert.True(File.Exists(Path.Combine(cardData, "music/song1.mp3")))
        Assert.True(File.Exists(Path.Combine(cardData, "sound/bell/bell1.mp3")))
        Assert.True(File.Exists(Path.Combine(cardData, "radio_online/radio_online.txt")))
        Assert.True(File.Exists(Path.Combine(cardData, "reboot/reboot.txt")))
        Assert.True(Directory.Exists(Path.Combine(cardData, "update")))
        Assert.False(File.Exists(Path.Combine(cardData, "update/pluck_time_school_2.gambas")))
        ' Wifi was unchecked, so the card's wifi file keeps its "old" content.
        Assert.Equal("old", ReadData(cardData, "wifi/keep.txt"))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub SdCard_AllThreeReplaceTheWholeFolder_AndACardWithoutItForcesThem()
        Dim data As String = NewData()
        Dim target As String = Card("GARVIRO_NET/other/x.txt")
        Dim f = OnCard(target)
        f.cb_wifi.Checked = False
        f.cb_wifi.Checked = True
        ' Clearing and setting wifi again leaves all three boxes checked, giving "mwu".
        Assert.Equal("mwu", f.txt_cb.Text)
        Save(f)
        Dim cardData As String = Path.Combine(target, "GARVIRO_NET")
        Assert.False(Directory.Exists(Path.Combine(cardData, "other")))
        Assert.Equal(ReadData(data, "wifi/ssid_pass.txt"), ReadData(cardData, "wifi/ssid_pass.txt"))
        Assert.True(File.Exists(Path.Combine(cardData, "update/pluck_time_school_2.gambas")))

        Dim blank = OnCard(target)
        blank.cb_update.Checked = False
        ' A card folder with no files has no GARVIRO_NET, so selecting it is expected to check and
        ' lock all three boxes, even though update was just cleared.
        blank.cmb_usb.Items.Add(Card())
        blank.cmb_usb.SelectedIndex = 1
        Assert.True(blank.cb_add_music.Checked And blank.cb_wifi.Checked And blank.cb_update.Checked)
        Assert.False(blank.cb_add_music.Enabled Or blank.cb_wifi.Enabled Or blank.cb_update.Enabled)
        Assert.Equal("mwu", blank.txt_cb.Text)
        blank.Close()
    End Sub
    <Fact>
    Public Sub SdCard_AMissingSourceFolderIsReportedAsAFailure()
        Dim data As String = NewData()
        ' Removing the reboot folder leaves one source missing. The save must then report failure,
        ' though code/Mon.txt is still expected on the card.
        Directory.Delete(Path.Combine(data, "reboot"), True)
        Dim target As String = Card("GARVIRO_NET/code/old.txt")
        Dim f = OnCard(target)
        f.cb_wifi.Checked = False
        f.cb_update.Checked = False
        Dim messages As String = Save(f)
        Assert.DoesNotContain("เรียบร้อย", messages)
        Assert.Contains("ไม่สำเร็จ", messages)
        Assert.True(File.Exists(Path.Combine(target, "GARVIRO_NET/code/Mon.txt")))
    End Sub
End Class

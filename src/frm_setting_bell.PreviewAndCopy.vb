' Backs the bell settings form's sound-preview and day-copy features. It refills each row's combo
' boxes from the sound data folder, plays a chosen voice clip or online radio entry through the
' AxVLCPlugin21 player control, and copies one day's schedule text file over another day's. The
' twelve rows of controls are gathered into local arrays and indexed by a zero-based row number,
' so each numbered handler only forwards its number minus one. Every playback path empties the
' player's playlist through stop_sound before adding a new item, so only one item is ever queued.
' Radio playback first turns the chosen station name into an address with cmb_radio_online2_,
' which hands its result back through Label10.
Imports System.IO
Partial Public Class frm_setting_bell
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the time-folder list and voice-clip list of all twelve rows, each from the language
    ''' folder chosen in that row's cmb_lang_loop box. Each row's current choices are kept and
    ''' written back after its lists are refilled.
    ''' </summary>
    Private Sub sound_time2_voices2_()
        ' Row i of every array below belongs to the same screen row, so index 0 is row 1 and index
        ' 11 is row 12.
        Dim cmb_lang_loop() As ComboBox = { _
                                             cmb_lang_loop1, cmb_lang_loop2, cmb_lang_loop3, cmb_lang_loop4, cmb_lang_loop5, _
                                             cmb_lang_loop6, cmb_lang_loop7, cmb_lang_loop8, cmb_lang_loop9, cmb_lang_loop10, _
                                             cmb_lang_loop11, cmb_lang_loop12}
        Dim cmb_sound_time2() As ComboBox = { _
                                         cmb_sound_time2_1, cmb_sound_time2_2, cmb_sound_time2_3, cmb_sound_time2_4, cmb_sound_time2_5, _
                                         cmb_sound_time2_6, cmb_sound_time2_7, cmb_sound_time2_8, cmb_sound_time2_9, cmb_sound_time2_10, _
                                         cmb_sound_time2_11, cmb_sound_time2_12}
        Dim cmb_voices2() As ComboBox = { _
                                         cmb_voices2_1, cmb_voices2_2, cmb_voices2_3, cmb_voices2_4, cmb_voices2_5, _
                                         cmb_voices2_6, cmb_voices2_7, cmb_voices2_8, cmb_voices2_9, cmb_voices2_10, _
                                         cmb_voices2_11, cmb_voices2_12}
        Dim chb_voices2() As CheckBox = {chb_voices2_1, chb_voices2_2, chb_voices2_3, chb_voices2_4, chb_voices2_5, _
                                         chb_voices2_6, chb_voices2_7, chb_voices2_8, chb_voices2_9, chb_voices2_10, _
                                         chb_voices2_11, chb_voices2_12}
        Dim cmb_radio_online() As ComboBox = {cmb_radio_online1, cmb_radio_online2, cmb_radio_online3, _
                                        cmb_radio_online4, cmb_radio_online5, cmb_radio_online6, _
                                        cmb_radio_online7, cmb_radio_online8, cmb_radio_online9, _
                                        cmb_radio_online10, cmb_radio_online11, cmb_radio_online12}
        ' The current texts are saved before Items.Clear, so the user's choice can be put back
        ' once the list is rebuilt.
        Dim sound_time0(11) As String
        Dim voices0(11) As String
        Dim radio_online0(11) As String

        For i = 0 To 11
            sound_time0(i) = cmb_sound_time2(i).Text
            voices0(i) = cmb_voices2(i).Text
            Dim time_ As String = ""
            ' The folder for the row's language must exist, because Directory.GetDirectories
            ' throws when the path is missing.
            Dim sound_time As String() = System.IO.Directory.GetDirectories(My.Settings.DataFolder & "\sound\time\" & cmb_lang_loop(i).Text & "\time")
            cmb_sound_time2(i).Items.Clear()
            If sound_time.Length > 0 Then
                For Each pathdir As String In sound_time
                    ' Only the last path segment is kept. For example,
                    ' C:\GARVIRO_NET\sound\time\A\time\B becomes "B", so the list shows folder names
                    ' rather than full paths.
                    Dim pathdirArray() As String = Split(pathdir, IO.Path.DirectorySeparatorChar)
                    ' This loop leaves the last path segment in time_, so only the folder name is
                    ' added to the list.
                    For j As Integer = 0 To UBound(pathdirArray)
                        time_ = pathdirArray(j)
                    Next
                    cmb_sound_time2(i).Items.Add(time_)
                Next
                ' A blank item is appended after the folder names so the user can choose no time
                ' sound for the row.
                cmb_sound_time2(i).Items.Add("")
                ' The saved text is only written back when at least one folder was found; with
                ' none, the list stays empty.
                cmb_sound_time2(i).Text = sound_time0(i)
            End If
            Dim voices_ As String = ""
            cmb_voices2(i).Items.Clear()
            ' Voice clips are the files directly inside the language's voices folder; subfolders
            ' are not searched.
            Dim voices As String() = System.IO.Directory.GetFiles(My.Settings.DataFolder & "\sound\time\" & cmb_lang_loop(i).Text & "\voices\")
            If voices.Length > 0 Then
                For Each pathdir As String In voices
                    Dim pathdirArray() As String = Split(pathdir, IO.Path.DirectorySeparatorChar)
                    For j As Integer = 0 To UBound(pathdirArray)
                        voices_ = pathdirArray(j)
                    Next
                    ' The file name is split on dots, and part 0 becomes the list entry. For
                    ' example "bell.mp3" gives {"bell","mp3"} and adds "bell"; "a.b.mp3" gives
                    ' mp3(1) = "b" and is skipped; a name with no dot has UBound 0 and is skipped.
                    Dim mp3() As String = Split(voices_, ".")
                    ' AndAlso is needed here because mp3(1) does not exist when the name has no
                    ' dot.
                    If UBound(mp3) > 0 AndAlso mp3(1) = "mp3" Then
                        cmb_voices2(i).Items.Add(mp3(0))
                    End If
                Next
                ' As with the time list, a blank entry is added and the saved choice is written
                ' back only when the folder had files.
                cmb_voices2(i).Items.Add("")
                cmb_voices2(i).Text = voices0(i)
            End If

        Next

    End Sub

    Private Sub lbl_time3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_time3.Click

    End Sub

    ''' <summary>
    ''' Turns the Thai day name into the three-letter English code that names the schedule file
    ''' under C:\GARVIRO_NET\code. Any text that matches none of the first six names, including blank,
    ''' gives "Sat".
    ''' </summary>
    Private Sub cmb_day_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_day.SelectedIndexChanged
        If cmb_day.Text = "อาทิตย์" Then
            lbl_day_copy.Text = "Sun"
        ElseIf cmb_day.Text = "จันทร์" Then
            lbl_day_copy.Text = "Mon"
        ElseIf cmb_day.Text = "อังคาร" Then
            lbl_day_copy.Text = "Tue"
        ElseIf cmb_day.Text = "พุธ" Then
            lbl_day_copy.Text = "Wed"
        ElseIf cmb_day.Text = "พฤหัสบดี" Then
            lbl_day_copy.Text = "Thu"
        ElseIf cmb_day.Text = "ศุกร์" Then
            lbl_day_copy.Text = "Fri"
        Else
            lbl_day_copy.Text = "Sat"
        End If
        ' The copy button is only enabled when the target day differs from the day being edited in
        ' lbl_day_en, so a file is never deleted and then copied onto itself.
        If lbl_day_copy.Text = lbl_day_en.Text Then
            btn_copy_ok.Enabled = False
        Else
            btn_copy_ok.Enabled = True
        End If
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Copies the schedule file of the day shown in lbl_day_en over the file of the day picked in
    ''' cmb_day. The chosen time sound in cmb_sound_time2_0 must not be blank.
    ''' </summary>
    Private Sub btn_copy_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_copy_ok.Click
        Dim filedelete As String
        ' Nothing is copied while no main time sound is chosen; the user is told and focus is
        ' moved to that box.
        If cmb_sound_time2_0.Text = "" Then
            MessageBox.Show("กรุณาเลือกข้อมูลเสียงทวนหลัก", "ทวนเสียงหลัก")
            cmb_sound_time2_0.Focus()
            Exit Sub
        End If
        ' A blank target code means no day has been resolved yet, so nothing happens.
        If lbl_day_copy.Text = "" Then
        Else
            ' This repeats the check from cmb_day_SelectedIndexChanged, so the source file is not
            ' deleted when source and target are the same day.
            If lbl_day_copy.Text <> lbl_day_en.Text Then
                'ลบไฟล์ก่อน
                filedelete = My.Settings.DataFolder & "\code\" & lbl_day_copy.Text & ".txt"
                ' File.Copy without its overwrite flag throws when the target exists, so the old
                ' target is deleted first. File.Delete does not throw when the file is absent.
                System.IO.File.Delete(filedelete)
                ' Source and target are both <code>.txt files in the code folder, named by the
                ' three-letter day codes.
                System.IO.File.Copy(My.Settings.DataFolder & "\code\" & lbl_day_en.Text & ".txt", My.Settings.DataFolder & "\code\" & lbl_day_copy.Text & ".txt")
                MessageBox.Show("คัดลอกข้อมูลเรียบร้อย", "คัดลอกข้อมูล")
            End If
        End If
    End Sub

    Private Sub time_now_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles time_now.Tick

    End Sub
    ''' <summary>
    ''' Plays the voice clip chosen in first-set row i (0 to 11). The language folder comes from
    ''' Label22 for every row, not from the row's own language box.
    ''' </summary>
    Private Sub btn_voices(ByVal i As Integer)
        Dim cmb_voices() As ComboBox = { _
                                        cmb_voices1, cmb_voices2, cmb_voices3, cmb_voices4, cmb_voices5, _
                                          cmb_voices6, cmb_voices7, cmb_voices8, cmb_voices9, cmb_voices10, _
                                          cmb_voices11, cmb_voices12}
        stop_sound()
        mp3file = New Uri(My.Settings.DataFolder).AbsoluteUri & "/sound/time/" & Label22.Text & "/voices/" & cmb_voices(i).Text & ".mp3"
        Call play_sound(mp3file)
    End Sub
    ''' <summary>
    ''' Plays the voice clip of second-set row i. Unlike btn_voices, the language folder is that
    ''' row's own cmb_lang_loop choice, matching the folder sound_time2_voices2_ filled the list
    ''' from.
    ''' </summary>
    Private Sub btn_voices_2(ByVal i As Integer)
        Dim cmb_lang_loop() As ComboBox = { _
                                             cmb_lang_loop1, cmb_lang_loop2, cmb_lang_loop3, cmb_lang_loop4, cmb_lang_loop5, _
                                            cmb_lang_loop6, cmb_lang_loop7, cmb_lang_loop8, cmb_lang_loop9, cmb_lang_loop10, _
                                            cmb_lang_loop11, cmb_lang_loop12}
        Dim cmb_voices2() As ComboBox = { _
                                           cmb_voices2_1, cmb_voices2_2, cmb_voices2_3, cmb_voices2_4, cmb_voices2_5, _
                                          cmb_voices2_6, cmb_voices2_7, cmb_voices2_8, cmb_voices2_9, cmb_voices2_10, _
                                          cmb_voices2_11, cmb_voices2_12}

        mp3file = New Uri(My.Settings.DataFolder).AbsoluteUri & "/sound/time/" & cmb_lang_loop(i).Text & "/voices/" & cmb_voices2(i).Text & ".mp3"
        Call play_sound(mp3file)
    End Sub
    ''' <summary>
    ''' Buttons btn_voices1 to btn_voices12 pass their number minus one, giving row indexes 0 to 11.
    ''' </summary>
    Private Sub btn_voices1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices1.Click
        btn_voices(0)
    End Sub

    ''' <summary>
    ''' Stops and empties the playlist first, so the new file is the only queued item and playback
    ''' starts with it.
    ''' </summary>
    Private Sub play_sound(ByVal mp3file As String)
        stop_sound()
        AxVLCPlugin21.playlist.add(mp3file)
        AxVLCPlugin21.playlist.play()
    End Sub
    ''' <summary>
    ''' The playlist is stopped before it is cleared, so the item that is playing is halted rather
    ''' than removed while it plays.
    ''' </summary>
    Private Sub stop_sound()
        AxVLCPlugin21.playlist.stop()
        AxVLCPlugin21.playlist.items.clear()
    End Sub

    Private Sub btn_voices2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices2.Click
        btn_voices(1)
    End Sub

    Private Sub btn_voices3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices3.Click
        btn_voices(2)
    End Sub

    Private Sub btn_voices4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices4.Click
        btn_voices(3)
    End Sub

    Private Sub btn_voices5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices5.Click
        btn_voices(4)
    End Sub

    Private Sub btn_voices6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices6.Click
        btn_voices(5)
    End Sub

    Private Sub btn_voices7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices7.Click
        btn_voices(6)
    End Sub

    Private Sub btn_voices8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices8.Click
        btn_voices(7)
    End Sub

    Private Sub btn_voices9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices9.Click
        btn_voices(8)
    End Sub

    Private Sub btn_voices10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices10.Click
        btn_voices(9)
    End Sub

    Private Sub btn_voices11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices11.Click
        btn_voices(10)
    End Sub

    Private Sub btn_voices12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices12.Click
        btn_voices(11)
    End Sub

    ''' <summary>
    ''' Buttons btn_voices2_1 to btn_voices2_12 pass row indexes 0 to 11 to btn_voices_2.
    ''' </summary>
    Private Sub btn_voices2_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices2_1.Click
        btn_voices_2(0)
    End Sub

    Private Sub btn_voices2_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices2_2.Click
        btn_voices_2(1)
    End Sub

    Private Sub btn_voices2_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices2_3.Click
        btn_voices_2(2)
    End Sub

    Private Sub btn_voices2_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices2_4.Click
        btn_voices_2(3)
    End Sub

    Private Sub btn_voices2_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices2_5.Click
        btn_voices_2(4)
    End Sub

    Private Sub btn_voices2_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices2_6.Click
        btn_voices_2(5)
    End Sub

    Private Sub btn_voices2_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices2_7.Click
        btn_voices_2(6)
    End Sub

    Private Sub btn_voices2_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices2_8.Click
        btn_voices_2(7)
    End Sub

    Private Sub btn_voices2_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices2_9.Click
        btn_voices_2(8)
    End Sub

    Private Sub btn_voices2_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices2_10.Click
        btn_voices_2(9)
    End Sub

    Private Sub btn_voices2_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices2_11.Click
        btn_voices_2(10)
    End Sub

    Private Sub btn_voices2_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_voices2_12.Click
        btn_voices_2(11)
    End Sub

    ''' <summary>
    ''' Plays the online radio entry chosen in row i. A blank choice clears Label10 and only stops
    ''' playback.
    ''' </summary>
    Private Sub btn_play_sound_2(ByVal i As Integer)
        Dim cmb_radio_online() As ComboBox = {cmb_radio_online1, cmb_radio_online2, cmb_radio_online3, _
                                      cmb_radio_online4, cmb_radio_online5, cmb_radio_online6, _
                                      cmb_radio_online7, cmb_radio_online8, cmb_radio_online9, _
                                      cmb_radio_online10, cmb_radio_online11, cmb_radio_online12}
        If cmb_radio_online(i).Text = "" Then
            Label10.Text = ""
            stop_sound()
        Else
            ' The station is resolved into Label10 first, then the player is stopped, then the
            ' address is queued. The steps are the same as in play_sound, except that a blank
            ' address plays nothing.
            Call cmb_radio_online2_(i)
            stop_sound()
            mp3file = Label10.Text
            ' A blank address leaves the player stopped with an empty playlist.
            If mp3file = "" Then
            Else
                AxVLCPlugin21.playlist.add(mp3file)
                AxVLCPlugin21.playlist.play()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Buttons btn_play_sound1 to btn_play_sound12 pass row indexes 0 to 11.
    ''' </summary>
    Private Sub btn_play_sound2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_play_sound2.Click
        Call btn_play_sound_2(1)
    End Sub

    Private Sub btn_play_sound1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_play_sound1.Click
        Call btn_play_sound_2(0)
    End Sub

    Private Sub btn_play_sound3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_play_sound3.Click
        Call btn_play_sound_2(2)
    End Sub

    Private Sub btn_play_sound4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_play_sound4.Click
        Call btn_play_sound_2(3)
    End Sub

    Private Sub btn_play_sound5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_play_sound5.Click
        Call btn_play_sound_2(4)
    End Sub

    Private Sub btn_play_sound6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_play_sound6.Click
        Call btn_play_sound_2(5)
    End Sub

    Private Sub btn_play_sound7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_play_sound7.Click
        Call btn_play_sound_2(6)
    End Sub

    Private Sub btn_play_sound8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_play_sound8.Click
        Call btn_play_sound_2(7)
    End Sub

    Private Sub btn_play_sound9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_play_sound9.Click
        Call btn_play_sound_2(8)
    End Sub

    Private Sub btn_play_sound10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_play_sound10.Click
        Call btn_play_sound_2(9)
    End Sub

    Private Sub btn_play_sound11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_play_sound11.Click
        Call btn_play_sound_2(10)
    End Sub

    Private Sub btn_play_sound12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_play_sound12.Click
        Call btn_play_sound_2(11)
    End Sub
    ''' <summary>
    ''' Looks up the station chosen in radio row select_ and writes its address to Label10. The data
    ''' is the first line of radio_online.txt: entries separated by "|", each written as an address,
    ''' a space, then the station name, which may contain spaces.
    ''' </summary>
    Private Sub cmb_radio_online2_(ByVal select_ As Integer)
        Dim txtpath1 As String = ""
        txtpath1 = My.Settings.DataFolder & "\radio_online\radio_online.txt"

        Dim sFileName As String
        sFileName = ""
        Dim sVText As String
        sVText = ""
        Dim read As System.IO.StreamReader
        Dim stringSearch, arraystring() As String
        Dim stringSearchRow, stringSearchColumn As String
        Dim i, j, rowNr As Integer
        Dim stringSearchNo As Integer
        Dim cmb_radio_online() As ComboBox = {cmb_radio_online1, cmb_radio_online2, cmb_radio_online3, _
                                       cmb_radio_online4, cmb_radio_online5, cmb_radio_online6, _
                                       cmb_radio_online7, cmb_radio_online8, cmb_radio_online9, _
                                       cmb_radio_online10, cmb_radio_online11, cmb_radio_online12}
        ' Only the first line of the file is read, so all entries must be on that line.
        read = New StreamReader(txtpath1, System.Text.Encoding.UTF8)
        sFileName = read.ReadLine()
        read.Close()
        read = Nothing
        stringSearch = sFileName
        Dim strs() As String = stringSearch.Split("|")
        stringSearchRow = ""
        stringSearchColumn = ""
        stringSearchNo = 0
        ' Entry i matches when its name words, joined with single spaces and trimmed, equal the
        ' chosen text. When several entries match, the last one wins. When none match, entry 0
        ' is used.
        For i = 0 To UBound(strs)
            stringSearchRow = strs(i)
            ' Word 0 is the address, and the loop starts at 1 to rebuild only the name. For
            ' example, entry "A Radio One" gives " Radio One", which is trimmed to "Radio One"
            ' before it is compared.
            Dim strsColumn() As String = stringSearchRow.Split(" ")
            stringSearchColumn = ""
            For j = 1 To UBound(strsColumn)
                stringSearchColumn = stringSearchColumn & " " & strsColumn(j)
            Next
            If Trim(stringSearchColumn) = Trim(cmb_radio_online(select_).Text) Then
                stringSearchNo = i
            End If
        Next

        'select row
        arraystring = Trim(strs(stringSearchNo)).Split(" ")
        ' The chosen entry is trimmed before splitting so that word 0 is its address even when the
        ' entry had spaces around "|". Because stringSearchNo starts at 0, an unmatched name gives
        ' the first entry's address.
        Label10.Text = arraystring(0)
    End Sub

    Private Sub cmb_voices2_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_voices2_1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Stops playback from either the voice previews or the radio previews, since they share the
    ''' single player control.
    ''' </summary>
    Private Sub btn_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stop.Click
        Call stop_sound()
    End Sub

    ''' <summary>
    ''' Each chb_sound_timeN handler passes N minus one, so chb_sound_time12 maps to index 11.
    ''' </summary>
    Private Sub chb_sound_time12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_sound_time12.CheckedChanged
        chb_sound_time(11)
    End Sub

    Private Sub chb_sound_time2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_sound_time2.CheckedChanged
        chb_sound_time(1)
    End Sub

    Private Sub chb_sound_time3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_sound_time3.CheckedChanged
        chb_sound_time(2)
    End Sub

    Private Sub chb_sound_time4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_sound_time4.CheckedChanged
        chb_sound_time(3)
    End Sub

    Private Sub chb_sound_time5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_sound_time5.CheckedChanged
        chb_sound_time(4)
    End Sub

    Private Sub chb_sound_time6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_sound_time6.CheckedChanged
        chb_sound_time(5)
    End Sub

    Private Sub chb_sound_time7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_sound_time7.CheckedChanged
        chb_sound_time(6)
    End Sub

    Private Sub chb_sound_time8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_sound_time8.CheckedChanged
        chb_sound_time(7)
    End Sub

    Private Sub chb_sound_time9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_sound_time9.CheckedChanged
        chb_sound_time(8)
    End Sub

    Private Sub chb_sound_time10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_sound_time10.CheckedChanged
        chb_sound_time(9)
    End Sub

    Private Sub chb_sound_time11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_sound_time11.CheckedChanged
        chb_sound_time(10)
    End Sub
End Class

' Event handlers and helpers for a bell-schedule settings form that edits 12 rows per page across
' two pages, 24 periods in all. Per-row handlers pass a zero-based row index to shared helpers,
' which pick the matching control out of a local array of twelve. The shared field pag ("1" or
' "2") decides which page goto_p and p_ load, and which of new_code1 or new_code2 new_code fills
' with the pipe-delimited row string. Saving runs every page in turn, calling news_code after each
' one to join the first lines of p0.txt to p3.txt into new_code_all. It then writes that text to a
' file named after lbl_day_en under the code folder, reloads the form and locks it.
Imports System.IO
Imports System.Text
Partial Public Class frm_setting_bell
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler here forwards to a shared helper with a zero-based row index, so the control
    ''' numbered N maps to index N-1; for example cmb_lang_loop12 passes 11. A click and a selection
    ''' change on the same combo go to two different helpers.
    ''' </summary>
    Private Sub cb_lang_loop12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop12.Click
        cmb_lang_loop_(11)
    End Sub

    Private Sub cb_lang_loop12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop12.SelectedIndexChanged
        cb_lang_loop_select(11)
    End Sub

    ''' <summary>
    ''' The second-voice checkboxes 3 to 12 forward to chb_voices2_ with indexes 2 to 11.
    ''' </summary>
    Private Sub chb_voices2_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices2_3.CheckedChanged
        chb_voices2_(2)
    End Sub

    Private Sub chb_voices2_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices2_4.CheckedChanged
        chb_voices2_(3)
    End Sub

    Private Sub chb_voices2_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices2_5.CheckedChanged
        chb_voices2_(4)
    End Sub

    Private Sub chb_voices2_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices2_6.CheckedChanged
        chb_voices2_(5)
    End Sub

    Private Sub chb_voices2_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices2_7.CheckedChanged
        chb_voices2_(6)
    End Sub

    Private Sub chb_voices2_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices2_8.CheckedChanged
        chb_voices2_(7)
    End Sub

    Private Sub chb_voices2_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices2_9.CheckedChanged
        chb_voices2_(8)
    End Sub

    Private Sub chb_voices2_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices2_10.CheckedChanged
        chb_voices2_(9)
    End Sub

    Private Sub chb_voices2_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices2_11.CheckedChanged
        chb_voices2_(10)
    End Sub

    Private Sub chb_voices2_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices2_12.CheckedChanged
        chb_voices2_(11)
    End Sub

    ''' <summary>
    ''' The music-mode combos 2 to 12 forward to cb_music_mode_Selected with indexes 1 to 11.
    ''' </summary>
    Private Sub cb_music_mode2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_music_mode2.SelectedIndexChanged
        cb_music_mode_Selected(1)
    End Sub

    Private Sub cb_music_mode3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_music_mode3.SelectedIndexChanged
        cb_music_mode_Selected(2)
    End Sub

    Private Sub cb_music_mode4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_music_mode4.SelectedIndexChanged
        cb_music_mode_Selected(3)
    End Sub

    Private Sub cb_music_mode5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_music_mode5.SelectedIndexChanged
        cb_music_mode_Selected(4)
    End Sub

    Private Sub cb_music_mode6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_music_mode6.SelectedIndexChanged
        cb_music_mode_Selected(5)
    End Sub

    Private Sub cb_music_mode7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_music_mode7.SelectedIndexChanged
        cb_music_mode_Selected(6)
    End Sub

    Private Sub cb_music_mode8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_music_mode8.SelectedIndexChanged
        cb_music_mode_Selected(7)
    End Sub

    Private Sub cb_music_mode9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_music_mode9.SelectedIndexChanged
        cb_music_mode_Selected(8)
    End Sub

    Private Sub cb_music_mode10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_music_mode10.SelectedIndexChanged
        cb_music_mode_Selected(9)
    End Sub

    Private Sub cb_music_mode11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_music_mode11.SelectedIndexChanged
        cb_music_mode_Selected(10)
    End Sub

    Private Sub cb_music_mode12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_music_mode12.SelectedIndexChanged
        cb_music_mode_Selected(11)
    End Sub

    ''' <summary>
    ''' Cancel makes the same load_form call that a successful save makes after writing, so both
    ''' paths end in the same reloaded state.
    ''' </summary>
    Private Sub btn_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cal.Click
        load_form()

    End Sub


    ''' <summary>
    ''' Edit calls btn_unlock and then re-applies chb_sound_time to every row. That way each row's
    ''' repeat controls match its checkbox, whatever btn_unlock left them as.
    ''' </summary>
    Private Sub btn_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_edit.Click
        Dim i As Integer = 0
        btn_unlock()
        i = 0
        ' The loop covers indexes 0 to 11, which is all 12 rows of the current page.
        While (i <= 11)
            chb_sound_time(i)
            i = i + 1
        End While

    End Sub

    ''' <summary>
    ''' Save checks one required field first and then processes both pages. It finally replaces the
    ''' day's code file with the joined text that the last news_code call produced.
    ''' </summary>
    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click


        ' An empty cmb_sound_time2_0 stops the save. A message box is shown, focus moves to that
        ' combo, and nothing is written.
        If cmb_sound_time2_0.Text = "" Then
            MessageBox.Show("กรุณาเลือกข้อมูลเสียงทวนหลัก", "ทวนเสียงหลัก")
            cmb_sound_time2_0.Focus()


        Else


            Dim cmb_sound_time2() As ComboBox = {cmb_sound_time2_1, cmb_sound_time2_2, cmb_sound_time2_3, cmb_sound_time2_4, cmb_sound_time2_5, cmb_sound_time2_6, cmb_sound_time2_7, cmb_sound_time2_8, cmb_sound_time2_9, cmb_sound_time2_10, cmb_sound_time2_11, cmb_sound_time2_12}
            ' one_tow is set to "tow" before any page is processed, the same as the two page-label
            ' handlers do.
            one_tow = "tow"

            ' The page not on screen is processed first and the current one last, so the form ends
            ' on the page the user was viewing. For example, with pag = "1" the order is page 2
            ' and then page 1, and pag is "1" again afterwards.
            If pag = "1" Then
                pag = "2"
                goto_p()
                p_(pag)
                sound_time2_voices2_()
                Call news_code()
                pag = "1"
                goto_p()
                p_(pag)
                sound_time2_voices2_()
                Call news_code()
            Else
                pag = "1"
                goto_p()
                p_(pag)
                sound_time2_voices2_()
                Call news_code()

                pag = "2"
                goto_p()
                p_(pag)
                sound_time2_voices2_()
                Call news_code()
            End If

            ' del_file_p runs only after both pages have been processed and news_code has been
            ' called for each, and before the day file is rewritten.
            del_file_p()


            ' The day file's path comes from the label text. If lbl_day_en shows Monday, the path
            ' is DataFolder\code\Monday.txt.
            Dim all_code As String = (My.Settings.DataFolder & "\code\" & lbl_day_en.Text & ".txt")
            File.Delete(all_code)

            ' A StreamWriter built from a path writes UTF-8, which matches the UTF8 reader in
            ' news_code. WriteLine adds a line break after the trimmed text, and that text comes
            ' from the last news_code call.
            Dim sw As New StreamWriter(My.Settings.DataFolder & "\code\" & lbl_day_en.Text & ".txt")
            sw.WriteLine(Trim(new_code_all))
            sw.Close()

            ' The form is reloaded before it is locked again.
            load_form()
            btn_lock()


        End If

    End Sub

    Private Sub chb_voices2_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices2_1.CheckedChanged
        chb_voices2_(0)
    End Sub

    Private Sub cb_m3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_m3.SelectedIndexChanged

    End Sub


    Private Sub cmb_h1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_h1.SelectedIndexChanged

    End Sub

    Private Sub cmb_h2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_h2.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' The string index is converted to Integer when used as an array index. For example, "3" reads
    ''' cmb_h4 into h_(3), and text that is not a number throws.
    ''' </summary>
    Private Sub _h_(ByVal i As String)
        Dim cmb_h() As ComboBox = {cmb_h1, cmb_h2, cmb_h3, cmb_h4, cmb_h5, cmb_h6, cmb_h7, cmb_h8, cmb_h9, cmb_h10, cmb_h11, cmb_h12}
        h_(i) = cmb_h(i).Text
    End Sub
    ''' <summary>
    ''' This is the minutes counterpart of _h_: "3" copies cmb_m4 into m_(3).
    ''' </summary>
    Private Sub _m_(ByVal i As String)
        Dim cmb_m() As ComboBox = {cmb_m1, cmb_m2, cmb_m3, cmb_m4, cmb_m5, cmb_m6, cmb_m7, cmb_m8, cmb_m9, cmb_m10, cmb_m11, cmb_m12}
        m_(i) = cmb_m(i).Text
    End Sub

    ''' <summary>
    ''' Clicking the page-1 label switches the twelve rows to periods 1 to 12.
    ''' </summary>
    Private Sub lbl_p1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_p1.Click

        one_tow = "tow"

        ' If page 1 is already showing, only one_tow changes and the rows are not reloaded.
        If pag = "1" Then

        Else


            Dim lbl_time() As Label = {lbl_time1, lbl_time2, lbl_time3, lbl_time4, lbl_time5, lbl_time6, lbl_time7, lbl_time8, lbl_time9, lbl_time10, lbl_time11, lbl_time12}
            For i As Integer = 0 To 11 Step 1
                ' In VB, + binds tighter than &, so i + 1 is added before it is joined. Row index
                ' 0 therefore shows the label text followed by 1.
                lbl_time(i).Text = "ช่วงที่" & i + 1

            Next
            ' Lime marks the active page and SandyBrown marks the other.
            lbl_p1.BackColor = Color.Lime
            lbl_p2.BackColor = Color.SandyBrown

            ' pag is updated first, so p_ receives the new page number and any later new_code call
            ' fills new_code1.
            pag = "1"
            goto_p()
            p_(pag)
            sound_time2_voices2_()
            Call news_code()

        End If
    End Sub

    ''' <summary>
    ''' The page-2 label mirrors the page-1 label, but the same twelve controls now stand for
    ''' periods 13 to 24.
    ''' </summary>
    Private Sub lbl_p2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_p2.Click
        one_tow = "tow"
        If pag = "2" Then

        Else


            Dim lbl_time() As Label = {lbl_time1, lbl_time2, lbl_time3, lbl_time4, lbl_time5, lbl_time6, lbl_time7, lbl_time8, lbl_time9, lbl_time10, lbl_time11, lbl_time12}
            For i As Integer = 0 To 11 Step 1
                ' Adding 13 numbers the rows 13 to 24, so row index 0 reads 13 and index 11 reads
                ' 24.
                lbl_time(i).Text = "ช่วงที่" & i + 13

            Next
            lbl_p1.BackColor = Color.SandyBrown
            lbl_p2.BackColor = Color.Lime
            pag = "2"
            goto_p()
            p_(pag)
            sound_time2_voices2_()
            Call news_code()

        End If
    End Sub

    ''' <summary>
    ''' Whatever index is passed, the value always comes from cmb_voices1.
    ''' </summary>
    Private Sub _voices_(ByVal i As String)
        voices(i) = cmb_voices1.Text
    End Sub


    Private Sub cmb_voices1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_voices1.SelectedIndexChanged
        _voices_(0)
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' day_on holds the text "on" or "off" rather than a Boolean.
    ''' </summary>
    Private Sub cb_day_on_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_day_on.CheckedChanged
        If cb_day_on.Checked = True Then
            day_on = "on"
        Else
            day_on = "off"

        End If

    End Sub

    ''' <summary>
    ''' new_code builds one text record from the twelve rows of the current page. Checkboxes become
    ''' "1" or an empty string, and station names are resolved against radio_online.txt.
    ''' </summary>
    Private Sub new_code()

        Dim cmb_h(11) As ComboBox
        cmb_h = {cmb_h1, cmb_h2, cmb_h3, cmb_h4, cmb_h5, cmb_h6, cmb_h7, cmb_h8, cmb_h9, cmb_h10, cmb_h11, cmb_h12}
        Dim cmb_m(11) As ComboBox
        cmb_m = {cmb_m1, cmb_m2, cmb_m3, cmb_m4, cmb_m5, cmb_m6, cmb_m7, cmb_m8, cmb_m9, cmb_m10, cmb_m11, cmb_m12}
        Dim chb_oot(11) As CheckBox
        chb_oot = {chb_oot1, chb_oot2, chb_oot3, chb_oot4, chb_oot5, chb_oot6, chb_oot7, chb_oot8, chb_oot9, chb_oot10, chb_oot11, chb_oot12}
        ' A checked box is stored as "1" and an unchecked one as an empty string. Each row
        ' therefore always has its slot in the record, even when the flag is off.
        For i As Integer = 0 To 11 Step 1
            If chb_oot(i).Checked Then
                oot(i) = "1"
            Else
                oot(i) = ""
            End If
        Next
        Dim chb_sound_time(11) As CheckBox
        chb_sound_time = {chb_sound_time1, chb_sound_time2, chb_sound_time3, chb_sound_time4, chb_sound_time5, chb_sound_time6, chb_sound_time7, chb_sound_time8, chb_sound_time9, chb_sound_time10, chb_sound_time11, chb_sound_time12}
        For i As Integer = 0 To 11 Step 1
            If chb_sound_time(i).Checked Then
                sound_time(i) = "1"
            Else
                sound_time(i) = ""
            End If
        Next


        Dim chb_voices(11) As CheckBox
        chb_voices = {chb_voices1, Me.chb_voices2, chb_voices3, chb_voices4, chb_voices5, chb_voices6, chb_voices7, chb_voices8, chb_voices9, chb_voices10, chb_voices11, chb_voices12}
        Dim cmb_voices(11) As ComboBox
        cmb_voices = {cmb_voices1, Me.cmb_voices2, cmb_voices3, cmb_voices4, cmb_voices5, cmb_voices6, cmb_voices7, cmb_voices8, cmb_voices9, cmb_voices10, cmb_voices11, cmb_voices12}
        ' This also blanks the voice combo on screen, so a row with its voice unchecked adds an
        ' empty voice field.
        For i As Integer = 0 To 11 Step 1
            If chb_voices(i).Checked = False Then
                cmb_voices(i).Text = ""
            End If
        Next

        Dim cmb_lang_loop(11) As ComboBox
        cmb_lang_loop = {cmb_lang_loop1, cmb_lang_loop2, cmb_lang_loop3, cmb_lang_loop4, cmb_lang_loop5, cmb_lang_loop6, cmb_lang_loop7, cmb_lang_loop8, cmb_lang_loop9, cmb_lang_loop10, cmb_lang_loop11, cmb_lang_loop12}
        Dim cmb_sound_time2(11) As ComboBox
        cmb_sound_time2 = {cmb_sound_time2_1, cmb_sound_time2_2, cmb_sound_time2_3, cmb_sound_time2_4, cmb_sound_time2_5, cmb_sound_time2_6, cmb_sound_time2_7, cmb_sound_time2_8, cmb_sound_time2_9, cmb_sound_time2_10, cmb_sound_time2_11, cmb_sound_time2_12}
        Dim chb_voices2(11) As CheckBox
        chb_voices2 = {chb_voices2_1, chb_voices2_2, chb_voices2_3, chb_voices2_4, chb_voices2_5, chb_voices2_6, chb_voices2_7, chb_voices2_8, chb_voices2_9, chb_voices2_10, chb_voices2_11, chb_voices2_12}
        Dim cmb_voices2(11) As ComboBox
        cmb_voices2 = {cmb_voices2_1, cmb_voices2_2, cmb_voices2_3, cmb_voices2_4, cmb_voices2_5, cmb_voices2_6, cmb_voices2_7, cmb_voices2_8, cmb_voices2_9, cmb_voices2_10, cmb_voices2_11, cmb_voices2_12}
        Dim btn_voices2(11) As Button
        btn_voices2 = {btn_voices2_1, btn_voices2_2, btn_voices2_3, btn_voices2_4, btn_voices2_5, btn_voices2_6, btn_voices2_7, btn_voices2_8, btn_voices2_9, btn_voices2_10, btn_voices2_11, btn_voices2_12}
        ' sound_time2_ takes "1" or an empty string from each second-voice checkbox.
        For i As Integer = 0 To 11 Step 1
            If chb_voices2(i).Checked Then
                sound_time2_(i) = "1"
            Else
                sound_time2_(i) = ""
            End If
        Next


        Dim cmb_music_mode(11) As ComboBox
        cmb_music_mode = {cmb_music_mode1, cmb_music_mode2, cmb_music_mode3, cmb_music_mode4, cmb_music_mode5, cmb_music_mode6, cmb_music_mode7, cmb_music_mode8, cmb_music_mode9, cmb_music_mode10, cmb_music_mode11, cmb_music_mode12}

        Dim cmb_radio_online(11) As ComboBox
        cmb_radio_online = {cmb_radio_online1, cmb_radio_online2, cmb_radio_online3, cmb_radio_online4, cmb_radio_online5, cmb_radio_online6, cmb_radio_online7, cmb_radio_online8, cmb_radio_online9, cmb_radio_online10, cmb_radio_online11, cmb_radio_online12}

        Dim btn_play_sound(11) As Button
        btn_play_sound = {btn_play_sound1, btn_play_sound2, btn_play_sound3, btn_play_sound4, btn_play_sound5, btn_play_sound6, btn_play_sound7, btn_play_sound8, btn_play_sound9, btn_play_sound10, btn_play_sound11, btn_play_sound12}

        Dim file_radio_online As String = ""
        ' radio_online.txt is read with the system default ANSI encoding, unlike the code files,
        ' which are read as UTF-8.
        file_radio_online = My.Settings.DataFolder & "\radio_online\radio_online.txt"
        Dim rowradio As String = ""
        Dim arr_word As String = ""

        Dim sr As StreamReader
        Dim pw As String = ""

        Dim k As Integer = 0
        Dim key As Integer = 0
        Dim ov_name(24) As String

        ' Only the first line of radio_online.txt is read. The file must exist; an empty file
        ' gives no entry to match.
        sr = New StreamReader(file_radio_online, System.Text.Encoding.Default)
        rowradio = sr.ReadLine
        sr.Close()
        sr = Nothing

        ' Entries on that first line are separated by "|".
        Dim arrHTML() As String = (Split(rowradio, "|")) 'ตัวแปรชื่อarrHTML เพื่อแยกตัวแปร
        For k = 0 To 11 Step 1
            ' key is reset to -1 for every row, so a match found for one row cannot carry over to
            ' the next.
            key = -1
            For q As Integer = 0 To UBound(arrHTML) Step 1
                pw = ""
                pw = arrHTML(q)
                ' Splitting on spaces and rejoining from index 1 drops the first word. For
                ' example, the entry "7 City FM" yields " City FM", which trims to "City FM" and
                ' is compared with the station combo.
                Dim arr_file_word() As String = (pw.Split(" "))
                arr_word = ""
                ' The name is rebuilt from its words and compared whole. When several entries
                ' match, the last one in the file wins.
                For m As Integer = 1 To UBound(arr_file_word) Step 1
                    arr_word = arr_word & " " & arr_file_word(m)
                Next
                If Trim(arr_word) = Trim(cmb_radio_online(k).Text) Then
                    key = q
                End If

            Next
            ' ov_name keeps the whole entry, including its first word, not only the displayed
            ' name. A row whose station matches no entry keeps none.
            If key >= 0 Then
                ov_name(k) = arrHTML(key)
            End If

            ' The checks run in a fixed order: "off" gives an empty value and the play-music
            ' option gives "1". An empty station also gives an empty value, and otherwise the
            ' matched full entry is used. If no entry matched, ov_name(k) is Nothing, which adds
            ' nothing to the record.
            If cmb_music_mode(k).Text = "off" Then
                music_mode(k) = ""
            ElseIf cmb_music_mode(k).Text = "เปิดเพลง" Then
                music_mode(k) = "1"
            ElseIf cmb_radio_online(k).Text = "" Then
                music_mode(k) = ""
            Else
                music_mode(k) = ov_name(k)
            End If
        Next

        Dim s As String = ""
        For i As Integer = 0 To 11 Step 1

            ' Each row adds time|flags|second part|. For example, hour 08, minute 30, oot checked,
            ' sound_time unchecked and voice bell start with 08:30:00|1,,bell|. After that come
            ' the loop language, repeat sound, second voice and music mode, separated by commas.
            s = s & cmb_h(i).Text & ":" & cmb_m(i).Text & ":00|" & oot(i) & "," & sound_time(i) & "," & cmb_voices(i).Text & "|" & cmb_lang_loop(i).Text & "," & cmb_sound_time2(i).Text & "," & cmb_voices2(i).Text & "," & music_mode(i) & "|"
        Next
        ' pag decides which field gets the record, so calling new_code on the wrong page
        ' overwrites the other page's record.
        If pag = "1" Then
            new_code1 = s
        Else
            new_code2 = s
        End If

    End Sub
    ''' <summary>
    ''' The voice helper enables or disables a row's voice combo and button to match its checkbox.
    ''' </summary>
    Private Sub chb_voices(ByVal i As Integer)

        Dim chb_voices(11) As CheckBox
        chb_voices = {chb_voices1, chb_voices2, chb_voices3, chb_voices4, chb_voices5, chb_voices6, chb_voices7, chb_voices8, chb_voices9, chb_voices10, chb_voices11, chb_voices12}
        Dim cmb_voices(11) As ComboBox
        cmb_voices = {cmb_voices1, cmb_voices2, cmb_voices3, cmb_voices4, cmb_voices5, cmb_voices6, cmb_voices7, cmb_voices8, cmb_voices9, cmb_voices10, cmb_voices11, cmb_voices12}
        Dim btn_voices(11) As Button
        btn_voices = {btn_voices1, btn_voices2, btn_voices3, btn_voices4, btn_voices5, btn_voices6, btn_voices7, btn_voices8, btn_voices9, btn_voices10, btn_voices11, btn_voices12}
        ' When enabled, the combo becomes DropDownList, so only listed voices can be chosen.
        If chb_voices(i).Checked Then
            cmb_voices(i).DataBindings.Clear()
            cmb_voices(i).Enabled = True
            cmb_voices(i).DropDownStyle = ComboBoxStyle.DropDownList
            btn_voices(i).Enabled = True
        Else
            ' When disabled, the combo's data bindings are removed, it switches to editable
            ' DropDown, and its text is cleared. A disabled row therefore shows an empty voice.
            cmb_voices(i).DataBindings.Clear()
            cmb_voices(i).Enabled = False
            cmb_voices(i).DropDownStyle = ComboBoxStyle.DropDown
            cmb_voices(i).Text = ""
            btn_voices(i).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The repeat helper links a row's checkbox to its repeat-sound combo and loop-language combo.
    ''' btn_edit calls it for all rows.
    ''' </summary>
    Private Sub chb_sound_time(ByVal i As Integer)
        Dim chb_sound_time(11) As CheckBox
        chb_sound_time = {chb_sound_time1, chb_sound_time2, chb_sound_time3, chb_sound_time4, chb_sound_time5, chb_sound_time6, chb_sound_time7, chb_sound_time8, chb_sound_time9, chb_sound_time10, chb_sound_time11, chb_sound_time12}
        Dim cmb_lang_loop(11) As ComboBox
        cmb_lang_loop = {cmb_lang_loop1, cmb_lang_loop2, cmb_lang_loop3, cmb_lang_loop4, cmb_lang_loop5, cmb_lang_loop6, cmb_lang_loop7, cmb_lang_loop8, cmb_lang_loop9, cmb_lang_loop10, cmb_lang_loop11, cmb_lang_loop12}
        Dim cmb_sound_time2(11) As ComboBox
        cmb_sound_time2 = {cmb_sound_time2_1, cmb_sound_time2_2, cmb_sound_time2_3, cmb_sound_time2_4, cmb_sound_time2_5, cmb_sound_time2_6, cmb_sound_time2_7, cmb_sound_time2_8, cmb_sound_time2_9, cmb_sound_time2_10, cmb_sound_time2_11, cmb_sound_time2_12}
        If chb_sound_time(i).Checked Then
            cmb_sound_time2(i).DataBindings.Clear()
            cmb_sound_time2(i).Enabled = True
            cmb_sound_time2(i).DropDownStyle = ComboBoxStyle.DropDownList
            cmb_lang_loop(i).Enabled = True
        Else
            ' Unchecking disables the row's repeat-sound combo and clears its text, and also
            ' disables the loop-language combo. The loop-language text is not cleared.
            cmb_sound_time2(i).DataBindings.Clear()
            cmb_sound_time2(i).Enabled = False
            cmb_sound_time2(i).DropDownStyle = ComboBoxStyle.DropDown
            cmb_sound_time2(i).Text = ""
            cmb_lang_loop(i).Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The voice checkboxes 1 to 12 forward to chb_voices with indexes 0 to 11.
    ''' </summary>
    Private Sub chb_voices1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices1.CheckedChanged
        chb_voices(0)

    End Sub

    Private Sub chb_voices2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices2.CheckedChanged
        chb_voices(1)

    End Sub


    Private Sub chb_voices3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices3.CheckedChanged
        chb_voices(2)

    End Sub

    Private Sub chb_voices4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices4.CheckedChanged
        chb_voices(3)
    End Sub

    Private Sub chb_voices5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices5.CheckedChanged
        chb_voices(4)
    End Sub

    Private Sub chb_voices6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices6.CheckedChanged
        chb_voices(5)
    End Sub

    Private Sub chb_voices7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices7.CheckedChanged
        chb_voices(6)
    End Sub

    Private Sub chb_voices8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices8.CheckedChanged
        chb_voices(7)
    End Sub

    Private Sub chb_voices9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices9.CheckedChanged
        chb_voices(8)
    End Sub

    Private Sub chb_voices10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices10.CheckedChanged
        chb_voices(9)
    End Sub

    Private Sub chb_voices11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices11.CheckedChanged
        chb_voices(10)
    End Sub

    Private Sub chb_voices12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices12.CheckedChanged
        chb_voices(11)
    End Sub

    ''' <summary>
    ''' The sound-time checkbox 1 forwards to chb_sound_time with index 0.
    ''' </summary>
    Private Sub chb_sound_time1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_sound_time1.CheckedChanged
        chb_sound_time(0)
    End Sub


    Private Sub chb_oot1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_oot1.CheckedChanged

    End Sub

    Private Sub cmb_sound_time2_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_sound_time2_1.SelectedIndexChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' news_code joins the first lines of p0.txt to p3.txt from the code folder into new_code_all.
    ''' A missing file throws from the StreamReader constructor.
    ''' </summary>
    Private Sub news_code()
        Dim file_code As String = ""
        Dim rowcode As String = ""
        Dim rowcode2 As String = ""
        Dim rowcode3 As String = ""
        Dim rowcode4 As String = ""
        file_code = (My.Settings.DataFolder & "\code\p0.txt")
        Dim sr As StreamReader
        sr = New StreamReader(file_code, Encoding.UTF8)

        ' Only the first line is read. On an empty file ReadLine returns Nothing, which Trim turns
        ' into an empty string.
        rowcode = sr.ReadLine
        sr.Close()
        sr = Nothing

        file_code = (My.Settings.DataFolder & "\code\p1.txt")
        sr = New StreamReader(file_code, Encoding.UTF8)

        rowcode2 = sr.ReadLine
        sr.Close()
        sr = Nothing

        file_code = (My.Settings.DataFolder & "\code\p2.txt")
        sr = New StreamReader(file_code, Encoding.UTF8)

        rowcode3 = sr.ReadLine
        sr.Close()
        sr = Nothing

        file_code = (My.Settings.DataFolder & "\code\p3.txt")
        sr = New StreamReader(file_code, Encoding.UTF8)

        rowcode4 = sr.ReadLine
        sr.Close()
        sr = Nothing

        new_code_all = ""
        ' The four trimmed lines are joined with no separator, so "a|" and " b|" become "a|b|".
        ' Any separator the format needs must already be at the end of each line.
        new_code_all = Trim(rowcode) & Trim(rowcode2) & Trim(rowcode3) & Trim(rowcode4)

    End Sub
End Class

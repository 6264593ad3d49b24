' Loads and edits a 12-row bell schedule on this form. p_ reads the first line of p1.txt or
' p2.txt, fills the shared per-row arrays (h_, m_, oot, sound_time, voices, lang_loop,
' sound_time2_, voices2_, music_mode), and copies them into twelve parallel sets of controls. Row
' index i (0 to 11) is the same in every array, so control 1 is index 0. c_code turns the arrays
' back into a pipe-delimited string. The language handlers rebuild a row's sound-folder and voice
' lists from the data folder, and the mode and checkbox handlers enable or disable that row's
' dependent controls.
Imports AxAXVLC
Partial Public Class frm_setting_bell
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' pag "1" selects p1.txt and any other value selects p2.txt. The method must run after the
    ''' control arrays exist, because it writes straight into the combo boxes and checkboxes.
    ''' </summary>
    Private Sub p_(ByVal pag As String)
        Dim page As String = ""
        If pag = "1" Then
            page = My.Settings.DataFolder & "\code\p1.txt"
        Else
            page = My.Settings.DataFolder & "\code\p2.txt"
        End If
        ' Holds up to 75 fields (indexes 0 to 74). The loops below read only indexes 0 to 35,
        ' three per row, so the line needs at least 36 fields; a line with more than 75 overflows
        ' this array in the copy loop.
        Dim Cc(74) As String
        Dim T_string_ As String = ""
        Dim E_string() As String
        Dim es As String = ""
        Dim app As System.IO.StreamReader
        app = New System.IO.StreamReader(page, System.Text.Encoding.UTF8)
        Dim P As String
        ' Only the first line of the file is read; any further lines are ignored.
        P = app.ReadLine
        ' The raw line is kept in page1 or page2 so it is still available after parsing.
        If pag = "1" Then
            page1 = P
        Else
            page2 = P
        End If
        E_string = P.Split("|")
        app.Close()
        app = Nothing
        Dim i As Integer
        ' Copies the split fields one by one. Cc slots past the last field stay Nothing, and Split
        ' on those slots further down fails.
        For i = 0 To UBound(E_string)
            Cc(i) = E_string(i)
        Next

        '---------------------------------------------------------------------------
        Dim CC_h() As ComboBox = {cmb_h1, cmb_h2, cmb_h3, cmb_h4, cmb_h5, cmb_h6, cmb_h7, cmb_h8, cmb_h9, cmb_h10, cmb_h11, cmb_h12}
        Dim CC_m() As ComboBox = {cmb_m1, cmb_m2, cmb_m3, cmb_m4, cmb_m5, cmb_m6, cmb_m7, cmb_m8, cmb_m9, cmb_m10, cmb_m11, cmb_m12}
        '------------------------------------------------------------------------
        Dim I_I As Integer
        Dim ii As Integer

        '*****************************************************************

        I_I = 0 - 3
        ii = 0
        Dim e() As String
        ' I_I goes 0, 3, 6 … 33, so each row's time comes from the first field of its three-field
        ' group. For example, row 2 (ii = 2) reads Cc(6).
        Do
            I_I = I_I + 3
            ' A field such as "07:30:00" gives hour "07" and minute "30". Seconds are dropped, and
            ' a field without a colon makes e(1) fail.
            e = Cc(I_I).Split(":")
            h_(ii) = e(0)
            m_(ii) = e(1)
            CC_h(ii).Text = h_(ii)
            CC_m(ii).Text = m_(ii)
            ii = ii + 1
        Loop Until ii = 12
        '***************************************************************************             
        Dim b_time() As CheckBox = {chb_oot1, chb_oot2, chb_oot3, chb_oot4, chb_oot5, chb_oot6, chb_oot7, chb_oot8, chb_oot9, chb_oot10, chb_oot11, chb_oot12}
        Dim b_time2() As CheckBox = {chb_sound_time1, chb_sound_time2, chb_sound_time3, chb_sound_time4, chb_sound_time5, chb_sound_time6, chb_sound_time7, chb_sound_time8, chb_sound_time9, chb_sound_time10, chb_sound_time11, chb_sound_time12}
        Dim CC3() As CheckBox = {chb_voices1, chb_voices2, chb_voices3, chb_voices4, chb_voices5, chb_voices6, chb_voices7, chb_voices8, chb_voices9, chb_voices10, chb_voices11, chb_voices12}
        Dim cmb_voice() As ComboBox = {cmb_voices1, cmb_voices2, cmb_voices3, cmb_voices4, cmb_voices5, cmb_voices6, cmb_voices7, cmb_voices8, cmb_voices9, cmb_voices10, cmb_voices11, cmb_voices12}
        Dim btn_voices_() As Button = {btn_voices1, btn_voices2, btn_voices3, btn_voices4, btn_voices5, btn_voices6, btn_voices7, btn_voices8, btn_voices9, btn_voices10, btn_voices11, btn_voices12}
        '************************************
        '******************************************************************
        I_I = 0 - 2
        ii = 0

        ' I_I starts at -2, so it visits 1, 4 … 34, the second field of each group. Each field
        ' must contain at least three comma-separated parts, for example "1,0,bell".
        Do
            I_I = I_I + 3
            e = Cc(I_I).Split(",")
            oot(ii) = e(0)
            sound_time(ii) = e(1)
            voices(ii) = e(2)

            ii = ii + 1
        Loop Until ii = 12
        '***************************************************************************
        Dim i_1 As Integer = 0
        Do
            ' Only the exact string "1" checks the box; any other value, including empty, leaves
            ' it unchecked.
            If oot(i_1) = "1" Then
                b_time(i_1).Checked = True
            Else
                b_time(i_1).Checked = False
            End If
            '*********************************************
            If sound_time(i_1) = "1" Then
                b_time2(i_1).Checked = True
            Else
                b_time2(i_1).Checked = False
            End If
            '***************************************************************
            cmb_voice(i_1).Text = voices(i_1)
            ' An empty voice name means the voice feature is off for this row. The checkbox, the
            ' combo box and the play button are all turned off together.
            If voices(i_1) = "" Then
                CC3(i_1).Checked = False
                cmb_voice(i_1).DataBindings.Clear()
                ' DropDown style lets the box show an empty text, which a DropDownList only shows
                ' as a selection from its items.
                cmb_voice(i_1).DropDownStyle = ComboBoxStyle.DropDown
                cmb_voice(i_1).Text = ""
                cmb_voice(i_1).Enabled = False
                btn_voices_(i_1).Enabled = False
            Else
                CC3(i_1).Checked = True
                cmb_voice(i_1).DataBindings.Clear()
                ' With a value present, the row is switched to DropDownList before its Text is set
                ' again, so the stored name is applied under the list style.
                cmb_voice(i_1).DropDownStyle = ComboBoxStyle.DropDownList
                cmb_voice(i_1).Text = voices(i_1)
                cmb_voice(i_1).Enabled = True
                btn_voices_(i_1).Enabled = True
            End If
            i_1 = i_1 + 1
        Loop Until i_1 = 12

        '---------------------------------------------------------------------------
        Dim lang_loop_() As ComboBox = {cmb_lang_loop1, cmb_lang_loop2, cmb_lang_loop3, cmb_lang_loop4, cmb_lang_loop5, cmb_lang_loop6, cmb_lang_loop7, cmb_lang_loop8, cmb_lang_loop9, cmb_lang_loop10, cmb_lang_loop11, cmb_lang_loop12}
        Dim cmb_sound_time2_() As ComboBox = {cmb_sound_time2_1, cmb_sound_time2_2, cmb_sound_time2_3, cmb_sound_time2_4, cmb_sound_time2_5, cmb_sound_time2_6, cmb_sound_time2_7, cmb_sound_time2_8, cmb_sound_time2_9, cmb_sound_time2_10, cmb_sound_time2_11, cmb_sound_time2_12}
        Dim chb_voices2_() As CheckBox = {chb_voices2_1, chb_voices2_2, chb_voices2_3, chb_voices2_4, chb_voices2_5, chb_voices2_6, chb_voices2_7, chb_voices2_8, chb_voices2_9, chb_voices2_10, chb_voices2_11, chb_voices2_12}
        Dim cmb_voices2_() As ComboBox = {cmb_voices2_1, cmb_voices2_2, cmb_voices2_3, cmb_voices2_4, cmb_voices2_5, cmb_voices2_6, cmb_voices2_7, cmb_voices2_8, cmb_voices2_9, cmb_voices2_10, cmb_voices2_11, cmb_voices2_12}
        Dim btn_voices2_() As Button = {btn_voices2_1, btn_voices2_2, btn_voices2_3, btn_voices2_4, btn_voices2_5, btn_voices2_6, btn_voices2_7, btn_voices2_8, btn_voices2_9, btn_voices2_10, btn_voices2_11, btn_voices2_12}
        Dim cb_music_mode() As ComboBox = {cmb_music_mode1, cmb_music_mode2, cmb_music_mode3, cmb_music_mode4, cmb_music_mode5, cmb_music_mode6, cmb_music_mode7, cmb_music_mode8, cmb_music_mode9, cmb_music_mode10, cmb_music_mode11, cmb_music_mode12}
        Dim cmb_radio_online_() As ComboBox = {cmb_radio_online1, cmb_radio_online2, cmb_radio_online3, cmb_radio_online4, cmb_radio_online5, cmb_radio_online6, cmb_radio_online7, cmb_radio_online8, cmb_radio_online9, cmb_radio_online10, cmb_radio_online11, cmb_radio_online12}
        Dim btn_play_sound_() As Button = {btn_play_sound1, btn_play_sound2, btn_play_sound3, btn_play_sound4, btn_play_sound5, btn_play_sound6, btn_play_sound7, btn_play_sound8, btn_play_sound9, btn_play_sound10, btn_play_sound11, btn_play_sound12}
        '************************************
        '******************************************************************
        I_I = 0 - 1
        ii = 0
        ' I_I starts at -1, so it visits 2, 5 … 35, the third field of each group. Each field
        ' needs four comma-separated parts: language, sound folder, second voice and music mode.
        Do
            I_I = I_I + 3
            e = Cc(I_I).Split(",")
            lang_loop(ii) = e(0)
            sound_time2_(ii) = e(1)
            voices2_(ii) = e(2)
            ' music_mode is "" for off or "1" for music. Any other value is treated as radio, with
            ' the station name after the first space.
            music_mode(ii) = e(3)
            ii = ii + 1
        Loop Until ii = 12
        '***************************************************************************
        Dim i_2 As Integer = 0
        Do
            lang_loop_(i_2).Text = lang_loop(i_2)
            ' Both branches clear DataBindings first, so only the plain Text remains; an empty
            ' value leaves the box blank.
            If sound_time2_(i_2) = "" Then
                cmb_sound_time2_(i_2).DataBindings.Clear()
                cmb_sound_time2_(i_2).Text = ""
            Else
                cmb_sound_time2_(i_2).DataBindings.Clear()
                cmb_sound_time2_(i_2).Text = sound_time2_(i_2)
            End If
            cmb_voices2_(i_2).Text = voices2_(i_2)
            If voices2_(i_2) = "" Then
                chb_voices2_(i_2).Checked = False
                cmb_voices2_(i_2).Enabled = False
                btn_voices2_(i_2).Enabled = False
            Else
                chb_voices2_(i_2).Checked = True
                cmb_voices2_(i_2).Text = voices2_(i_2)
                cmb_voices2_(i_2).Enabled = True
                btn_voices2_(i_2).Enabled = True
            End If
            cb_music_mode(i_2).Text = music_mode(i_2)
            ' The raw mode value written just above is replaced by a display label here. "" shows
            ' "off", and both off and music keep the radio controls disabled.
            If music_mode(i_2) = "" Then
                cb_music_mode(i_2).Text = "off"
                cmb_radio_online_(i_2).Enabled = False
                btn_play_sound_(i_2).Enabled = False
            ElseIf music_mode(i_2) = "1" Then
                ' The stored value "1" is shown with this music label, which
                ' cb_music_mode_Selected compares against later.
                cb_music_mode(i_2).Text = "เปิดเพลง"
                cmb_radio_online_(i_2).Enabled = False
                btn_play_sound_(i_2).Enabled = False
            Else
                ' This is the radio case, used for any value other than "" or "1". Only here are
                ' the station box and play button enabled.
                cb_music_mode(i_2).Text = "เปิดวิทยุ"
                cmb_radio_online_(i_2).Enabled = True

                Dim xna As String = ""
                Dim xsa As String = ""
                xna = music_mode(i_2)
                e = xna.Split(" ")
                ' This loop drops the first space-separated token and keeps the rest. For "2 City
                ' FM", e is {"2","City","FM"}, xsa becomes " City FM", and Trim gives "City FM". A
                ' value with no space leaves the station empty.
                For IA As Integer = 1 To UBound(e)
                    xsa = xsa & " " & e(IA)
                Next
                cmb_radio_online_(i_2).Text = Trim(xsa)
                btn_play_sound_(i_2).Enabled = True
            End If

            i_2 = i_2 + 1
        Loop Until i_2 = 12
        '------------------------
        c_code()
        '----------------------------------------------
    End Sub
    ''' <summary>
    ''' Rebuilds the schedule string from the shared arrays, not from the controls. Values edited on
    ''' screen only appear here once they have been stored back into the arrays.
    ''' </summary>
    Private Sub c_code()
        Dim xx As String = lang_loop0 & "|" & sound_time2_0 & "|"
        Dim yy As String = ""
        ' Each row adds three pipe-terminated groups, mirroring what p_ reads, but the seconds are
        ' always written as "00". For example, h_ "07", m_ "30", oot "1", sound_time "0", voices
        ' "bell", lang_loop "th", sound_time2_ "a", voices2_ "" and music_mode "1" give
        ' "07:30:00|1,0,bell|th,a,,1|". The two-field prefix in xx sits outside this per-row
        ' layout.
        For i As Integer = 0 To 11 ' ยกเว้น เจ้างานจะ
            yy = yy & h_(i) & ":" & m_(i) & ":00|" & oot(i) & "," & sound_time(i) & "," & voices(i) & "|" & lang_loop(i) & "," & sound_time2_(i) & "," & voices2_(i) & "," & music_mode(i) & "|"
        Next
        '------------------------------------------------
    End Sub
    ''' <summary>
    ''' The extra language box (index 0 of the name series) fills only its own sound-folder list.
    ''' </summary>
    Private Sub cb_lang_loopx_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop0.SelectedIndexChanged
        load_folder_sound_time(cmb_lang_loop0.Text)
    End Sub
    ''' <summary>
    ''' Lists the subfolders of &lt;DataFolder&gt;\sound\time\&lt;language&gt;\time by their last
    ''' path segment. GetDirectories throws if that folder does not exist. The list is cleared
    ''' before the check, so an empty folder leaves the list empty.
    ''' </summary>
    Private Sub load_folder_sound_time(ByVal cb_lang As String)
        Dim xsx As String = ""
        Dim files() As String
        Dim file As String
        Dim F1 As Array
        Dim i As Integer = 0
        files = System.IO.Directory.GetDirectories(My.Settings.DataFolder & "\sound\time\" & cb_lang & "\time")
        cmb_sound_time2_0.Items.Clear()
        If files.Length > 0 Then
            For Each file In files
                ' The inner loop just keeps the last element of the split path, which is the
                ' folder's own name. For example, "...\time\th\time\morning" gives "morning".
                F1 = Split(file, IO.Path.DirectorySeparatorChar)
                For i = 0 To UBound(F1)
                    xsx = F1(i)
                Next

                cmb_sound_time2_0.Items.Add(xsx)
            Next
        End If
    End Sub
    '-------------------------------
    Private Sub cmb_lang_loop_(ByVal i As Integer)
        ' Runs on Click and records the row's current language in select_. cb_lang_loop_select
        ' compares against it to skip a reload when the same language is picked again.
        Dim cmb_lang_loop_list() As ComboBox = {cmb_lang_loop1, cmb_lang_loop2, cmb_lang_loop3, cmb_lang_loop4, cmb_lang_loop5, cmb_lang_loop6, cmb_lang_loop7, cmb_lang_loop8, cmb_lang_loop9, cmb_lang_loop10, cmb_lang_loop11, cmb_lang_loop12}
        '-------------------------------------------------------------------------------
        select_ = cmb_lang_loop_list(i).Text
    End Sub
    ''' <summary>
    ''' Reloads row i's sound-folder and voice lists when its language differs from the one recorded
    ''' by cmb_lang_loop_. It also stores the new language in select_2.
    ''' </summary>
    Private Sub cb_lang_loop_select(ByVal i As Integer)
        Dim cmb_lang_loop_() As ComboBox = {cmb_lang_loop1, cmb_lang_loop2, cmb_lang_loop3, cmb_lang_loop4, cmb_lang_loop5, cmb_lang_loop6, cmb_lang_loop7, cmb_lang_loop8, cmb_lang_loop9, cmb_lang_loop10, cmb_lang_loop11, cmb_lang_loop12}
        Dim cmb_sound_time2_() As ComboBox = {cmb_sound_time2_1, cmb_sound_time2_2, cmb_sound_time2_3, cmb_sound_time2_4, cmb_sound_time2_5, cmb_sound_time2_6, cmb_sound_time2_7, cmb_sound_time2_8, cmb_sound_time2_9, cmb_sound_time2_10, cmb_sound_time2_11, cmb_sound_time2_12}
        Dim cmb_voices2_() As ComboBox = {cmb_voices2_1, cmb_voices2_2, cmb_voices2_3, cmb_voices2_4, cmb_voices2_5, cmb_voices2_6, cmb_voices2_7, cmb_voices2_8, cmb_voices2_9, cmb_voices2_10, cmb_voices2_11, cmb_voices2_12}
        Dim chb_voices2_() As CheckBox = {chb_voices2_1, chb_voices2_2, chb_voices2_3, chb_voices2_4, chb_voices2_5, chb_voices2_6, chb_voices2_7, chb_voices2_8, chb_voices2_9, chb_voices2_10, chb_voices2_11, chb_voices2_12}
        select_2 = cmb_lang_loop_(i).Text
        ' If the language is unchanged, nothing is touched, so the row's current sound and voice
        ' choices are kept.
        If select_ = select_2 Then
        Else

            Dim xsx As String = ""
            Dim files() As String
            Dim file As String
            Dim F1 As Array
            Dim i_ As Integer = 0
            files = System.IO.Directory.GetDirectories(My.Settings.DataFolder & "\sound\time\" & cmb_lang_loop_(i).Text & "\time")
            cmb_sound_time2_(i).Items.Clear()

            If files.Length > 0 Then
                For Each file In files
                    F1 = Split(file, IO.Path.DirectorySeparatorChar)
                    For i_ = 0 To UBound(F1)
                        xsx = F1(i_)
                    Next

                    cmb_sound_time2_(i).Items.Add(xsx)
                Next
                ' The blank entry is added only when folders were found. It lets the user pick "no
                ' sound folder" from the list.
                cmb_sound_time2_(i).Items.Add("")
            End If
            '----------------------------------------------------------
            Dim xsx2 As String = ""
            Dim files2() As String
            Dim file2 As String
            Dim F2 As Array
            Dim i2_ As Integer = 0
            cmb_voices2_(i).Items.Clear()
            ' Voice files are read from the language's voices folder; as with GetDirectories, a
            ' missing folder throws.
            files2 = System.IO.Directory.GetFiles(My.Settings.DataFolder & "\sound\time\" & cmb_lang_loop_(i).Text & "\voices\")
            If files2.Length > 0 Then
                For Each file2 In files2
                    F2 = Split(file2, IO.Path.DirectorySeparatorChar)
                    For i2_ = 0 To UBound(F2)
                        xsx2 = F2(i2_)
                    Next
                    ' Only names whose second dot-separated part is exactly "mp3" are listed,
                    ' without the extension. For example, "bell.mp3" adds "bell", while "bell.MP3"
                    ' or "a.b.mp3" are skipped because Fversion(1) is "MP3" or "b".
                    Dim Fversion As Array = Split(xsx2, ".")
                    If UBound(Fversion) > 0 AndAlso Fversion(1) = "mp3" Then
                        cmb_voices2_(i).Items.Add(Fversion(0))
                    End If
                Next
                cmb_voices2_(i).Items.Add("")
            End If
            ' Unchecking raises CheckedChanged. For a row routed to chb_voices2_, that clears and
            ' disables the voice box, so an old voice cannot survive a language change.
            chb_voices2_(i).Checked = False
        End If
    End Sub
    ''' <summary>
    ''' The Click and SelectedIndexChanged handlers pass the 0-based row index, one less than the
    ''' control's number.
    ''' </summary>
    Private Sub cb_lang_loop1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop1.Click
        cmb_lang_loop_(0)
    End Sub
    Private Sub cb_lang_loop1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop1.SelectedIndexChanged
        cb_lang_loop_select(0)
    End Sub
    '**********************************************************************************
    Private Sub cb_music_mode_Selected(ByVal i As Integer)
        ' Sets the radio controls for row i from the mode text. The comparison uses the exact
        ' display labels set by p_, so a different spelling falls into the radio branch.
        Dim cb_music_mode() As ComboBox = {cmb_music_mode1, cmb_music_mode2, cmb_music_mode3, cmb_music_mode4, cmb_music_mode5, cmb_music_mode6, cmb_music_mode7, cmb_music_mode8, cmb_music_mode9, cmb_music_mode10, cmb_music_mode11, cmb_music_mode12}
        Dim cmb_radio_online_() As ComboBox = {cmb_radio_online1, cmb_radio_online2, cmb_radio_online3, cmb_radio_online4, cmb_radio_online5, cmb_radio_online6, cmb_radio_online7, cmb_radio_online8, cmb_radio_online9, cmb_radio_online10, cmb_radio_online11, cmb_radio_online12}
        Dim btn_play_sound_() As Button = {btn_play_sound1, btn_play_sound2, btn_play_sound3, btn_play_sound4, btn_play_sound5, btn_play_sound6, btn_play_sound7, btn_play_sound8, btn_play_sound9, btn_play_sound10, btn_play_sound11, btn_play_sound12}

        ' Off and music behave the same: the station is cleared and both radio controls are
        ' disabled.
        If cb_music_mode(i).Text = "off" Then
            cmb_radio_online_(i).Enabled = False
            cmb_radio_online_(i).Text = ""
            btn_play_sound_(i).Enabled = False
        ElseIf cb_music_mode(i).Text = "เปิดเพลง" Then
            cmb_radio_online_(i).Enabled = False
            cmb_radio_online_(i).Text = ""
            btn_play_sound_(i).Enabled = False
        Else
            ' Choosing radio always starts with an empty station name, even if one was shown
            ' before.
            cmb_radio_online_(i).Text = ""
            cmb_radio_online_(i).Enabled = True
            btn_play_sound_(i).Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Each row's SelectedIndexChanged calls the shared handler with its own 0-based index.
    ''' </summary>
    Private Sub cb_music_mode1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_music_mode1.SelectedIndexChanged
        cb_music_mode_Selected(0)
    End Sub
    '********************************************************************************** _voices2_
    Private Sub chb_voices2_(ByVal i As Integer)
        ' Keeps the second-voice box and button in step with the checkbox. Unchecking also clears
        ' the chosen voice, so an unchecked row shows no voice.
        Dim chb_voices2_list() As CheckBox = {chb_voices2_1, chb_voices2_2, chb_voices2_3, chb_voices2_4, chb_voices2_5, chb_voices2_6, chb_voices2_7, chb_voices2_8, chb_voices2_9, chb_voices2_10, chb_voices2_11, chb_voices2_12}
        Dim cmb_voices2_() As ComboBox = {cmb_voices2_1, cmb_voices2_2, cmb_voices2_3, cmb_voices2_4, cmb_voices2_5, cmb_voices2_6, cmb_voices2_7, cmb_voices2_8, cmb_voices2_9, cmb_voices2_10, cmb_voices2_11, cmb_voices2_12}
        Dim btn_voices2_() As Button = {btn_voices2_1, btn_voices2_2, btn_voices2_3, btn_voices2_4, btn_voices2_5, btn_voices2_6, btn_voices2_7, btn_voices2_8, btn_voices2_9, btn_voices2_10, btn_voices2_11, btn_voices2_12}
        If chb_voices2_list(i).Checked = True Then
            cmb_voices2_(i).Enabled = True
            btn_voices2_(i).Enabled = True
        Else
            cmb_voices2_(i).Enabled = False
            cmb_voices2_(i).Text = ""
            btn_voices2_(i).Enabled = False
        End If
    End Sub
    Private Sub cb_lang_loop2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop2.Click
        cmb_lang_loop_(1)
    End Sub
    Private Sub cb_lang_loop2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop2.SelectedIndexChanged
        cb_lang_loop_select(1)
    End Sub
    ''' <summary>
    ''' Routes checkbox number 2 to index 1 of the shared handler.
    ''' </summary>
    Private Sub chb_voices2_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_voices2_2.CheckedChanged
        chb_voices2_(1)
    End Sub

    Private Sub cb_lang_loop3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop3.Click
        cmb_lang_loop_(2)
    End Sub

    Private Sub cb_lang_loop3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop3.SelectedIndexChanged
        cb_lang_loop_select(2)
    End Sub

    Private Sub cb_lang_loop4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop4.Click
        cmb_lang_loop_(3)
    End Sub

    Private Sub cb_lang_loop4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop4.SelectedIndexChanged
        cb_lang_loop_select(3)
    End Sub

    Private Sub cb_lang_loop5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop5.Click
        cmb_lang_loop_(4)
    End Sub

    Private Sub cb_lang_loop5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop5.SelectedIndexChanged
        cb_lang_loop_select(4)
    End Sub

    Private Sub cb_lang_loop6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop6.Click
        cmb_lang_loop_(5)
    End Sub

    Private Sub cb_lang_loop6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop6.SelectedIndexChanged
        cb_lang_loop_select(5)
    End Sub

    Private Sub cb_lang_loop7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop7.Click
        cmb_lang_loop_(6)
    End Sub

    Private Sub cb_lang_loop7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop7.SelectedIndexChanged
        cb_lang_loop_select(6)
    End Sub

    Private Sub cb_lang_loop8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop8.Click
        cmb_lang_loop_(7)
    End Sub

    Private Sub cb_lang_loop8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop8.SelectedIndexChanged
        cb_lang_loop_select(7)
    End Sub

    Private Sub cb_lang_loop9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop9.Click
        cmb_lang_loop_(8)
    End Sub

    Private Sub cb_lang_loop9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop9.SelectedIndexChanged
        cb_lang_loop_select(8)
    End Sub

    Private Sub cb_lang_loop10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop10.Click
        cmb_lang_loop_(9)
    End Sub

    Private Sub cb_lang_loop10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop10.SelectedIndexChanged
        cb_lang_loop_select(9)
    End Sub

    Private Sub cb_lang_loop11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop11.Click
        cmb_lang_loop_(10)
    End Sub

    ''' <summary>
    ''' Row 11 maps to index 10, following the same minus-one rule as the rows above.
    ''' </summary>
    Private Sub cb_lang_loop11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_lang_loop11.SelectedIndexChanged
        cb_lang_loop_select(10)
    End Sub
End Class

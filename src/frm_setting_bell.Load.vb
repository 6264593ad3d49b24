' Loads and edits one day's bell settings. The form reads the first line of that day's file under
' the data folder's code directory, splits its 75 "|"-separated fields into four strings, and
' mirrors them into the scratch files p0.txt to p3.txt. Before the day's data is read, the combo
' lists for language folders, mp3 voices and online radio names are filled from the sound folders
' and the station file. goto_p rewrites the scratch files from the form's current state, and
' closing the form deletes them and stops sound. Shared fields such as pag, day_on and the _p and
' new_code strings carry state between these methods.
Imports System.IO

Partial Public Class frm_setting_bell
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closing removes the scratch files so they don't outlast the editing session.
    ''' </summary>
    Private Sub frm_setting_bell_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call del_file_p()
        Call stop_sound()
    End Sub
    ''' <summary>
    ''' File.Delete does not fail when a file is already gone, so this can run before the files
    ''' exist, as create_file_p does on first load.
    ''' </summary>
    Private Sub del_file_p()
        Dim f_0 As String = My.Settings.DataFolder & "\code\p0.txt"
        File.Delete(f_0)
        f_0 = My.Settings.DataFolder & "\code\p1.txt"
        File.Delete(f_0)
        f_0 = My.Settings.DataFolder & "\code\p2.txt"
        File.Delete(f_0)
        f_0 = My.Settings.DataFolder & "\code\p3.txt"
        File.Delete(f_0)
    End Sub
    ''' <summary>
    ''' Persists the form's current settings to the scratch files. When one_tow is "tow", new_code
    ''' runs first, so whatever it sets is what gets written.
    ''' </summary>
    Private Sub goto_p()
        If one_tow = "tow" Then
            Call new_code()
        End If
        Dim f_0 As String = My.Settings.DataFolder & "\code\p0.txt"
        Dim sw As IO.StreamWriter
        File.Delete(f_0)
        sw = New IO.StreamWriter(My.Settings.DataFolder & "\code\p0.txt")
        ' p0 keeps the shape load_data builds: two fields, each followed by "|", such as "a|b|".
        sw.WriteLine(cmb_lang_loop0.Text & "|" & cmb_sound_time2_0.Text & "|", System.Text.Encoding.Default)
        sw.Close()
        ' When pag is "1", new_code1 goes to p2.txt; otherwise new_code2 goes to p1.txt.
        If pag = "1" Then
            f_0 = My.Settings.DataFolder & "\code\p2.txt"
            File.Delete(f_0)
            sw = New IO.StreamWriter(My.Settings.DataFolder & "\code\p2.txt")
            sw.WriteLine(new_code1, System.Text.Encoding.Default)
            sw.Close()
        Else
            f_0 = My.Settings.DataFolder & "\code\p1.txt"
            File.Delete(f_0)
            sw = New IO.StreamWriter(My.Settings.DataFolder & "\code\p1.txt")
            sw.WriteLine(new_code2, System.Text.Encoding.Default)
            sw.Close()
        End If
        ' The checkbox decides the value: day_on is refreshed from it before p3.txt is written, so
        ' p3 holds just "on" or "off".
        If cb_day_on.Checked = True Then
            day_on = "on"
        Else
            day_on = "off"
        End If
        f_0 = My.Settings.DataFolder & "\code\p3.txt"
        File.Delete(f_0)
        sw = New IO.StreamWriter(My.Settings.DataFolder & "\code\p3.txt")
        sw.WriteLine(day_on, System.Text.Encoding.Default)
        sw.Close()
    End Sub
    ''' <summary>
    ''' Seeds the scratch files from the values load_data just parsed, _p0 to _p3 in order, after
    ''' clearing old copies. It must run after load_data, or the _p fields are empty or left over
    ''' from another day.
    ''' </summary>
    Private Sub create_file_p()
        Call del_file_p()

        Dim sw As IO.StreamWriter

        sw = New IO.StreamWriter(My.Settings.DataFolder & "\code\p0.txt")
        sw.WriteLine(_p0, System.Text.Encoding.Default)
        sw.Close()

        sw = New IO.StreamWriter(My.Settings.DataFolder & "\code\p1.txt")
        sw.WriteLine(_p1, System.Text.Encoding.Default)
        sw.Close()

        sw = New IO.StreamWriter(My.Settings.DataFolder & "\code\p2.txt")
        sw.WriteLine(_p2, System.Text.Encoding.Default)
        sw.Close()

        sw = New IO.StreamWriter(My.Settings.DataFolder & "\code\p3.txt")
        sw.WriteLine(_p3, System.Text.Encoding.Default)
        sw.Close()
    End Sub

    Private Sub frm_setting_bell_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call load_form()
    End Sub
    ''' <summary>
    ''' Order matters here. day_ sets lbl_day_en, which load_data uses to pick the day file.
    ''' load_setting_lang sets Label22, which load_cmb_voices uses as the language folder. The combo
    ''' lists are filled before load_data sets their text.
    ''' </summary>
    Private Sub load_form()
        Label10.Text = ""
        stop_sound()
        lbl_day_copy.Text = ""
        Call day_(lbl_day_en.Text)
        Call load_setting_lang()
        Call load_cmb_voices()
        Call load_folder()
        Call load_radio_online_list()
        Call load_data()
        Call create_file_p()
        ' pag is "2" while p_(2) and p_(1) run and becomes "1" only afterwards, so the form ends
        ' on page 1 with lbl_p1 highlighted.
        pag = "2"
        Call p_(2)
        Call p_(1)
        Call news_code()

        Dim lbp() As Label = {lbl_time1, lbl_time2, lbl_time3, lbl_time4, lbl_time5, lbl_time6, _
                    lbl_time7, lbl_time8, lbl_time9, lbl_time10, lbl_time11, lbl_time12}
        ' Each of the twelve period labels gets its number i + 1, so lbl_time1 shows 1.
        For i As Integer = 0 To 11
            lbp(i).Text = "ช่วงที่" & (i + 1)
        Next
        pag = "1"
        lbl_p1.BackColor = Color.Lime
        lbl_p2.BackColor = Color.SandyBrown
        Call btn_lock()
    End Sub
    ''' <summary>
    ''' Any code other than Sun to Fri, including an empty one, falls to the last branch and shows
    ''' Saturday.
    ''' </summary>
    Private Sub day_(ByVal _day_ As String)
        lbl_day_en.Text = _day_
        If lbl_day_en.Text = "Sun" Then
            lbl_day.Text = "วันอาทิตย์"
        ElseIf lbl_day_en.Text = "Mon" Then
            lbl_day.Text = "วันจันทร์"
        ElseIf lbl_day_en.Text = "Tue" Then
            lbl_day.Text = "วันอังคาร"
        ElseIf lbl_day_en.Text = "Wed" Then
            lbl_day.Text = "วันพุธ"
        ElseIf lbl_day_en.Text = "Thu" Then
            lbl_day.Text = "วันพฤหัสบดี"
        ElseIf lbl_day_en.Text = "Fri" Then
            lbl_day.Text = "วันศุกร์"
        Else
            lbl_day.Text = "วันเสาร์"
        End If
    End Sub

    ''' <summary>
    ''' This is the read-only state, with the editing groups off and btn_edit enabled. btn_unlock
    ''' does not re-enable btn_copy_ok, so that button stays off until other code turns it on.
    ''' </summary>
    Private Sub btn_lock()
        GroupBox2.Enabled = False
        GroupBox1.Enabled = False
        btn_edit.Enabled = True
        btn_save.Enabled = False
        btn_copy_ok.Enabled = False

    End Sub
    Private Sub btn_unlock()
        GroupBox2.Enabled = True
        GroupBox1.Enabled = True
        btn_edit.Enabled = False
        btn_save.Enabled = True
    End Sub
    Private Sub load_radio_online_list()
        Dim f_0 As String = ""
        f_0 = My.Settings.DataFolder & "\radio_online\radio_online.txt"
        Dim re As StreamReader
        Dim row, txt, txt_out As String

        row = ""
        txt = ""
        txt_out = ""

        Dim no As Integer
        Dim dg() As String
        Dim no2 As Integer
        Dim dg2() As String
        Dim dg2_ As String = ""
        Dim no3, no4 As Integer

        Dim cmb_radio_online() As ComboBox = {cmb_radio_online1, cmb_radio_online2, cmb_radio_online3, cmb_radio_online4, cmb_radio_online5, cmb_radio_online6, _
                cmb_radio_online7, cmb_radio_online8, cmb_radio_online9, cmb_radio_online10, cmb_radio_online11, cmb_radio_online12}

        For no3 = 0 To 11
            cmb_radio_online(no3).Items.Clear()
        Next

        re = New StreamReader(f_0, System.Text.Encoding.Default)
        row = re.ReadLine()
        re.Close()
        re = Nothing
        ' Only the first line of the station file is read. An empty file lists no station.
        dg = Split(row, "|")
        ' Each station entry drops its first space-separated word and keeps the rest as the shown
        ' name, so "3 Station One" becomes "Station One". An entry of a single word adds an empty
        ' item.
        For no = 0 To UBound(dg)
            txt = dg(no)
            txt_out = txt
            dg2_ = ""
            dg2 = txt_out.Split(" "c)
            For no2 = 1 To UBound(dg2)
                dg2_ &= " " & dg2(no2)
            Next

            If txt_out = "" Then
            Else
                For no4 = 0 To 11
                    cmb_radio_online(no4).Items.Add(Trim(dg2_))
                Next
            End If

        Next

        ' A blank item is appended to every list so a period can be set to no station.
        For no4 = 0 To 11
            cmb_radio_online(no4).Items.Add("")
        Next

    End Sub
    ''' <summary>
    ''' setting.txt's first line must have at least two "|"-separated fields. Field 0 names the
    ''' folder under sound\time that load_cmb_voices reads.
    ''' </summary>
    Private Sub load_setting_lang()
        Dim sr As System.IO.StreamReader = New System.IO.StreamReader(My.Settings.DataFolder & "\code\setting.txt", System.Text.Encoding.UTF8)
        Dim row As String = sr.ReadLine()
        Dim arr() As String = row.Split("|"c)
        sr.Close()
        sr = Nothing
        Label22.Text = arr(0)
        Label23.Text = arr(1)
    End Sub
    Private Sub load_cmb_voices()
        Dim arr, dTemp As Array
        Dim Strings As String = ""
        Dim i As Integer
        Dim f_ As String
        Dim directories() As String
        Dim no, no5 As Integer

        Dim cmb_voices() As ComboBox = {cmb_voices1, cmb_voices2, cmb_voices3, cmb_voices4, cmb_voices5, cmb_voices6, _
               cmb_voices7, cmb_voices8, cmb_voices9, cmb_voices10, cmb_voices11, cmb_voices12}

        For no5 = 0 To 11
            cmb_voices(no5).Items.Clear()
        Next
        directories = IO.Directory.GetFiles(My.Settings.DataFolder & "\sound\time\" & Label22.Text & "\" & "voices" & "\")

        If directories.Length > 0 Then
            For Each f_ In directories
                ' The inner loop leaves Strings holding the last path segment, so
                ' "...\voices\hello.mp3" gives "hello.mp3", and then "hello" is listed.
                dTemp = Split(f_, IO.Path.DirectorySeparatorChar)
                For i = 0 To UBound(dTemp)
                    Strings = dTemp(i)
                Next
                ' Only the parts before the first dot and after it are used, so "a.b.mp3" is
                ' skipped, "A.MP3" is skipped because the test is case-sensitive, and so is a file
                ' name with no dot.
                arr = Split(Strings, ".")
                If UBound(arr) > 0 AndAlso arr(1) = "mp3" Then ' 0 if filename, 1 if extention 
                    For i = 0 To 11
                        cmb_voices(i).Items.Add(arr(0)) ' 0 if filename, 1 if extention 
                    Next
                End If
            Next
        End If

        ' Each voice list ends with a blank item.
        For no = 0 To 11
            cmb_voices(no).Items.Add("")
        Next
    End Sub
    Private Sub load_folder()


        Dim strings As String = ""
        cmb_lang_loop0.Items.Clear()

        Dim dirs() As String
        Dim d_ As String

        Dim dTemp As Array
        Dim no, no2, no3 As Integer

        Dim cmb_lang_loop() As ComboBox = {cmb_lang_loop1, cmb_lang_loop2, cmb_lang_loop3, cmb_lang_loop4, cmb_lang_loop5, cmb_lang_loop6, _
               cmb_lang_loop7, cmb_lang_loop8, cmb_lang_loop9, cmb_lang_loop10, cmb_lang_loop11, cmb_lang_loop12}

        For no2 = 0 To 11
            cmb_lang_loop(no2).Items.Clear()
        Next

        ' Only folder names, taken as the last path segment, are listed, and the same names fill
        ' cmb_lang_loop0 and all twelve period lists.
        dirs = IO.Directory.GetDirectories(My.Settings.DataFolder & "\sound\time")
        If dirs.Length > 0 Then

            For Each d_ In dirs
                dTemp = Split(d_, IO.Path.DirectorySeparatorChar)
                For no = 0 To UBound(dTemp)
                    strings = dTemp(no)
                Next

                cmb_lang_loop0.Items.Add(strings)
                For no3 = 0 To 11
                    cmb_lang_loop(no3).Items.Add(strings)
                Next
            Next

        End If

    End Sub

    ''' <summary>
    ''' Reads only the first line of the day's file, which needs exactly 75 "|"-separated fields.
    ''' More fields overflow dg in the copy loop, and fewer make the later direct dtvt_ reads fail.
    ''' </summary>
    Private Sub load_data()
        Dim f_ As String = My.Settings.DataFolder & "\code\" & lbl_day_en.Text & ".txt"
        Dim row As String
        Dim _1 As String
        Dim dg(74) As String
        Dim dg_ As String = ""
        _1 = ""
        Dim no, no2, no3, no4 As Integer
        Dim row_ As StreamReader

        row_ = New StreamReader(f_, System.Text.Encoding.UTF8)
        row = row_.ReadLine()
        Dim dtvt_ As String() = row.Split("|"c)
        row_.Close()
        row_ = Nothing

        For no4 = 0 To UBound(dtvt_)
            dg(no4) = dtvt_(no4)
        Next
        ' Any value other than "on", including a missing one, leaves the checkbox unchecked.
        day_on = dg(74) '(74) สถานะวัน on off



        If day_on = "on" Then
            cb_day_on.Checked = True
        Else
            cb_day_on.Checked = False
        End If


        lang_loop0 = dg(0)
        cmb_lang_loop0.Text = lang_loop0

        sound_time2_0 = dg(1)
        cmb_sound_time2_0.Text = sound_time2_0

        ' Fields 0 and 1 become _p0, with "|" after each, such as "a|b|".
        dg_ = ""
        For no = 0 To 1
            dg(no) = dtvt_(no)
            dg_ = dg_ & dg(no) & "|"
        Next
        _p0 = dg_
        new_code0 = _p0

        dg_ = ""
        ' Fields 2 to 37 (36 fields) form _p1 and fields 38 to 73 form _p2, each field followed by
        ' "|". The new_code copies start equal to them.
        For no2 = 2 To 37
            dg(no2) = dtvt_(no2)
            dg_ = dg_ & dg(no2) & "|"

        Next
        _p1 = dg_
        new_code1 = _p1


        dg_ = ""
        For no3 = 38 To 73
            dg(no3) = dtvt_(no3)
            dg_ = dg_ & dg(no3) & "|"

        Next
        _p2 = dg_
        new_code2 = _p2


        ' Field 74 alone, with no trailing "|", becomes _p3.
        dg(74) = dtvt_(74)
        _p3 = dg(74)
        new_code3 = _p3

    End Sub
End Class

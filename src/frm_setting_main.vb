''' <summary>
''' Provides a settings form for a bell and time-announcement player, storing its values as one
''' pipe-separated line in Setting.txt under the data folder. load_form fills each combo box from
''' folders and mp3 files under sound, and the station list from radio_online.txt. It then copies
''' the saved values into the boxes and locks them until Edit is pressed. Save writes the fields
''' back in the order load_data reads them. The test buttons queue mp3 files or a station address on
''' the embedded VLC control, and the spoken-time test runs through the time_now timer.
''' </summary>
Public Class frm_setting_main
    ''' <summary>
    ''' Full path of the settings file, read by load_data and overwritten by btn_save_Click.
    ''' </summary>
    Dim pathh As String = My.Settings.DataFolder & "\code\Setting.txt"
    ''' <summary>
    ''' Stored loop code: "2" for the repeat label and "1" otherwise. It is set by load_data and
    ''' cb_loop_SelectedIndexChanged, and written as field 6.
    ''' </summary>
    Dim str_loop As String = ""
    ''' <summary>
    ''' Stored play-order code: "0" for the first mode label and "1" otherwise. It is written as
    ''' field 7.
    ''' </summary>
    Dim str_music_mode As String = ""
    Dim time_arr As Array
    Dim num As Integer
    ''' <summary>
    ''' Station entries split from the first line of radio_online.txt. Both load_radio_online_list
    ''' and cb_radio_online_SelectedIndexChanged replace it.
    ''' </summary>
    Dim strValue() As String
    ''' <summary>
    ''' Whole selected station entry, address first and name after, as set by
    ''' cb_radio_online_SelectedIndexChanged. Save writes it as field 8, and btn_test_radio_Click
    ''' plays its first word.
    ''' </summary>
    Dim radio_online As String
    Dim ret As Long
    Dim mp3file As String
    Private Sub frm_setting_main_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub frm_setting_main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        load_form()
    End Sub
    ''' <summary>
    ''' Sound is stopped first so Cancel also silences any test playback. The lists are filled
    ''' before load_data so the saved texts can match their items, and the screen is locked last so
    ''' the form always opens read-only.
    ''' </summary>
    Private Sub load_form()
        stop_sound()
        load_folder()
        load_oot_a()
        load_oot_b()
        load_declare_a()
        load_declare_b()
        load_radio_online_list()
        load_data()
        lock_screen()
    End Sub
    ''' <summary>
    ''' Lists each subfolder of sound\time as a language, using the last path segment. For example,
    ''' ...\sound\time\th becomes "th".
    ''' </summary>
    Private Sub load_folder()
        Dim strFiles() As String
        Dim file As String
        Dim Part_file As Array
        Dim File_Name As String = ""
        Dim i As Integer = 0
        '/////////////////////////
        cb_lang.Items.Clear()
        strFiles = System.IO.Directory.GetDirectories(My.Settings.DataFolder & "\sound\time")
        If strFiles.Length > 0 Then
            For Each file In strFiles
                Part_file = Split(file, IO.Path.DirectorySeparatorChar)
                ' The loop leaves File_Name holding the last element, which is the folder or file
                ' name without its parent path.
                For i = 0 To UBound(Part_file)
                    File_Name = Part_file(i)
                Next i
                cb_lang.Items.Add(File_Name)
            Next
        End If
        '/////////////////////////
    End Sub
    ''' <summary>
    ''' Lists the mp3 files in sound\bell without their extension. load_oot_b, load_declare_a and
    ''' load_declare_b build the same list for their own boxes.
    ''' </summary>
    Private Sub load_oot_a()
        Dim strFiles() As String
        Dim file As String
        Dim Part_file As Array
        Dim Part_file_type As Array
        Dim File_Name As String = ""
        Dim i As Integer = 0
        '/////////////////////////
        cb_oot_a.Items.Clear()
        strFiles = System.IO.Directory.GetFiles(My.Settings.DataFolder & "\sound\bell")
        If strFiles.Length > 0 Then
            For Each file In strFiles
                Part_file = Split(file, IO.Path.DirectorySeparatorChar)
                For i = 0 To UBound(Part_file)
                    File_Name = Part_file(i)
                Next i
                ' "ding.mp3" splits into "ding" and "mp3", so "ding" is added. The test uses only
                ' the second piece, so "a.b.mp3" gives "b" and is skipped. The check is
                ' case-sensitive, so "DING.MP3" is also skipped.
                Part_file_type = Split(File_Name, ".")
                If UBound(Part_file_type) > 0 AndAlso Part_file_type(1) = "mp3" Then
                    cb_oot_a.Items.Add(Part_file_type(0))
                End If

            Next
        End If
        '/////////////////////////
    End Sub
    Private Sub load_oot_b()
        Dim strFiles() As String
        Dim file As String
        Dim Part_file As Array
        Dim Part_file_type As Array
        Dim File_Name As String = ""
        Dim i As Integer = 0
        '/////////////////////////
        cb_oot_b.Items.Clear()
        strFiles = System.IO.Directory.GetFiles(My.Settings.DataFolder & "\sound\bell")
        If strFiles.Length > 0 Then
            For Each file In strFiles
                Part_file = Split(file, IO.Path.DirectorySeparatorChar)
                For i = 0 To UBound(Part_file)
                    File_Name = Part_file(i)
                Next i
                Part_file_type = Split(File_Name, ".")
                If UBound(Part_file_type) > 0 AndAlso Part_file_type(1) = "mp3" Then
                    cb_oot_b.Items.Add(Part_file_type(0))
                End If
            Next
        End If
        '/////////////////////////
    End Sub
    ''' <summary>
    ''' Lists the voice folders under sound\time\&lt;language&gt;\time. The parameter shadows the
    ''' cb_lang combo box and holds only its text. The list is cleared even when no folders are
    ''' found, so a stale voice from another language never remains.
    ''' </summary>
    Private Sub load_folder_sound_time(ByVal cb_lang As String)

        Dim strFiles() As String
        Dim file As String
        Dim Part_file As Array
        Dim File_Name As String = ""
        Dim i As Integer = 0
        strFiles = System.IO.Directory.GetDirectories(My.Settings.DataFolder & "\sound\time\" & cb_lang & "\time")
        cb_sound_time.Items.Clear()
        If strFiles.Length > 0 Then
            For Each file In strFiles
                Part_file = Split(file, IO.Path.DirectorySeparatorChar)
                For i = 0 To UBound(Part_file)
                    File_Name = Part_file(i)
                Next i
                cb_sound_time.Items.Add(File_Name)
            Next
        End If
    End Sub
    Private Sub cb_lang_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_lang.SelectedIndexChanged
        ' Each language change refills the voice list, so cb_sound_time has to be set after
        ' cb_lang wherever both are set.
        load_folder_sound_time(cb_lang.Text)
    End Sub
    Private Sub load_declare_a()
        Dim strFiles() As String
        Dim file As String
        Dim Part_file As Array
        Dim Part_file_type As Array
        Dim File_Name As String = ""
        Dim i As Integer = 0
        '/////////////////////////
        cb_declare_a.Items.Clear()
        strFiles = System.IO.Directory.GetFiles(My.Settings.DataFolder & "\sound\bell")
        If strFiles.Length > 0 Then
            For Each file In strFiles
                Part_file = Split(file, IO.Path.DirectorySeparatorChar)
                For i = 0 To UBound(Part_file)
                    File_Name = Part_file(i)
                Next i
                Part_file_type = Split(File_Name, ".")
                If UBound(Part_file_type) > 0 AndAlso Part_file_type(1) = "mp3" Then
                    cb_declare_a.Items.Add(Part_file_type(0))
                End If
            Next
        End If
        '/////////////////////////
    End Sub
    Private Sub load_declare_b()
        Dim strFiles() As String
        Dim file As String
        Dim Part_file As Array
        Dim Part_file_type As Array
        Dim File_Name As String = ""
        Dim i As Integer = 0
        '/////////////////////////
        cb_declare_b.Items.Clear()
        strFiles = System.IO.Directory.GetFiles(My.Settings.DataFolder & "\sound\bell")
        If strFiles.Length > 0 Then
            For Each file In strFiles
                Part_file = Split(file, IO.Path.DirectorySeparatorChar)
                For i = 0 To UBound(Part_file)
                    File_Name = Part_file(i)
                Next i
                Part_file_type = Split(File_Name, ".")
                If UBound(Part_file_type) > 0 AndAlso Part_file_type(1) = "mp3" Then
                    cb_declare_b.Items.Add(Part_file_type(0))
                End If
            Next
        End If
        '/////////////////////////
    End Sub

    ''' <summary>
    ''' Only the first line of radio_online.txt is read. Its entries are separated by "|", and each
    ''' entry is an address followed by a space and a display name. Only the name is listed.
    ''' </summary>
    Private Sub load_radio_online_list()
        '/////LOAD radio_online
        Dim pathh As String = ""
        Dim line_one As String
        Dim line As String
        pathh = My.Settings.DataFolder & "\radio_online\radio_online.txt"
        line_one = ""
        line = ""
        Dim c As Char = "|"
        Dim str2 As String()
        Dim str_line As String = ""
        Dim i As Integer = 0
        Dim j As Integer = 0
        cb_radio_online.Items.Clear()
        Dim objReader As New System.IO.StreamReader(pathh, System.Text.Encoding.UTF8)

        line_one = objReader.ReadLine
        strValue = Split(line_one, c)
        For i = 0 To UBound(strValue)
            line = strValue(i)
            line_one = line
            str_line = ""
            ' Splitting on spaces and joining every word after the first drops the address. For
            ' example, "U Radio One" gives "Radio One", and an entry with no space gives an empty
            ' name.
            str2 = line_one.Split(New [Char]() {" "c})
            For j = 1 To UBound(str2)
                str_line = str_line & " " & str2(j)
            Next
            ' Empty entries, such as one left by a trailing "|", are not listed.
            If line_one <> "" Then
                cb_radio_online.Items.Add(Trim(str_line))
            End If
        Next
        objReader.Close()
        objReader = Nothing
    End Sub

    ''' <summary>
    ''' Puts the form in read-only mode. Edit enables the boxes and Save again, and Save or Cancel
    ''' (load_form) returns here.
    ''' </summary>
    Private Sub lock_screen()
        cb_lang.Enabled = False
        cb_oot_a.Enabled = False
        cb_oot_b.Enabled = False
        cb_sound_time.Enabled = False
        cb_music_mode.Enabled = False
        cb_loop.Enabled = False
        cb_declare_a.Enabled = False
        cb_declare_b.Enabled = False
        cb_radio_online.Enabled = False
        btn_save.Enabled = False
        btn_edit.Enabled = True
    End Sub

    Private Sub btn_cal_Click(sender As Object, e As EventArgs) Handles btn_cal.Click
        load_form()
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        cb_lang.Enabled = True
        cb_oot_a.Enabled = True
        cb_oot_b.Enabled = True
        cb_sound_time.Enabled = True
        cb_music_mode.Enabled = True
        cb_loop.Enabled = True
        cb_declare_a.Enabled = True
        cb_declare_b.Enabled = True
        cb_radio_online.Enabled = True
        btn_save.Enabled = True
        btn_edit.Enabled = False
        cb_lang.Focus()
    End Sub
    ''' <summary>
    ''' Field order is lang|voice|bell A|bell B|declare A|declare B|loop|mode|station, and it must
    ''' match the order btn_save_Click writes. A line with fewer than nine fields throws on the
    ''' missing index.
    ''' </summary>
    Private Sub load_data()
        Dim line_one As String
        Dim line As String = ""
        Dim i As Integer = 0
        Dim objReader As New System.IO.StreamReader(pathh, System.Text.Encoding.UTF8)
        line_one = objReader.ReadLine
        Dim c As Char = "|"
        Dim result As String() = line_one.Split(c)
        objReader.Close()
        objReader = Nothing
        cb_lang.Text = result(0)
        cb_oot_a.Text = result(2)
        cb_oot_b.Text = result(3)
        ' The voice is set after the language because a language change refills cb_sound_time.
        cb_sound_time.Text = result(1)

        ' The mode code is kept in str_music_mode, so an unchanged selection is saved back with
        ' the same code.
        str_music_mode = result(7)
        If str_music_mode = "0" Then
            cb_music_mode.Text = "แบบลำดับ"
        Else
            cb_music_mode.Text = "แบบสุ่ม"
        End If

        str_loop = result(6)
        If str_loop = "2" Then
            cb_loop.Text = "ทวนเสียง"
        Else
            cb_loop.Text = "ไม่ทวนเสียง"
        End If
        cb_declare_a.Text = result(4)
        cb_declare_b.Text = result(5)

        Dim str2 As String()
        ' Field 8 holds the whole station entry. As in load_radio_online_list, the address before
        ' the first space is dropped to leave the display name.
        line_one = result(8)
        str2 = line_one.Split(New [Char]() {" "c})
        For i = 1 To UBound(str2)
            line = line & " " & str2(i)
        Next

        cb_radio_online.Text = Trim(line)
        line = ""
    End Sub
    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        ' A time voice must be chosen, because Test_sound_time and the saved setting build file
        ' paths from it.
        If cb_sound_time.Text = "" Then
            MessageBox.Show("กรุณาเลือกเสียงบอกเวลา", "ตั้งค่าหลัก")
            cb_sound_time.Focus()
            Exit Sub
        End If
        Dim line As String

        ' The fields are written in the same order load_data reads them. The loop and mode are
        ' written as their codes, not their labels, and the station is written as the whole entry
        ' with its address.
        line = cb_lang.Text & "|" _
            & cb_sound_time.Text & "|" _
            & cb_oot_a.Text & "|" _
            & cb_oot_b.Text & "|" _
            & cb_declare_a.Text & "|" _
            & cb_declare_b.Text & "|" _
            & str_loop & "|" _
            & str_music_mode & "|" _
            & Trim(radio_online)

        ' FileMode.Create empties any existing file first, so the file always holds just this one
        ' line.
        Dim fs As New System.IO.FileStream(pathh, IO.FileMode.Create)
        Dim sw As New System.IO.StreamWriter(fs)
        sw.Write(line)
        sw.Close()
        fs.Close()
        lock_screen()
    End Sub

    Private Sub cb_loop_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_loop.SelectedIndexChanged
        If cb_loop.Text = "ทวนเสียง" Then
            str_loop = "2"
        Else
            str_loop = "1"
        End If
    End Sub

    Private Sub cb_music_mode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_music_mode.SelectedIndexChanged
        If cb_music_mode.Text = "แบบลำดับ" Then
            str_music_mode = "0"
        Else
            str_music_mode = "1"
        End If
    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btn_test_oot_a_Click(sender As Object, e As EventArgs) Handles btn_test_oot_a.Click
        stop_sound()
        ' The data folder becomes a file URI for VLC, and the bell name is appended with forward
        ' slashes. For example, choosing "ding" queues .../sound/bell/ding.mp3.
        mp3file = New Uri(My.Settings.DataFolder).AbsoluteUri & "/sound/bell/" & cb_oot_a.Text & ".mp3"
        AxVLCPlugin21.playlist.add(mp3file)
        AxVLCPlugin21.playlist.play()
    End Sub
    Private Sub btn_stop_Click(sender As Object, e As EventArgs) Handles btn_stop.Click
        stop_sound()
    End Sub
    ''' <summary>
    ''' Stops playback and empties the playlist, so the next test plays only its own items and not
    ''' leftovers from an earlier queue.
    ''' </summary>
    Private Sub stop_sound()
        AxVLCPlugin21.playlist.stop()
        AxVLCPlugin21.playlist.items.clear()
    End Sub
    Private Sub btn_test_oot_b_Click(sender As Object, e As EventArgs) Handles btn_test_oot_b.Click
        stop_sound()
        mp3file = New Uri(My.Settings.DataFolder).AbsoluteUri & "/sound/bell/" & cb_oot_b.Text & ".mp3"
        AxVLCPlugin21.playlist.add(mp3file)
        AxVLCPlugin21.playlist.play()
    End Sub

    Private Sub btn_declare_a_Click(sender As Object, e As EventArgs) Handles btn_declare_a.Click
        stop_sound()
        mp3file = New Uri(My.Settings.DataFolder).AbsoluteUri & "/sound/bell/" & cb_declare_a.Text & ".mp3"
        AxVLCPlugin21.playlist.add(mp3file)
        AxVLCPlugin21.playlist.play()
    End Sub

    Private Sub btn_declare_b_Click(sender As Object, e As EventArgs) Handles btn_declare_b.Click
        stop_sound()
        mp3file = New Uri(My.Settings.DataFolder).AbsoluteUri & "/sound/bell/" & cb_declare_b.Text & ".mp3"
        AxVLCPlugin21.playlist.add(mp3file)
        AxVLCPlugin21.playlist.play()
    End Sub
    Private Sub btn_test_sound_time_Click(sender As Object, e As EventArgs) Handles btn_test_sound_time.Click
        ' lbl_time_now uses the "H:m" format with no leading zeros. For example, "9:05" shows as
        ' "9:5", giving hour "9" and minute "5", which name the files 9.mp3 and 5.mp3.
        time_arr = Split(lbl_time_now.Text, ":")
        lbl_time_h.Text = time_arr(0)
        lbl_time_m.Text = time_arr(1)
        '//////////////////////////
        btn_test_oot_a.Enabled = False
        btn_test_oot_b.Enabled = False
        btn_test_sound_time.Enabled = False
        btn_declare_a.Enabled = False
        btn_declare_b.Enabled = False
        btn_stop.Enabled = False
        btn_test_radio.Enabled = False
        time_now.Enabled = True

    End Sub
    Private Sub btn_test_sound_time_MouseDown(sender As Object, e As MouseEventArgs) Handles btn_test_sound_time.MouseDown

    End Sub
    ''' <summary>
    ''' Queues the spoken-time files from the chosen language and voice folder, then plays them in
    ''' order: now, the hour number, hour, and then the minute number and minute. At 9:5, for
    ''' example, that is now.mp3, 9.mp3, hour.mp3, 5.mp3 and minute.mp3.
    ''' </summary>
    Private Sub Test_sound_time()
        stop_sound()
        '/////
        mp3file = New Uri(My.Settings.DataFolder).AbsoluteUri & "/sound/time/" & cb_lang.Text & "/time/" & cb_sound_time.Text & "/now.mp3"
        AxVLCPlugin21.playlist.add(mp3file)
        '/////
        mp3file = New Uri(My.Settings.DataFolder).AbsoluteUri & "/sound/time/" & cb_lang.Text & "/time/" & cb_sound_time.Text & "/" & lbl_time_h.Text & ".mp3"
        AxVLCPlugin21.playlist.add(mp3file)
        '/////
        mp3file = New Uri(My.Settings.DataFolder).AbsoluteUri & "/sound/time/" & cb_lang.Text & "/time/" & cb_sound_time.Text & "/" & "hour.mp3"
        AxVLCPlugin21.playlist.add(mp3file)
        '/////
        If lbl_time_m.Text <> "0" Then
            mp3file = New Uri(My.Settings.DataFolder).AbsoluteUri & "/sound/time/" & cb_lang.Text & "/time/" & cb_sound_time.Text & "/" & lbl_time_m.Text & ".mp3"
            AxVLCPlugin21.playlist.add(mp3file)
            '/////
            mp3file = New Uri(My.Settings.DataFolder).AbsoluteUri & "/sound/time/" & cb_lang.Text & "/time/" & cb_sound_time.Text & "/" & "minute.mp3"
            AxVLCPlugin21.playlist.add(mp3file)
        End If
        AxVLCPlugin21.playlist.play()
        ' The timer is disabled again here and the buttons turned off in btn_test_sound_time_Click
        ' are enabled.
        time_now.Enabled = False
        btn_test_oot_a.Enabled = True
        btn_test_oot_b.Enabled = True
        btn_test_sound_time.Enabled = True
        btn_declare_a.Enabled = True
        btn_declare_b.Enabled = True
        btn_stop.Enabled = True
        btn_test_radio.Enabled = True
    End Sub
    Private Sub time_now_Tick(sender As Object, e As EventArgs) Handles time_now.Tick
        ' The timer is disabled before the test runs, so each start of time_now plays the
        ' announcement only once.
        time_now.Enabled = False
        Test_sound_time()
    End Sub

    Private Sub btn_test_radio_Click(sender As Object, e As EventArgs) Handles btn_test_radio.Click
        stop_sound()
        ' The first space-separated word of the stored entry is the station address. If no station
        ' has been picked since the form opened, radio_online is empty and nothing is queued.
        Dim strName As String = Trim(radio_online)
        Dim ArrayName As Array = strName.Split(New [Char]() {" "c})
        mp3file = ArrayName(0)
        If mp3file <> "" Then
            AxVLCPlugin21.playlist.add(mp3file)
            AxVLCPlugin21.playlist.play()
        End If
    End Sub

    ''' <summary>
    ''' Reads radio_online.txt again and looks for the entry whose display name, without its
    ''' address, equals the box text. That whole entry is stored in radio_online.
    ''' </summary>
    Private Sub cb_radio_online_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_radio_online.SelectedIndexChanged
        '/////LOAD radio_online
        Dim pathh As String = ""
        Dim line_one As String
        Dim line As String
        pathh = My.Settings.DataFolder & "\radio_online\radio_online.txt"
        line_one = ""
        line = ""
        Dim c As Char = "|"
        Dim str2 As String()
        Dim str_line As String = ""
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim index As Integer = 0
        Dim objReader As New System.IO.StreamReader(pathh, System.Text.Encoding.UTF8)
        line_one = objReader.ReadLine
        objReader.Close()
        objReader = Nothing
        strValue = line_one.Split(c)
        For i = 0 To UBound(strValue)
            line = strValue(i)
            str2 = line.Split(New [Char]() {" "c})
            str_line = ""
            For j = 1 To UBound(str2)
                str_line = str_line & " " & str2(j)
            Next
            ' The whole name is compared. If no station matches, index stays 0, so the first
            ' entry in the file is used.
            If Trim(str_line) = Trim(cb_radio_online.Text) Then
                index = i
            End If
        Next
        ' Because index starts at 0, the first entry is used when the name matches none.
        radio_online = strValue(index)
    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub
    Private Sub cb_oot_b_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_oot_b.SelectedIndexChanged

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' "H:m" gives an hour from 0 to 23 and a minute from 0 to 59 without padding.
        ' btn_test_sound_time_Click splits on this format.
        lbl_time_now.Text = Format(Now, "H:m")
    End Sub
End Class

' Manages a list of online radio stations kept on the first line of a UTF-8 text file. Entries on
' that line are separated by "|", and each entry is a stream address followed by an optional note
' after the first space. The list box is filled from that line, and picking an entry splits it
' into address and note fields. Every button routes through btn_lock, which records the mode in
' btn_send, sets which controls are enabled, and reloads the list after save, cancel or delete.
' Saving and deleting rewrite the file by string replacement keyed on the raw line kept in
' txt_radio_all, and playback goes through the AxVLCPlugin21 control.
Imports System.IO
Public Class frm_add_del_radio

    ''' <summary>
    ''' Only the first line of this file is used as the list, but save and delete rewrite the whole
    ''' file text.
    ''' </summary>
    Dim pathh As String = My.Settings.DataFolder & "\radio_online\radio_online.txt"
    Dim myReader As StreamReader
    ''' <summary>
    ''' Last mode passed to btn_lock. btn_save_Click writes only when this is "btn_lock_add" or
    ''' "btn_lock_edit"; in any other mode it writes nothing but still resets the form.
    ''' </summary>
    Dim btn_send As String = ""

    Private Sub frm_add_del_radio_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        stop_sound()
    End Sub
    Private Sub frm_add_del_radio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        load_form()
        btn_add.Enabled = True
        btn_del.Enabled = False
        btn_edit.Enabled = False
        btn_save.Enabled = False
    End Sub
    Private Sub load_form()
        Dim str_R_L As String
        Dim str_L As String = ""
        Dim out_i As Integer = 0
        Dim out_ALL As String = ""

        ' Only one ReadLine is done, so any later lines never reach the list box.
        myReader = New StreamReader(pathh, System.Text.ASCIIEncoding.UTF8)
        str_R_L = myReader.ReadLine()
        out_ALL = str_R_L
        Dim arr_sys() As String = Split(str_R_L, "|")
        For out_i = 0 To UBound(arr_sys)
            str_L = arr_sys(out_i)
            ' Empty pieces are skipped, so a stored "a||b" still shows just two items.
            If Not arr_sys(out_i) = "" Then
                lb_radio_list.Items.Add(str_L)
            End If
        Next
        myReader.Close()
        myReader = Nothing
        ' Keeps the raw line exactly as read, because save and delete search the file text for
        ' this exact string.
        txt_radio_all.Text = out_ALL
    End Sub
    Private Sub lb_radio_list_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_radio_list.DoubleClick
        play_radio()
    End Sub
    Private Sub lb_radio_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_radio_list.SelectedIndexChanged
        Dim get_subject As String = ""
        Dim out_i As Integer = 0
        Dim arr_sys() As String
        Dim txt_note_tmp As String = ""

        get_subject = lb_radio_list.Text
        arr_sys = get_subject.Split(" ")
        txt_radio.Text = arr_sys(0)
        For out_i = 1 To UBound(arr_sys)
            txt_note_tmp = txt_note_tmp & " " & arr_sys(out_i)
        Next
        txt_note.Text = Trim(txt_note_tmp)
        ' Holds the full selected entry so edit and delete can match it between separators.
        txt_radio_select.Text = get_subject
        btn_lock("btn_lock_lb_radio_list")
    End Sub
    Private Sub btn_test_radio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_test_radio.Click
        play_radio()
    End Sub
    Private Sub play_radio()
        Dim radio_ads As String = ""
        ' Stopping and clearing first leaves the new address as the only playlist item.
        stop_sound()
        radio_ads = txt_radio.Text
        If Not radio_ads = "" Then
            AxVLCPlugin21.playlist.add(radio_ads)
            AxVLCPlugin21.playlist.play()
        End If
    End Sub
    Private Sub btn_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stop.Click
        stop_sound()
    End Sub
    Private Sub btn_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_add.Click
        ' Cancel mode first clears the fields and reloads the list, then add mode opens empty
        ' fields for the new entry.
        Call btn_lock("btn_lock_cal")
        Call btn_lock("btn_lock_add")
    End Sub
    Private Sub btn_lock(ByVal btn_lock As String)
        btn_send = btn_lock
        If btn_lock = "btn_lock_add" Then
            txt_radio.Enabled = True
            txt_note.Enabled = True
            txt_radio.Clear()
            txt_note.Clear()
            txt_radio.Focus()
            btn_add.Enabled = False
            btn_del.Enabled = False
            btn_edit.Enabled = False
            btn_save.Enabled = True
        End If
        If btn_lock = "btn_lock_edit" Then
            txt_radio.Enabled = True
            txt_note.Enabled = True
            txt_radio.Focus()
            btn_add.Enabled = False
            btn_del.Enabled = False
            btn_edit.Enabled = False
            btn_save.Enabled = True
        End If
        ' Save, cancel and delete all return to the idle state and rebuild the list from the file,
        ' so the list matches what was written.
        If btn_lock = "btn_lock_save" Or btn_lock = "btn_lock_cal" Or btn_lock = "btn_lock_del" Then
            txt_radio.Enabled = False
            txt_note.Enabled = False
            txt_radio.Clear()
            txt_note.Clear()
            ' load_form appends items, so the list must be emptied first or every entry would
            ' appear twice.
            lb_radio_list.Items.Clear()
            btn_add.Enabled = True
            btn_del.Enabled = False
            btn_edit.Enabled = False
            btn_save.Enabled = False
            load_form()
        End If
        If btn_lock = "btn_lock_lb_radio_list" Then
            txt_radio.Enabled = False
            txt_note.Enabled = False
            btn_del.Enabled = True
            btn_add.Enabled = False
            btn_edit.Enabled = True
            btn_save.Enabled = False
        End If
    End Sub
    Private Sub stop_sound()
        AxVLCPlugin21.playlist.stop()
        AxVLCPlugin21.playlist.items.clear()
    End Sub
    Private Sub btn_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cal.Click
        Call btn_lock("btn_lock_cal")
    End Sub
    Private Sub btn_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_edit.Click
        btn_lock("btn_lock_edit")
    End Sub
    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        ' The whole file is read, so the replacements below apply to every occurrence of the
        ' stored line anywhere in the file.
        Dim text As String = System.IO.File.ReadAllText(pathh, System.Text.Encoding.UTF8)
        If txt_radio.Text = "" Then
            MessageBox.Show("กรุณาป้อนรายการคลื่นวิทยุ", "รายการวิทยุออนไลน์")
            txt_radio.Focus()
        Else
            If btn_send = "btn_lock_add" Then
                ' The whole stored line is replaced by itself plus "|" and the new entry, so "a|b"
                ' becomes "a|b|url note". A blank stored line gets the new entry in front.
                If Trim(txt_radio_all.Text) = "" Then
                    text = Trim(txt_radio.Text & " " & txt_note.Text) & text
                Else
                    text = text.Replace(Trim(txt_radio_all.Text), Trim(txt_radio_all.Text & "|" & Trim(txt_radio.Text & " " & txt_note.Text)))
                End If
                System.IO.File.WriteAllText(pathh, text, System.Text.Encoding.UTF8)
                ' A single pass turns each "||" into "|", e.g. "a||c" becomes "a|c", and the file
                ' is then written again.
                text = text.Replace("||", "|")
                System.IO.File.WriteAllText(pathh, text, System.Text.Encoding.UTF8)
            End If
            If btn_send = "btn_lock_edit" Then
                ' Only whole entries between separators of the stored line are replaced.
                Dim entries As String = ("|" & txt_radio_all.Text & "|").Replace("|" & txt_radio_select.Text & "|", "|" & Trim(txt_radio.Text & " " & txt_note.Text) & "|")
                ' The outer separators added above are stripped. With stored "a|b", selected "b"
                ' and new "c d", "|a|b|" becomes "|a|c d|", and then "a|c d".
                text = text.Replace(txt_radio_all.Text, entries.Substring(1, entries.Length - 2))
                System.IO.File.WriteAllText(pathh, text, System.Text.Encoding.UTF8)
                text = text.Replace("||", "|")
                System.IO.File.WriteAllText(pathh, text, System.Text.Encoding.UTF8)
            End If
            btn_lock("btn_lock_save")
        End If
    End Sub
    Private Sub btn_del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_del.Click
        ' The file changes only when the user answers Yes.
        If MessageBox.Show("คุณต้องการลบรายการคลื่นวิทยุนี้ หรือไม่?", "ยืนยันการลบข้อมูล", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Dim text As String = System.IO.File.ReadAllText(pathh, System.Text.Encoding.UTF8)

            ' Removes every whole entry of the stored line equal to the selected one, leaving its
            ' separators; "a|b|c" minus "b" gives "a||c".
            Dim entries As String = ("|" & txt_radio_all.Text & "|").Replace("|" & txt_radio_select.Text & "|", "||")
            text = text.Replace(txt_radio_all.Text, entries.Substring(1, entries.Length - 2))
            System.IO.File.WriteAllText(pathh, text, System.Text.Encoding.UTF8)
            text = text.Replace("||", "|")
            System.IO.File.WriteAllText(pathh, text, System.Text.Encoding.UTF8)
        End If
        ' This runs whichever answer is given, so the fields and selection are cleared and the
        ' list is reloaded even when nothing was deleted.
        btn_lock("btn_lock_del")
    End Sub

End Class

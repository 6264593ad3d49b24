' Copies a chosen set of folders from My.Settings.DataFolder into a GARVIRO_NET folder on a
' removable drive. Load fills cmb_usb with removable drive letters. Picking one enables OK, and if
' the drive has no GARVIRO_NET folder yet, all three boxes are checked and locked. Each box change
' reruns cb_, which stores a key of up to three letters in txt_cb.Text, and copy_data later picks
' its branch from that key alone. After a Yes answer, btn_ok starts time_now, whose second tick
' stops it and calls copy_data, which reports the result and then calls
' Frm_main.CloseAllChildForm.
Imports System.IO.DriveInfo
Imports System.IO.Directory

Public Class frm_usb
    ''' <summary>
    ''' Counts time_now ticks since the save began. time_now_Tick sets it back to 0 on the second
    ''' tick, so each save waits the same two ticks.
    ''' </summary>
    Dim num As Integer = 0

    Private Sub frm_usb_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim di As System.IO.DriveInfo

        ' Tries every drive letter from A to Z. A letter with no drive reports NoRootDirectory and
        ' is skipped. Items are stored as "E:", so "E:" & "\GARVIRO_NET" gives "E:\GARVIRO_NET".
        For List As Integer = Asc("A") To Asc("Z")

            di = New System.IO.DriveInfo(ChrW(List))

            ' Only drives of the Removable type are listed, so a drive reported as Fixed, Network
            ' or CDRom can never be chosen as the target.
            If di.DriveType = IO.DriveType.Removable Then

                cmb_usb.Items.Add(ChrW(List) + ":")

            End If

        Next
        ' OK stays disabled until cmb_usb_SelectedIndexChanged sees a non-empty choice, and the
        ' label stays empty until time_now_Tick writes its progress text.
        btn_ok.Enabled = False
        Label1.Text = ""
        cb_add_music.Visible = True
        cb_wifi.Visible = True
    End Sub

    ''' <summary>
    ''' A No answer changes nothing. A Yes only starts time_now, and the copy itself runs later from
    ''' time_now_Tick.
    ''' </summary>
    Private Sub btn_ok_Click(sender As Object, e As EventArgs) Handles btn_ok.Click
        If MessageBox.Show("คุณต้องการบันทึกข้อมูลหรือไม่?", "ยืนยันบันทึกข้อมูล", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
            MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.Yes Then
            time_now.Start()

        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. The first tick only sets the label and hides the boxes, and returning
    ''' lets the form repaint them before the second tick calls copy_data, which holds the UI until
    ''' every copy ends.
    ''' </summary>
    Private Sub time_now_Tick(sender As Object, e As EventArgs) Handles time_now.Tick
        Label1.Text = " กำลังบันทึกข้อมูล กรุณารอสักครู่ .. "
        cb_add_music.Visible = False
        cb_wifi.Visible = False
        cb_update.Visible = False
        num = num + 1
        ' Example: the first tick takes num from 0 to 1 and does nothing more. The second reaches
        ' 2 and stops the timer before copy_data, so it cannot tick again during the copy or its
        ' message box. num goes back to 0 for the next save.
        If num = 2 Then
            time_now.Stop()
            num = 0
            copy_data()
        End If

    End Sub

    ''' <summary>
    ''' Every key copies code, radio_online, reboot, update and sound, an m adds music and a w adds
    ''' wifi. A folder a key leaves out, such as music under "w", is neither deleted nor copied, so
    ''' the card keeps whatever it already had there.
    ''' </summary>
    Private Sub copy_data()

        ' Only the one branch whose key equals txt_cb.Text runs. cb_ builds the key in the order
        ' m, w, u, so "m" means music only and "mwu" means all three boxes. Each branch deletes
        ' the target folders on the card before copying, because CopyDirectory with overwrite True
        ' merges, and files removed from C:\GARVIRO_NET would otherwise stay on the card.
        If txt_cb.Text = "m" Then
            ' On Error Resume Next skips a delete of a folder the card does not have yet. Err is
            ' then cleared, so a failed copy that follows is what it holds for the message below.
            On Error Resume Next

            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\music", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\sound", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\code", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\radio_online", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\reboot", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\update", True)

            Err.Clear()
            ' CopyDirectory creates the target folder and any missing parents, so these copies
            ' also work on a card where GARVIRO_NET did not exist yet.
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\code", Trim(cmb_usb.Text) & "\GARVIRO_NET\code", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\sound", Trim(cmb_usb.Text) & "\GARVIRO_NET\sound", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\radio_online", Trim(cmb_usb.Text) & "\GARVIRO_NET\radio_online", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\reboot", Trim(cmb_usb.Text) & "\GARVIRO_NET\reboot", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\update", Trim(cmb_usb.Text) & "\GARVIRO_NET\update", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\music", Trim(cmb_usb.Text) & "\GARVIRO_NET\music", True)
            ' Runs after update was copied and removes this one file from the card's copy. Every
            ' key without u does this, so the file reaches the card only when cb_update is
            ' checked.
            System.IO.File.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\update\pluck_time_school_2.gambas")

        End If
        ' Same steps as "m" with wifi in place of music, and the card's music folder is left
        ' untouched.
        If txt_cb.Text = "w" Then
            On Error Resume Next
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\sound", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\wifi", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\code", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\radio_online", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\reboot", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\update", True)

            Err.Clear()
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\wifi", Trim(cmb_usb.Text) & "\GARVIRO_NET\wifi", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\code", Trim(cmb_usb.Text) & "\GARVIRO_NET\code", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\radio_online", Trim(cmb_usb.Text) & "\GARVIRO_NET\radio_online", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\reboot", Trim(cmb_usb.Text) & "\GARVIRO_NET\reboot", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\update", Trim(cmb_usb.Text) & "\GARVIRO_NET\update", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\sound", Trim(cmb_usb.Text) & "\GARVIRO_NET\sound", True)

            System.IO.File.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\update\pluck_time_school_2.gambas")
        End If

        ' No .gambas delete follows here, so update goes over complete, and music and wifi on the
        ' card stay as they are.
        If txt_cb.Text = "u" Then
            On Error Resume Next
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\sound", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\update", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\code", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\radio_online", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\reboot", True)

            Err.Clear()
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\update", Trim(cmb_usb.Text) & "\GARVIRO_NET\update", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\code", Trim(cmb_usb.Text) & "\GARVIRO_NET\code", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\radio_online", Trim(cmb_usb.Text) & "\GARVIRO_NET\radio_online", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\reboot", Trim(cmb_usb.Text) & "\GARVIRO_NET\reboot", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\sound", Trim(cmb_usb.Text) & "\GARVIRO_NET\sound", True)

        End If
        ' Both optional folders are replaced, and the .gambas file is still removed because u is
        ' absent.
        If txt_cb.Text = "mw" Then
            On Error Resume Next
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\music", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\sound", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\wifi", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\code", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\radio_online", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\reboot", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\update", True)
            Err.Clear()
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\wifi", Trim(cmb_usb.Text) & "\GARVIRO_NET\wifi", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\sound", Trim(cmb_usb.Text) & "\GARVIRO_NET\sound", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\code", Trim(cmb_usb.Text) & "\GARVIRO_NET\code", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\radio_online", Trim(cmb_usb.Text) & "\GARVIRO_NET\radio_online", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\reboot", Trim(cmb_usb.Text) & "\GARVIRO_NET\reboot", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\update", Trim(cmb_usb.Text) & "\GARVIRO_NET\update", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\music", Trim(cmb_usb.Text) & "\GARVIRO_NET\music", True)

            System.IO.File.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\update\pluck_time_school_2.gambas")
        End If

        ' Music plus the complete update folder, and wifi on the card is left untouched.
        If txt_cb.Text = "mu" Then
            On Error Resume Next
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\music", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\sound", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\update", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\code", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\radio_online", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\reboot", True)

            Err.Clear()
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\update", Trim(cmb_usb.Text) & "\GARVIRO_NET\update", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\sound", Trim(cmb_usb.Text) & "\GARVIRO_NET\sound", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\code", Trim(cmb_usb.Text) & "\GARVIRO_NET\code", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\radio_online", Trim(cmb_usb.Text) & "\GARVIRO_NET\radio_online", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\reboot", Trim(cmb_usb.Text) & "\GARVIRO_NET\reboot", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\music", Trim(cmb_usb.Text) & "\GARVIRO_NET\music", True)

        End If
        ' Wifi plus the complete update folder, and music on the card is left untouched.
        If txt_cb.Text = "wu" Then
            On Error Resume Next
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\sound", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\wifi", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\update", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\code", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\radio_online", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\reboot", True)

            Err.Clear()
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\wifi", Trim(cmb_usb.Text) & "\GARVIRO_NET\wifi", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\update", Trim(cmb_usb.Text) & "\GARVIRO_NET\update", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\sound", Trim(cmb_usb.Text) & "\GARVIRO_NET\sound", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\code", Trim(cmb_usb.Text) & "\GARVIRO_NET\code", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\radio_online", Trim(cmb_usb.Text) & "\GARVIRO_NET\radio_online", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\reboot", Trim(cmb_usb.Text) & "\GARVIRO_NET\reboot", True)

        End If
        If txt_cb.Text = "mwu" Then
            On Error Resume Next
            ' With all three boxes checked, the whole GARVIRO_NET folder on the card is replaced.
            ' Any other folder in it is deleted, and every folder under C:\GARVIRO_NET is copied,
            ' not just the named ones.
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET", True)
            Err.Clear()
            ' Copies DataFolder itself as GARVIRO_NET, so loose files at its top level and the
            ' .gambas file inside update also reach the card.
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder, Trim(cmb_usb.Text) & "\GARVIRO_NET", True)
        End If

        ' With no box checked, only the five shared folders are refreshed, and music and wifi on
        ' the card are kept.
        If txt_cb.Text = "" Then
            On Error Resume Next
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\sound", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\code", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\radio_online", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\reboot", True)
            System.IO.Directory.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\update", True)


            Err.Clear()
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\code", Trim(cmb_usb.Text) & "\GARVIRO_NET\code", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\radio_online", Trim(cmb_usb.Text) & "\GARVIRO_NET\radio_online", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\reboot", Trim(cmb_usb.Text) & "\GARVIRO_NET\reboot", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\update", Trim(cmb_usb.Text) & "\GARVIRO_NET\update", True)
            My.Computer.FileSystem.CopyDirectory(My.Settings.DataFolder & "\sound", Trim(cmb_usb.Text) & "\GARVIRO_NET\sound", True)

            System.IO.File.Delete(Trim(cmb_usb.Text) & "\GARVIRO_NET\update\pluck_time_school_2.gambas")
        End If
        ' Restores the form to its state before the save. The message then reports the drive
        ' letter that was written, or the error of a failed copy.
        Label1.Text = ""
        cb_add_music.Visible = True
        cb_wifi.Visible = True
        cb_update.Visible = True
        ' On Error Resume Next is still in force here. Err.Number is nonzero only if a statement
        ' after the last Err.Clear raised an error, the .gambas delete included, so a failed
        ' delete before Err.Clear never reaches this test.
        If Err.Number <> 0 Then
            MessageBox.Show("บันทึกข้อมูล --> SD CARD " & (cmb_usb.Text) & " ไม่สำเร็จ" & vbNewLine & Err.Description, "บันทึกข้อมูล")
        Else
            MessageBox.Show("บันทึกข้อมูล --> SD CARD " & (cmb_usb.Text) & " เรียบร้อย", "บันทึกข้อมูล")
        End If
        ' Called after either message, so it runs whether the copy succeeded or failed.
        Frm_main.CloseAllChildForm()
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
    ''' <summary>
    ''' Rebuilds the key from scratch on each call in the fixed order m, w, u. Music and update
    ''' checked give "mu", never "um", and no box checked gives "", which copy_data handles as a
    ''' branch of its own.
    ''' </summary>
    Private Sub cb_()

        Dim txt, txt1, txt2 As String
        txt = ""
        txt1 = ""
        txt2 = ""
        txt_cb.Text = ""
        If cb_add_music.Checked = True Then
            txt = "m"
        Else
            txt = ""
        End If
        If cb_wifi.Checked = True Then
            txt1 = "w"
        Else
            txt1 = ""
        End If
        If cb_update.Checked = True Then
            txt2 = "u"
        Else
            txt2 = ""
        End If
        txt_cb.Text = txt & txt1 & txt2

    End Sub


    ''' <summary>
    ''' All three CheckedChanged handlers call cb_, so the key follows every change, including the
    ''' ones cmb_usb_SelectedIndexChanged makes in code.
    ''' </summary>
    Private Sub cb_add_song_CheckedChanged(sender As Object, e As EventArgs) Handles cb_add_music.CheckedChanged

        cb_()
    End Sub

    Private Sub cb_wifi_only_CheckedChanged(sender As Object, e As EventArgs) Handles cb_wifi.CheckedChanged

        cb_()
    End Sub

    Private Sub cmb_usb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_usb.SelectedIndexChanged
        ' An empty text disables OK and every box, so no save can start without a target drive.
        If cmb_usb.Text = "" Then
            btn_ok.Enabled = False
            cb_add_music.Enabled = False
            cb_wifi.Enabled = False
            cb_update.Enabled = False
        Else
            ' This test does not trim the text the way copy_data does.
            btn_ok.Enabled = True
            ' This checks for the GARVIRO_NET folder under the name copy_data writes.
            If System.IO.Directory.Exists(cmb_usb.Text & "\" & "GARVIRO_NET") Then
                cb_add_music.Enabled = True
                cb_wifi.Enabled = True
                cb_update.Enabled = True
            Else
                ' A drive without GARVIRO_NET gets all boxes checked and locked, so cb_ sets the
                ' key to "mwu" and the first save writes the full folder. Choosing a drive that
                ' has the folder afterwards re-enables the boxes but leaves them checked.
                cb_add_music.Enabled = False
                cb_wifi.Enabled = False
                cb_update.Enabled = False
                cb_add_music.Checked = True
                cb_wifi.Checked = True
                cb_update.Checked = True

            End If
        End If
    End Sub

    Private Sub cb_update_CheckedChanged(sender As Object, e As EventArgs) Handles cb_update.CheckedChanged
        cb_()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

End Class

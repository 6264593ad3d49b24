' Shows and edits a reboot schedule of day, hour and minute, kept as one pipe-separated line in a
' text file under the data folder. Loading and cancelling both reload the file into the combo
' boxes and then lock them. Edit unlocks them, and save overwrites the file and then closes the
' child forms.
Imports System.IO
Public Class frm_reboot
    Dim pathh As String = My.Settings.DataFolder & "\reboot\reboot.txt"

    Private Sub frm_serial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        data_to_text()
        lock_screen()
    End Sub
    ''' <summary>
    ''' Puts the form in its read-only state, where only Edit can be clicked.
    ''' </summary>
    Private Sub lock_screen()
        cmb_day.Enabled = False
        cmb_hh.Enabled = False
        cmb_mm.Enabled = False
        btn_save.Enabled = False
        btn_edit.Enabled = True


    End Sub
    Private Sub data_to_text()
        Dim Str As String
        Dim myReader As StreamReader

        Dim arr_data(3) As String
        ' Expects a line like "Mon|7|05"; a missing or empty file, or a missing field, leaves its
        ' boxes blank.
        If File.Exists(pathh) Then
            myReader = New StreamReader(pathh, System.Text.Encoding.UTF8)

            Str = myReader.ReadLine
            arr_data = Split(Str, "|")
            ' Keeps exactly three slots, so indices 0 to 2 are always valid and extra fields are
            ' dropped; "Mon|7|05|x" loses "x".
            ReDim Preserve arr_data(2)
            myReader.Close()
            myReader = Nothing
        End If

        cmb_day.Text = Trim(arr_data(0))
        cmb_hh.Text = Trim(arr_data(1))
        cmb_mm.Text = Trim(arr_data(2))



    End Sub
    ''' <summary>
    ''' Reverses lock_screen, so Save is only available while editing.
    ''' </summary>
    Private Sub btn_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_edit.Click
        cmb_day.Enabled = True
        cmb_hh.Enabled = True
        cmb_mm.Enabled = True

        btn_save.Enabled = True
        btn_edit.Enabled = False

        cmb_day.Focus()

    End Sub

    Private Sub btn_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cal.Click
        data_to_text()
        lock_screen()
    End Sub

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        Dim mystream As FileStream
        Dim mystreamwrite As StreamWriter
        Dim data_line As String = ""

        ' Writes the same "day|hour|minute" layout that data_to_text splits.
        data_line = Trim(cmb_day.Text) & "|" & Trim(cmb_hh.Text & "|" & Trim(cmb_mm.Text))

        ' FileMode.Create replaces any existing file, so only the latest schedule is kept.
        mystream = New FileStream(pathh, FileMode.Create)
        mystreamwrite = New StreamWriter(mystream)

        mystreamwrite.Write(data_line)
        mystreamwrite.Close()
        mystream.Close()

        Frm_main.CloseAllChildForm()


    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
End Class

' Shows and edits a serial number kept as the first line of Serial.txt under the data folder.
' Loading and Cancel both reread the file and lock the controls. Edit unlocks them, and Save
' overwrites the file with the trimmed text, then closes the main form's child windows.
Imports System.IO

Public Class frm_serial_number
    ''' <summary>
    ''' The path is built once, when the form instance is created, from the DataFolder setting at
    ''' that moment.
    ''' </summary>
    Dim pathh As String = My.Settings.DataFolder & "\code\Serial.txt"
    Private Sub frm_serial_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        data_to_text()
        lock_screen()
    End Sub
    Private Sub lock_screen()
        txt_serial.Enabled = False
        btn_save.Enabled = False
        btn_edit.Enabled = True
    End Sub
    Private Sub data_to_text()
        '*****อ่านค่าจากไฟล์******
        Dim sp_word(4) As String
        Dim r1 As StreamReader
        ' The constructor throws if Serial.txt is missing, which also stops the form from loading.
        r1 = New StreamReader(pathh, System.Text.Encoding.UTF8)
        Dim readdata As String
        ' Only the first line is read. An empty file gives Nothing, and Trim turns that into an
        ' empty box.
        readdata = r1.ReadLine
        r1.Close()
        r1 = Nothing
        txt_serial.Text = Trim(readdata)
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        txt_serial.Enabled = True
        btn_save.Enabled = True
        btn_edit.Enabled = False
        txt_serial.Focus()
    End Sub

    Private Sub btn_cal_Click(sender As Object, e As EventArgs) Handles btn_cal.Click
        data_to_text()
        lock_screen()
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        Const title As String = "ตั้งค่า Serial Number"
        Dim Str As String
        ' The test runs before trimming, so text made only of spaces passes and is saved as an
        ' empty file.
        If txt_serial.Text = "" Then
            MessageBox.Show("กรุณาป้อน Serial Number", title)
            txt_serial.Focus()
        Else
            Str = Trim(txt_serial.Text)
            ' FileMode.Create truncates any existing file. The value is written with no line
            ' break, matching the single ReadLine in data_to_text.
            Dim fs As FileStream = New FileStream(pathh, FileMode.Create)
            Dim sw As New StreamWriter(fs)
            sw.Write(Str)
            sw.Close()
            fs.Close()
            Frm_main.CloseAllChildForm()
        End If
    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub
End Class

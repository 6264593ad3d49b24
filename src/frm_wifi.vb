' Lets the user view and change a Wi-Fi SSID and password, kept in two files under the configured
' data folder. Loading or cancelling refills both boxes from the "|"-separated store file and
' locks them. Edit unlocks them, and Save writes a wpa_supplicant configuration with one network
' block, then the store file, and then asks the main form to close its child forms.
Imports System.IO
Imports System.Text

Public Class frm_wifi
    ''' <summary>
    ''' Store file read back into the form. The other path is the generated configuration, which is
    ''' only ever written.
    ''' </summary>
    Dim pathh As String = My.Settings.DataFolder & "\wifi\ssid_pass.txt"
    Dim pathh2 As String = My.Settings.DataFolder & "\wifi\wpa_supplicant.conf"

    Private Sub frm_serial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call data_to_text()
        Call lock_screen()
    End Sub

    ''' <summary>
    ''' Read-only state: Save stays disabled until Edit is clicked.
    ''' </summary>
    Private Sub lock_screen()
        txt_ssid.Enabled = False
        txt_pass.Enabled = False

        btn_save.Enabled = False
        btn_edit.Enabled = True
    End Sub
    Private Sub data_to_text()
        Dim objReader As StreamReader
        Dim datalist(2) As String
        Dim LineBuffer As String
        objReader = New StreamReader(pathh, Encoding.UTF8)
        LineBuffer = objReader.ReadLine()
        ' Only the first line is read. The SSID is the text before the first "|" and the password
        ' is the rest, so "net|ab|c" loads password "ab|c"; an empty line or one without "|"
        ' leaves the password blank.
        datalist = Split(LineBuffer, "|", 2)
        ' When the line has no "|", Split returns a single element. Padding to two makes
        ' datalist(1) exist, and Trim turns its Nothing into "".
        ReDim Preserve datalist(1)
        objReader.Close()
        objReader = Nothing

        txt_ssid.Text = Trim(datalist(0))
        txt_pass.Text = Trim(datalist(1))

    End Sub

    Private Sub btn_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_edit.Click
        txt_ssid.Enabled = True
        txt_pass.Enabled = True

        btn_save.Enabled = True
        btn_edit.Enabled = False
        txt_ssid.Focus()

    End Sub

    ''' <summary>
    ''' Cancel throws away unsaved edits by reloading from the store file.
    ''' </summary>
    Private Sub btn_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cal.Click
        Call data_to_text()
        Call lock_screen()
    End Sub


    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        Dim sw As StreamWriter
        Dim textData As String
        Dim cot As String = Chr(34)
        ' Both fields are required. Whitespace-only input passes this check but is written
        ' trimmed.
        If txt_ssid.Text = "" Then
            MessageBox.Show("กรุณาป้อน SSID WIFI", "ตั้งค่า WIFI")
            txt_ssid.Focus()
            Exit Sub
        End If
        If txt_pass.Text = "" Then
            MessageBox.Show("กรุณาป้อน Password WIFI", "ตั้งค่า WIFI")
            txt_pass.Focus()
            Exit Sub
        End If

        ' FileMode.Create replaces any existing file completely.
        Dim File2 As New FileStream(pathh2, FileMode.Create)
        sw = New StreamWriter(File2)
        sw.WriteLine("ctrl_interface=DIR=/var/run/wpa_supplicant GROUP=netdev")
        sw.WriteLine("update_config=1")
        sw.WriteLine("")
        sw.WriteLine("#===========================")
        ' The lines starting with "#" are only a sample block, which wpa_supplicant treats as
        ' comments.
        sw.WriteLine("#network={")
        sw.WriteLine("#    ssid=" & cot & "SSID" & cot)
        sw.WriteLine("#    psk=" & cot & "PASSWORD" & cot)
        sw.WriteLine("#}")
        sw.WriteLine("#===========================")
        sw.WriteLine("network={")
        sw.WriteLine("    ssid=" & cot & Trim(txt_ssid.Text) & cot)
        sw.WriteLine("    psk=" & cot & Trim(txt_pass.Text) & cot)
        sw.WriteLine("}")
        sw.Close()
        File2.Close()

        ' For example, SSID "net" and password "ab|c" give "net|ab|c". Loading splits at the first
        ' "|" only, so it restores both values.
        textData = Trim(txt_ssid.Text) & "|" & Trim(txt_pass.Text)

        Dim File1 As New FileStream(pathh, FileMode.Create)
        sw = New StreamWriter(File1)
        sw.Write(textData)
        sw.Close()
        File1.Close()
        Frm_main.CloseAllChildForm()
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
End Class

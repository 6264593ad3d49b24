''' <summary>
''' Main MDI window that turns menu clicks into either one child form hosted inside it or an
''' Explorer window on a subfolder of the configured data folder. On load it sets a background image
''' from the startup folder and ends the program if the data folder is missing. Most form items
''' first look for an open child of the same type and just show it. Otherwise they close every
''' child, create the form, attach it with MdiParent, show it and copy the menu text into lbl_title.
''' The day items always build a fresh frm_setting_bell marked with an English day abbreviation, and
''' both exit items ask for confirmation before ending the process.
''' </summary>
Public Class Frm_main
    ''' <summary>
    ''' Keeps at most one child view open, and callers run it before creating a new child.
    ''' MdiChildren returns an array, so closing forms inside the loop does not change the sequence
    ''' being walked.
    ''' </summary>
    Sub CloseAllChildForm()
        Dim ChildFormResult As Form
        For Each ChildFormResult In Me.MdiChildren
            ChildFormResult.Close()
        Next
    End Sub
    Private Sub tsm_serial_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_serial.Click
        Dim frm_result As frm_serial_number
        ' When a serial-number child already exists, it is only brought back with Show. Nothing is
        ' closed and lbl_title keeps its current text.
        For Each f_child As Form In Me.MdiChildren
            If TypeOf f_child Is frm_serial_number Then
                f_child.Show()
                Exit Sub
            End If
        Next
        ' Reached only when no such child exists, so the previous view is closed first and the new
        ' form becomes the only child.
        CloseAllChildForm()
        frm_result = New frm_serial_number
        ' MdiParent must be set before Show so the form opens inside this window's client area
        ' rather than as a separate top-level window.
        frm_result.MdiParent = Me
        frm_result.Show()
        lbl_title.Text = tsm_serial.Text
    End Sub
    Private Sub menuStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles menuStrip1.ItemClicked

    End Sub
    Private Sub Frm_main_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'set bk
        Me.BackgroundImage = Image.FromFile(IO.Path.Combine(Application.StartupPath, "bg_main.jpg"))
        ' DataFolder is the root that the music, bell and time items open in Explorer. If it is
        ' absent, the message is shown and End stops the process at once without raising closing
        ' events.
        If IO.Directory.Exists(My.Settings.DataFolder) = False Then
            MessageBox.Show("ไม่พบข้อมูล C:\GARVIRO_NET โปรดติดตั้งโปรแกมใหม่อีกครั้ง", "GARDENIA_BELL_SCHOOL")
            End
        End If
    End Sub
    Private Sub tsm_setting_main__Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_setting_main_.Click
        Dim frm_result As frm_setting_main
        For Each f_child As Form In Me.MdiChildren
            If TypeOf f_child Is frm_setting_main Then
                f_child.Show()
                Exit Sub
            End If
        Next
        CloseAllChildForm()
        frm_result = New frm_setting_main
        frm_result.MdiParent = Me
        frm_result.Show()
        lbl_title.Text = tsm_setting_main.Text
    End Sub
    Private Sub tsm_music_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_music.Click
        ' No child form is used here. Existing children are closed and Explorer is launched on
        ' DataFolder plus "\music", so the user manages the files directly.
        CloseAllChildForm()
        lbl_title.Text = tsm_music.Text
        Process.Start("explorer.exe", My.Settings.DataFolder & "\music")
    End Sub
    Private Sub tsm_radio_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_radio.Click
        Dim frm_result As frm_add_del_radio
        For Each f_child As Form In Me.MdiChildren
            If TypeOf f_child Is frm_add_del_radio Then
                f_child.Show()
                Exit Sub
            End If
        Next
        CloseAllChildForm()
        frm_result = New frm_add_del_radio
        frm_result.MdiParent = Me
        frm_result.Show()
        lbl_title.Text = tsm_radio.Text
    End Sub
    Private Sub tsm_bell_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_bell.Click
        ' Same pattern as the music item, but it opens the "\sound\bell" subfolder.
        CloseAllChildForm()
        lbl_title.Text = tsm_bell.Text
        Process.Start("explorer.exe", My.Settings.DataFolder & "\sound\bell")
    End Sub
    Private Sub tsm_sond_time_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_sond_time.Click
        ' Same pattern again, opening the "\sound\time" subfolder.
        CloseAllChildForm()
        lbl_title.Text = tsm_sond_time.Text
        Process.Start("explorer.exe", My.Settings.DataFolder & "\sound\time")
    End Sub
    Private Sub tsm_voices_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_voices.Click
        Dim frm_result As frm_select_voices
        For Each f_child As Form In Me.MdiChildren
            If TypeOf f_child Is frm_select_voices Then
                f_child.Show()
                Exit Sub
            End If
        Next
        CloseAllChildForm()
        frm_result = New frm_select_voices
        frm_result.MdiParent = Me
        frm_result.Show()
        lbl_title.Text = tsm_voices.Text
    End Sub
    Private Sub tsm_setting_bell__Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_setting_bell_.Click

    End Sub
    Private Sub tsm_sun_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_sun.Click
        ' The day items skip the reuse check. Each click closes all children, including a
        ' frm_setting_bell already open for another day, and builds a new one.
        CloseAllChildForm()
        Dim frm_result As frm_setting_bell
        frm_result = New frm_setting_bell
        frm_result.MdiParent = Me
        ' The day code is set before Show, so "Sun" is already in lbl_day_en when the new form
        ' raises its Load event.
        frm_result.lbl_day_en.Text = "Sun"
        frm_result.Show()
        ' The title joins the parent menu text and the day text with a space, e.g. the
        ' bell-setting item text followed by the Sunday item text.
        lbl_title.Text = tsm_setting_bell_.Text & " " & tsm_sun.Text
    End Sub

    Private Sub tsm_mon_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_mon.Click
        CloseAllChildForm()
        Dim frm_result As frm_setting_bell
        frm_result = New frm_setting_bell
        frm_result.MdiParent = Me
        frm_result.lbl_day_en.Text = "Mon"
        On Error Resume Next
        frm_result.Show()
        lbl_title.Text = tsm_setting_bell_.Text & " " & tsm_mon.Text
    End Sub
    Private Sub tsm_tue_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_tue.Click
        CloseAllChildForm()
        Dim frm_result As frm_setting_bell
        frm_result = New frm_setting_bell
        frm_result.MdiParent = Me
        frm_result.lbl_day_en.Text = "Tue"
        frm_result.Show()
        lbl_title.Text = tsm_setting_bell_.Text & " " & tsm_tue.Text
    End Sub

    Private Sub tsm_wed_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_wed.Click
        CloseAllChildForm()
        Dim frm_result As frm_setting_bell
        frm_result = New frm_setting_bell
        frm_result.MdiParent = Me
        frm_result.lbl_day_en.Text = "Wed"
        frm_result.Show()
        lbl_title.Text = tsm_setting_bell_.Text & " " & tsm_wed.Text
    End Sub

    Private Sub tsm_thu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_thu.Click
        CloseAllChildForm()
        Dim frm_result As frm_setting_bell
        frm_result = New frm_setting_bell
        frm_result.MdiParent = Me
        frm_result.lbl_day_en.Text = "Thu"
        frm_result.Show()
        lbl_title.Text = tsm_setting_bell_.Text & " " & tsm_thu.Text
    End Sub

    Private Sub tsm_fri_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_fri.Click
        CloseAllChildForm()
        Dim frm_result As frm_setting_bell
        frm_result = New frm_setting_bell
        frm_result.MdiParent = Me
        frm_result.lbl_day_en.Text = "Fri"
        frm_result.Show()
        lbl_title.Text = tsm_setting_bell_.Text & " " & tsm_fri.Text
    End Sub

    Private Sub tsm_sat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_sat.Click
        CloseAllChildForm()
        Dim frm_result As frm_setting_bell
        frm_result = New frm_setting_bell
        frm_result.MdiParent = Me
        frm_result.lbl_day_en.Text = "Sat"
        frm_result.Show()
        lbl_title.Text = tsm_setting_bell_.Text & " " & tsm_sat.Text
    End Sub

    Private Sub tsm_exit__Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_exit_.Click
        Dim dr As DialogResult
        ' Button1 (Yes) is the default button, so pressing Enter confirms the exit. Choosing No
        ' leaves the program running unchanged.
        dr = MessageBox.Show("คุณต้องการออกจากโปรแกรมหรือไม่?", "ยืนยันออกจากโปรแกรม", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
        MessageBoxDefaultButton.Button1)
        If dr = DialogResult.Yes Then
            End
        End If
    End Sub

    Private Sub tsm_exit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_exit.Click
        Dim dr As DialogResult
        ' This second exit menu item repeats the same confirmation and End behaviour as the one
        ' above.
        dr = MessageBox.Show("คุณต้องการออกจากโปรแกรมหรือไม่?", "ยืนยันออกจากโปรแกรม", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
        MessageBoxDefaultButton.Button1)
        If dr = DialogResult.Yes Then
            End
        End If
    End Sub

    Private Sub tsm_save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_save.Click
        Dim frm_result As frm_usb
        ' The save item hosts frm_usb and follows the same reuse-or-replace pattern as the other
        ' form items.
        For Each f_child As Form In Me.MdiChildren
            If TypeOf f_child Is frm_usb Then
                f_child.Show()
                Exit Sub
            End If
        Next
        CloseAllChildForm()
        frm_result = New frm_usb
        frm_result.MdiParent = Me
        frm_result.Show()
        lbl_title.Text = tsm_save.Text
    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub tsm_wifi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_wifi.Click
        Dim frm_result As frm_wifi
        ' The wifi item reuses an open frm_wifi; otherwise it replaces all children with a new
        ' one.
        For Each f_child As Form In Me.MdiChildren
            If TypeOf f_child Is frm_wifi Then
                f_child.Show()
                Exit Sub
            End If
        Next
        CloseAllChildForm()
        frm_result = New frm_wifi
        frm_result.MdiParent = Me
        frm_result.Show()
        lbl_title.text = tsm_wifi.text
    End Sub

    Private Sub tsm_reboot_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsm_reboot.Click
        Dim frm_result As frm_reboot
        ' The reboot item reuses an open frm_reboot; otherwise it replaces all children with a new
        ' one and retitles the window.
        For Each f_child As Form In Me.MdiChildren
            If TypeOf f_child Is frm_reboot Then
                f_child.Show()
                Exit Sub
            End If
        Next
        CloseAllChildForm()
        frm_result = New frm_reboot
        frm_result.MdiParent = Me
        frm_result.Show()
        lbl_title.text = tsm_reboot.text
    End Sub
End Class

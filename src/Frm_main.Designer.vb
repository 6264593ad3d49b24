<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_main))
        Me.txt_tel = New System.Windows.Forms.TextBox()
        Me.txt_add_home = New System.Windows.Forms.TextBox()
        Me.txt_name_home = New System.Windows.Forms.TextBox()
        Me.lbl_title = New System.Windows.Forms.Label()
        Me.tsm_setting_bell = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_setting_bell_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_sun = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_mon = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_tue = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_wed = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_thu = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_fri = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_sat = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsm_bell = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_sond_time = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_voices = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.tsm_menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_save = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_setting_main = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_setting_main_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsm_music = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_radio = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsm_wifi = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_reboot = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsm_serial = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsm_exit_ = New System.Windows.Forms.ToolStripMenuItem()
        Me.date_ = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.AxVLCPlugin21 = New AxAXVLC.AxVLCPlugin2()
        Me.menuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxVLCPlugin21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_tel
        '
        Me.txt_tel.Location = New System.Drawing.Point(-9, 619)
        Me.txt_tel.Name = "txt_tel"
        Me.txt_tel.Size = New System.Drawing.Size(10, 20)
        Me.txt_tel.TabIndex = 55
        '
        'txt_add_home
        '
        Me.txt_add_home.Location = New System.Drawing.Point(-25, 619)
        Me.txt_add_home.Name = "txt_add_home"
        Me.txt_add_home.Size = New System.Drawing.Size(10, 20)
        Me.txt_add_home.TabIndex = 54
        '
        'txt_name_home
        '
        Me.txt_name_home.Location = New System.Drawing.Point(-41, 619)
        Me.txt_name_home.Name = "txt_name_home"
        Me.txt_name_home.Size = New System.Drawing.Size(10, 20)
        Me.txt_name_home.TabIndex = 53
        '
        'lbl_title
        '
        Me.lbl_title.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_title.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbl_title.Location = New System.Drawing.Point(0, 32)
        Me.lbl_title.Name = "lbl_title"
        Me.lbl_title.Size = New System.Drawing.Size(1352, 31)
        Me.lbl_title.TabIndex = 48
        Me.lbl_title.Text = "เมนูหลัก"
        Me.lbl_title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tsm_setting_bell
        '
        Me.tsm_setting_bell.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsm_setting_bell_, Me.ToolStripSeparator2, Me.tsm_bell, Me.tsm_sond_time, Me.tsm_voices})
        Me.tsm_setting_bell.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsm_setting_bell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tsm_setting_bell.Name = "tsm_setting_bell"
        Me.tsm_setting_bell.Size = New System.Drawing.Size(118, 28)
        Me.tsm_setting_bell.Text = "&ตั้งค่าเวลาออด"
        '
        'tsm_setting_bell_
        '
        Me.tsm_setting_bell_.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsm_sun, Me.tsm_mon, Me.tsm_tue, Me.tsm_wed, Me.tsm_thu, Me.tsm_fri, Me.tsm_sat})
        Me.tsm_setting_bell_.Name = "tsm_setting_bell_"
        Me.tsm_setting_bell_.Size = New System.Drawing.Size(231, 28)
        Me.tsm_setting_bell_.Text = "ตั้งค่าเวลาออด"
        '
        'tsm_sun
        '
        Me.tsm_sun.Name = "tsm_sun"
        Me.tsm_sun.Size = New System.Drawing.Size(162, 28)
        Me.tsm_sun.Text = "วันอาทิตย์"
        '
        'tsm_mon
        '
        Me.tsm_mon.Name = "tsm_mon"
        Me.tsm_mon.Size = New System.Drawing.Size(162, 28)
        Me.tsm_mon.Text = "วันจันทร์"
        '
        'tsm_tue
        '
        Me.tsm_tue.Name = "tsm_tue"
        Me.tsm_tue.Size = New System.Drawing.Size(162, 28)
        Me.tsm_tue.Text = "วันอังคาร"
        '
        'tsm_wed
        '
        Me.tsm_wed.Name = "tsm_wed"
        Me.tsm_wed.Size = New System.Drawing.Size(162, 28)
        Me.tsm_wed.Text = "วันพุธ"
        '
        'tsm_thu
        '
        Me.tsm_thu.Name = "tsm_thu"
        Me.tsm_thu.Size = New System.Drawing.Size(162, 28)
        Me.tsm_thu.Text = "วันพฤหัสบดี"
        '
        'tsm_fri
        '
        Me.tsm_fri.Name = "tsm_fri"
        Me.tsm_fri.Size = New System.Drawing.Size(162, 28)
        Me.tsm_fri.Text = "วันศุกร์"
        '
        'tsm_sat
        '
        Me.tsm_sat.Name = "tsm_sat"
        Me.tsm_sat.Size = New System.Drawing.Size(162, 28)
        Me.tsm_sat.Text = "วันเสาร์"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(228, 6)
        '
        'tsm_bell
        '
        Me.tsm_bell.Name = "tsm_bell"
        Me.tsm_bell.Size = New System.Drawing.Size(231, 28)
        Me.tsm_bell.Text = "เพิ่ม/ลบ เสียงออด"
        '
        'tsm_sond_time
        '
        Me.tsm_sond_time.Name = "tsm_sond_time"
        Me.tsm_sond_time.Size = New System.Drawing.Size(231, 28)
        Me.tsm_sond_time.Text = "เพิ่ม/ลบ เสียงบอกเวลา"
        '
        'tsm_voices
        '
        Me.tsm_voices.Name = "tsm_voices"
        Me.tsm_voices.Size = New System.Drawing.Size(231, 28)
        Me.tsm_voices.Text = "เพิ่ม/ลบ เสียงต่อท้าย"
        '
        'menuStrip1
        '
        Me.menuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.menuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsm_menu, Me.tsm_setting_main, Me.tsm_setting_bell, Me.tsm_exit_})
        Me.menuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.menuStrip1.Name = "menuStrip1"
        Me.menuStrip1.Size = New System.Drawing.Size(1352, 32)
        Me.menuStrip1.TabIndex = 47
        Me.menuStrip1.Text = "menuStrip1"
        '
        'tsm_menu
        '
        Me.tsm_menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsm_save, Me.tsm_exit})
        Me.tsm_menu.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsm_menu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tsm_menu.Name = "tsm_menu"
        Me.tsm_menu.Size = New System.Drawing.Size(79, 28)
        Me.tsm_menu.Text = "เมนูหลัก"
        '
        'tsm_save
        '
        Me.tsm_save.Name = "tsm_save"
        Me.tsm_save.Size = New System.Drawing.Size(288, 28)
        Me.tsm_save.Text = "บันทึกข้อมูล --> SD CARD"
        '
        'tsm_exit
        '
        Me.tsm_exit.Name = "tsm_exit"
        Me.tsm_exit.Size = New System.Drawing.Size(288, 28)
        Me.tsm_exit.Text = "ออกจากโปรแกรม"
        '
        'tsm_setting_main
        '
        Me.tsm_setting_main.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsm_setting_main_, Me.ToolStripSeparator1, Me.tsm_music, Me.tsm_radio, Me.ToolStripMenuItem2, Me.tsm_wifi, Me.tsm_reboot, Me.ToolStripSeparator3, Me.tsm_serial})
        Me.tsm_setting_main.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsm_setting_main.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tsm_setting_main.Name = "tsm_setting_main"
        Me.tsm_setting_main.Size = New System.Drawing.Size(88, 28)
        Me.tsm_setting_main.Text = "&ตั้งค่าหลัก"
        '
        'tsm_setting_main_
        '
        Me.tsm_setting_main_.Name = "tsm_setting_main_"
        Me.tsm_setting_main_.Size = New System.Drawing.Size(274, 28)
        Me.tsm_setting_main_.Text = "ตั้งค่าหลัก"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(271, 6)
        '
        'tsm_music
        '
        Me.tsm_music.Name = "tsm_music"
        Me.tsm_music.Size = New System.Drawing.Size(274, 28)
        Me.tsm_music.Text = "เพิ่ม/ลบ รายการเพลง"
        '
        'tsm_radio
        '
        Me.tsm_radio.Name = "tsm_radio"
        Me.tsm_radio.Size = New System.Drawing.Size(274, 28)
        Me.tsm_radio.Text = "เพิ่ม/ลบ รายการวิทยุออนไลน์"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(271, 6)
        '
        'tsm_wifi
        '
        Me.tsm_wifi.Name = "tsm_wifi"
        Me.tsm_wifi.Size = New System.Drawing.Size(274, 28)
        Me.tsm_wifi.Text = "ตั้งค่า WIFI"
        '
        'tsm_reboot
        '
        Me.tsm_reboot.Name = "tsm_reboot"
        Me.tsm_reboot.Size = New System.Drawing.Size(274, 28)
        Me.tsm_reboot.Text = "ตั้งค่า Reboot"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(271, 6)
        '
        'tsm_serial
        '
        Me.tsm_serial.Name = "tsm_serial"
        Me.tsm_serial.Size = New System.Drawing.Size(274, 28)
        Me.tsm_serial.Text = "Serial Number"
        '
        'tsm_exit_
        '
        Me.tsm_exit_.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsm_exit_.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tsm_exit_.Name = "tsm_exit_"
        Me.tsm_exit_.Size = New System.Drawing.Size(138, 28)
        Me.tsm_exit_.Text = "ออกจากโปรแกรม"
        '
        'date_
        '
        Me.date_.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_.AutoSize = True
        Me.date_.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.date_.Location = New System.Drawing.Point(1522, -86)
        Me.date_.Name = "date_"
        Me.date_.Size = New System.Drawing.Size(44, 18)
        Me.date_.TabIndex = 44
        Me.date_.Text = "date_"
        Me.date_.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1087, -97)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(27, 28)
        Me.PictureBox1.TabIndex = 59
        Me.PictureBox1.TabStop = False
        '
        'AxVLCPlugin21
        '
        Me.AxVLCPlugin21.Enabled = True
        Me.AxVLCPlugin21.Location = New System.Drawing.Point(369, 204)
        Me.AxVLCPlugin21.Name = "AxVLCPlugin21"
        Me.AxVLCPlugin21.OcxState = CType(resources.GetObject("AxVLCPlugin21.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxVLCPlugin21.Size = New System.Drawing.Size(132, 114)
        Me.AxVLCPlugin21.TabIndex = 61
        Me.AxVLCPlugin21.Visible = False
        '
        'Frm_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1352, 648)
        Me.Controls.Add(Me.AxVLCPlugin21)
        Me.Controls.Add(Me.txt_tel)
        Me.Controls.Add(Me.txt_add_home)
        Me.Controls.Add(Me.txt_name_home)
        Me.Controls.Add(Me.lbl_title)
        Me.Controls.Add(Me.menuStrip1)
        Me.Controls.Add(Me.date_)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MaximizeBox = False
        Me.Name = "Frm_main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GARDENIA BELL SCHOOL  :: www.schoolbell.example, info@schoolbell.example"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.menuStrip1.ResumeLayout(False)
        Me.menuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxVLCPlugin21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_tel As System.Windows.Forms.TextBox
    Friend WithEvents txt_add_home As System.Windows.Forms.TextBox
    Friend WithEvents txt_name_home As System.Windows.Forms.TextBox
    Friend WithEvents lbl_title As System.Windows.Forms.Label
    Friend WithEvents tsm_setting_bell As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents menuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents tsm_menu As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tsm_setting_main As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents date_ As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tsm_setting_main_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_music As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_radio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_serial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_setting_bell_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_bell As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_sond_time As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_voices As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_save As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_exit_ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_sun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_mon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_tue As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_wed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_thu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_fri As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_sat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsm_wifi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsm_reboot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AxVLCPlugin21 As AxAXVLC.AxVLCPlugin2
End Class

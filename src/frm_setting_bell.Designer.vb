Partial Class frm_setting_bell
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_setting_bell))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmb_sound_time2_0 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmb_lang_loop0 = New System.Windows.Forms.ComboBox()
        Me.lbl_day = New System.Windows.Forms.Label()
        Me.btn_copy_ok = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb_day = New System.Windows.Forms.ComboBox()
        Me.cb_day_on = New System.Windows.Forms.CheckBox()
        Me.lbl_day_copy = New System.Windows.Forms.Label()
        Me.time_now = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chb_voices2_12 = New System.Windows.Forms.CheckBox()
        Me.chb_voices2_11 = New System.Windows.Forms.CheckBox()
        Me.chb_voices2_10 = New System.Windows.Forms.CheckBox()
        Me.chb_voices2_9 = New System.Windows.Forms.CheckBox()
        Me.chb_voices2_8 = New System.Windows.Forms.CheckBox()
        Me.chb_voices2_7 = New System.Windows.Forms.CheckBox()
        Me.chb_voices2_6 = New System.Windows.Forms.CheckBox()
        Me.chb_voices2_5 = New System.Windows.Forms.CheckBox()
        Me.chb_voices2_4 = New System.Windows.Forms.CheckBox()
        Me.chb_voices2_3 = New System.Windows.Forms.CheckBox()
        Me.chb_voices2_2 = New System.Windows.Forms.CheckBox()
        Me.chb_voices2_1 = New System.Windows.Forms.CheckBox()
        Me.chb_voices12 = New System.Windows.Forms.CheckBox()
        Me.chb_voices11 = New System.Windows.Forms.CheckBox()
        Me.chb_voices10 = New System.Windows.Forms.CheckBox()
        Me.chb_voices9 = New System.Windows.Forms.CheckBox()
        Me.chb_voices8 = New System.Windows.Forms.CheckBox()
        Me.chb_voices7 = New System.Windows.Forms.CheckBox()
        Me.chb_voices6 = New System.Windows.Forms.CheckBox()
        Me.chb_voices5 = New System.Windows.Forms.CheckBox()
        Me.chb_voices4 = New System.Windows.Forms.CheckBox()
        Me.chb_voices3 = New System.Windows.Forms.CheckBox()
        Me.chb_voices2 = New System.Windows.Forms.CheckBox()
        Me.chb_voices1 = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbl_time12 = New System.Windows.Forms.Label()
        Me.lbl_time11 = New System.Windows.Forms.Label()
        Me.lbl_time10 = New System.Windows.Forms.Label()
        Me.lbl_time9 = New System.Windows.Forms.Label()
        Me.lbl_time8 = New System.Windows.Forms.Label()
        Me.lbl_time7 = New System.Windows.Forms.Label()
        Me.lbl_time6 = New System.Windows.Forms.Label()
        Me.lbl_time5 = New System.Windows.Forms.Label()
        Me.lbl_time4 = New System.Windows.Forms.Label()
        Me.lbl_time3 = New System.Windows.Forms.Label()
        Me.lbl_time2 = New System.Windows.Forms.Label()
        Me.lbl_time1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lbl_p2 = New System.Windows.Forms.Label()
        Me.lbl_p1 = New System.Windows.Forms.Label()
        Me.btn_play_sound12 = New System.Windows.Forms.Button()
        Me.cmb_radio_online12 = New System.Windows.Forms.ComboBox()
        Me.cmb_music_mode12 = New System.Windows.Forms.ComboBox()
        Me.btn_voices2_12 = New System.Windows.Forms.Button()
        Me.cmb_voices2_12 = New System.Windows.Forms.ComboBox()
        Me.cmb_sound_time2_12 = New System.Windows.Forms.ComboBox()
        Me.cmb_lang_loop12 = New System.Windows.Forms.ComboBox()
        Me.btn_voices12 = New System.Windows.Forms.Button()
        Me.cmb_voices12 = New System.Windows.Forms.ComboBox()
        Me.cmb_m12 = New System.Windows.Forms.ComboBox()
        Me.cmb_h12 = New System.Windows.Forms.ComboBox()
        Me.chb_sound_time12 = New System.Windows.Forms.CheckBox()
        Me.chb_oot12 = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.btn_play_sound11 = New System.Windows.Forms.Button()
        Me.cmb_radio_online11 = New System.Windows.Forms.ComboBox()
        Me.cmb_music_mode11 = New System.Windows.Forms.ComboBox()
        Me.btn_voices2_11 = New System.Windows.Forms.Button()
        Me.cmb_voices2_11 = New System.Windows.Forms.ComboBox()
        Me.cmb_sound_time2_11 = New System.Windows.Forms.ComboBox()
        Me.cmb_lang_loop11 = New System.Windows.Forms.ComboBox()
        Me.btn_voices11 = New System.Windows.Forms.Button()
        Me.cmb_voices11 = New System.Windows.Forms.ComboBox()
        Me.cmb_m11 = New System.Windows.Forms.ComboBox()
        Me.cmb_h11 = New System.Windows.Forms.ComboBox()
        Me.chb_sound_time11 = New System.Windows.Forms.CheckBox()
        Me.chb_oot11 = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.btn_play_sound10 = New System.Windows.Forms.Button()
        Me.cmb_radio_online10 = New System.Windows.Forms.ComboBox()
        Me.cmb_music_mode10 = New System.Windows.Forms.ComboBox()
        Me.btn_voices2_10 = New System.Windows.Forms.Button()
        Me.cmb_voices2_10 = New System.Windows.Forms.ComboBox()
        Me.cmb_sound_time2_10 = New System.Windows.Forms.ComboBox()
        Me.cmb_lang_loop10 = New System.Windows.Forms.ComboBox()
        Me.btn_voices10 = New System.Windows.Forms.Button()
        Me.cmb_voices10 = New System.Windows.Forms.ComboBox()
        Me.cmb_m10 = New System.Windows.Forms.ComboBox()
        Me.cmb_h10 = New System.Windows.Forms.ComboBox()
        Me.chb_sound_time10 = New System.Windows.Forms.CheckBox()
        Me.chb_oot10 = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btn_play_sound9 = New System.Windows.Forms.Button()
        Me.cmb_radio_online9 = New System.Windows.Forms.ComboBox()
        Me.cmb_music_mode9 = New System.Windows.Forms.ComboBox()
        Me.btn_voices2_9 = New System.Windows.Forms.Button()
        Me.cmb_voices2_9 = New System.Windows.Forms.ComboBox()
        Me.cmb_sound_time2_9 = New System.Windows.Forms.ComboBox()
        Me.cmb_lang_loop9 = New System.Windows.Forms.ComboBox()
        Me.btn_voices9 = New System.Windows.Forms.Button()
        Me.cmb_voices9 = New System.Windows.Forms.ComboBox()
        Me.cmb_m9 = New System.Windows.Forms.ComboBox()
        Me.cmb_h9 = New System.Windows.Forms.ComboBox()
        Me.chb_sound_time9 = New System.Windows.Forms.CheckBox()
        Me.chb_oot9 = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btn_play_sound8 = New System.Windows.Forms.Button()
        Me.cmb_radio_online8 = New System.Windows.Forms.ComboBox()
        Me.cmb_music_mode8 = New System.Windows.Forms.ComboBox()
        Me.btn_voices2_8 = New System.Windows.Forms.Button()
        Me.cmb_voices2_8 = New System.Windows.Forms.ComboBox()
        Me.cmb_sound_time2_8 = New System.Windows.Forms.ComboBox()
        Me.cmb_lang_loop8 = New System.Windows.Forms.ComboBox()
        Me.btn_voices8 = New System.Windows.Forms.Button()
        Me.cmb_voices8 = New System.Windows.Forms.ComboBox()
        Me.cmb_m8 = New System.Windows.Forms.ComboBox()
        Me.cmb_h8 = New System.Windows.Forms.ComboBox()
        Me.chb_sound_time8 = New System.Windows.Forms.CheckBox()
        Me.chb_oot8 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btn_play_sound7 = New System.Windows.Forms.Button()
        Me.cmb_radio_online7 = New System.Windows.Forms.ComboBox()
        Me.cmb_music_mode7 = New System.Windows.Forms.ComboBox()
        Me.btn_voices2_7 = New System.Windows.Forms.Button()
        Me.cmb_voices2_7 = New System.Windows.Forms.ComboBox()
        Me.cmb_sound_time2_7 = New System.Windows.Forms.ComboBox()
        Me.cmb_lang_loop7 = New System.Windows.Forms.ComboBox()
        Me.btn_voices7 = New System.Windows.Forms.Button()
        Me.cmb_voices7 = New System.Windows.Forms.ComboBox()
        Me.cmb_m7 = New System.Windows.Forms.ComboBox()
        Me.cmb_h7 = New System.Windows.Forms.ComboBox()
        Me.chb_sound_time7 = New System.Windows.Forms.CheckBox()
        Me.chb_oot7 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btn_play_sound6 = New System.Windows.Forms.Button()
        Me.cmb_radio_online6 = New System.Windows.Forms.ComboBox()
        Me.cmb_music_mode6 = New System.Windows.Forms.ComboBox()
        Me.btn_voices2_6 = New System.Windows.Forms.Button()
        Me.cmb_voices2_6 = New System.Windows.Forms.ComboBox()
        Me.cmb_sound_time2_6 = New System.Windows.Forms.ComboBox()
        Me.cmb_lang_loop6 = New System.Windows.Forms.ComboBox()
        Me.btn_voices6 = New System.Windows.Forms.Button()
        Me.cmb_voices6 = New System.Windows.Forms.ComboBox()
        Me.cmb_m6 = New System.Windows.Forms.ComboBox()
        Me.cmb_h6 = New System.Windows.Forms.ComboBox()
        Me.chb_sound_time6 = New System.Windows.Forms.CheckBox()
        Me.chb_oot6 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btn_play_sound5 = New System.Windows.Forms.Button()
        Me.cmb_radio_online5 = New System.Windows.Forms.ComboBox()
        Me.cmb_music_mode5 = New System.Windows.Forms.ComboBox()
        Me.btn_voices2_5 = New System.Windows.Forms.Button()
        Me.cmb_voices2_5 = New System.Windows.Forms.ComboBox()
        Me.cmb_sound_time2_5 = New System.Windows.Forms.ComboBox()
        Me.cmb_lang_loop5 = New System.Windows.Forms.ComboBox()
        Me.btn_voices5 = New System.Windows.Forms.Button()
        Me.cmb_voices5 = New System.Windows.Forms.ComboBox()
        Me.cmb_m5 = New System.Windows.Forms.ComboBox()
        Me.cmb_h5 = New System.Windows.Forms.ComboBox()
        Me.chb_sound_time5 = New System.Windows.Forms.CheckBox()
        Me.chb_oot5 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btn_play_sound4 = New System.Windows.Forms.Button()
        Me.cmb_radio_online4 = New System.Windows.Forms.ComboBox()
        Me.cmb_music_mode4 = New System.Windows.Forms.ComboBox()
        Me.btn_voices2_4 = New System.Windows.Forms.Button()
        Me.cmb_voices2_4 = New System.Windows.Forms.ComboBox()
        Me.cmb_sound_time2_4 = New System.Windows.Forms.ComboBox()
        Me.cmb_lang_loop4 = New System.Windows.Forms.ComboBox()
        Me.btn_voices4 = New System.Windows.Forms.Button()
        Me.cmb_voices4 = New System.Windows.Forms.ComboBox()
        Me.cmb_m4 = New System.Windows.Forms.ComboBox()
        Me.cmb_h4 = New System.Windows.Forms.ComboBox()
        Me.chb_sound_time4 = New System.Windows.Forms.CheckBox()
        Me.chb_oot4 = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btn_play_sound3 = New System.Windows.Forms.Button()
        Me.cmb_radio_online3 = New System.Windows.Forms.ComboBox()
        Me.cmb_music_mode3 = New System.Windows.Forms.ComboBox()
        Me.btn_voices2_3 = New System.Windows.Forms.Button()
        Me.cmb_voices2_3 = New System.Windows.Forms.ComboBox()
        Me.cmb_sound_time2_3 = New System.Windows.Forms.ComboBox()
        Me.cmb_lang_loop3 = New System.Windows.Forms.ComboBox()
        Me.btn_voices3 = New System.Windows.Forms.Button()
        Me.cmb_voices3 = New System.Windows.Forms.ComboBox()
        Me.cmb_m3 = New System.Windows.Forms.ComboBox()
        Me.cmb_h3 = New System.Windows.Forms.ComboBox()
        Me.chb_sound_time3 = New System.Windows.Forms.CheckBox()
        Me.chb_oot3 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btn_play_sound2 = New System.Windows.Forms.Button()
        Me.cmb_radio_online2 = New System.Windows.Forms.ComboBox()
        Me.cmb_music_mode2 = New System.Windows.Forms.ComboBox()
        Me.btn_voices2_2 = New System.Windows.Forms.Button()
        Me.cmb_voices2_2 = New System.Windows.Forms.ComboBox()
        Me.cmb_sound_time2_2 = New System.Windows.Forms.ComboBox()
        Me.cmb_lang_loop2 = New System.Windows.Forms.ComboBox()
        Me.btn_voices2 = New System.Windows.Forms.Button()
        Me.cmb_voices2 = New System.Windows.Forms.ComboBox()
        Me.cmb_m2 = New System.Windows.Forms.ComboBox()
        Me.cmb_h2 = New System.Windows.Forms.ComboBox()
        Me.chb_sound_time2 = New System.Windows.Forms.CheckBox()
        Me.chb_oot2 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btn_play_sound1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmb_radio_online1 = New System.Windows.Forms.ComboBox()
        Me.cmb_music_mode1 = New System.Windows.Forms.ComboBox()
        Me.btn_voices2_1 = New System.Windows.Forms.Button()
        Me.cmb_voices2_1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmb_sound_time2_1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmb_lang_loop1 = New System.Windows.Forms.ComboBox()
        Me.btn_voices1 = New System.Windows.Forms.Button()
        Me.cmb_voices1 = New System.Windows.Forms.ComboBox()
        Me.cmb_m1 = New System.Windows.Forms.ComboBox()
        Me.cmb_h1 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chb_sound_time1 = New System.Windows.Forms.CheckBox()
        Me.chb_oot1 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btn_cal = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.btn_edit = New System.Windows.Forms.Button()
        Me.lbl_day_en = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btn_stop = New System.Windows.Forms.Button()
        Me.AxVLCPlugin21 = New AxAXVLC.AxVLCPlugin2()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxVLCPlugin21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmb_sound_time2_0)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.cmb_lang_loop0)
        Me.GroupBox2.Controls.Add(Me.lbl_day)
        Me.GroupBox2.Controls.Add(Me.btn_copy_ok)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cmb_day)
        Me.GroupBox2.Controls.Add(Me.cb_day_on)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1276, 49)
        Me.GroupBox2.TabIndex = 111
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ตั้งค่าเวลาออด"
        '
        'cmb_sound_time2_0
        '
        Me.cmb_sound_time2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_sound_time2_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sound_time2_0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_sound_time2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_sound_time2_0.FormattingEnabled = True
        Me.cmb_sound_time2_0.Location = New System.Drawing.Point(272, 16)
        Me.cmb_sound_time2_0.Name = "cmb_sound_time2_0"
        Me.cmb_sound_time2_0.Size = New System.Drawing.Size(116, 26)
        Me.cmb_sound_time2_0.TabIndex = 215
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(112, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 20)
        Me.Label2.TabIndex = 214
        Me.Label2.Text = "ทวนเสียงหลัก :"
        '
        'cmb_lang_loop0
        '
        Me.cmb_lang_loop0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_lang_loop0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_lang_loop0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_lang_loop0.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_lang_loop0.FormattingEnabled = True
        Me.cmb_lang_loop0.Location = New System.Drawing.Point(211, 16)
        Me.cmb_lang_loop0.Name = "cmb_lang_loop0"
        Me.cmb_lang_loop0.Size = New System.Drawing.Size(52, 26)
        Me.cmb_lang_loop0.TabIndex = 212
        '
        'lbl_day
        '
        Me.lbl_day.AutoSize = True
        Me.lbl_day.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbl_day.ForeColor = System.Drawing.Color.White
        Me.lbl_day.Location = New System.Drawing.Point(517, 12)
        Me.lbl_day.Name = "lbl_day"
        Me.lbl_day.Size = New System.Drawing.Size(103, 31)
        Me.lbl_day.TabIndex = 210
        Me.lbl_day.Text = "วันจันทร์"
        Me.lbl_day.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_copy_ok
        '
        Me.btn_copy_ok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_copy_ok.Location = New System.Drawing.Point(1216, 15)
        Me.btn_copy_ok.Name = "btn_copy_ok"
        Me.btn_copy_ok.Size = New System.Drawing.Size(53, 28)
        Me.btn_copy_ok.TabIndex = 209
        Me.btn_copy_ok.Text = "ตกลง"
        Me.btn_copy_ok.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(938, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.Label1.TabIndex = 208
        Me.Label1.Text = "คัดลอกข้อมูลไปยัง -->>"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmb_day
        '
        Me.cmb_day.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_day.DropDownHeight = 160
        Me.cmb_day.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_day.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_day.FormattingEnabled = True
        Me.cmb_day.IntegralHeight = False
        Me.cmb_day.Items.AddRange(New Object() {"อาทิตย์", "จันทร์", "อังคาร", "พุธ", "พฤหัสบดี", "ศุกร์", "เสาร์"})
        Me.cmb_day.Location = New System.Drawing.Point(1094, 15)
        Me.cmb_day.Name = "cmb_day"
        Me.cmb_day.Size = New System.Drawing.Size(116, 28)
        Me.cmb_day.TabIndex = 207
        '
        'cb_day_on
        '
        Me.cb_day_on.AutoSize = True
        Me.cb_day_on.Checked = True
        Me.cb_day_on.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cb_day_on.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cb_day_on.Location = New System.Drawing.Point(13, 21)
        Me.cb_day_on.Name = "cb_day_on"
        Me.cb_day_on.Size = New System.Drawing.Size(91, 24)
        Me.cb_day_on.TabIndex = 198
        Me.cb_day_on.Text = "เปิดใช้งาน"
        Me.cb_day_on.UseVisualStyleBackColor = True
        '
        'lbl_day_copy
        '
        Me.lbl_day_copy.AutoSize = True
        Me.lbl_day_copy.Location = New System.Drawing.Point(833, 740)
        Me.lbl_day_copy.Name = "lbl_day_copy"
        Me.lbl_day_copy.Size = New System.Drawing.Size(69, 13)
        Me.lbl_day_copy.TabIndex = 216
        Me.lbl_day_copy.Text = "lbl_day_copy"
        '
        'time_now
        '
        Me.time_now.Interval = 1000
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chb_voices2_12)
        Me.GroupBox1.Controls.Add(Me.chb_voices2_11)
        Me.GroupBox1.Controls.Add(Me.chb_voices2_10)
        Me.GroupBox1.Controls.Add(Me.chb_voices2_9)
        Me.GroupBox1.Controls.Add(Me.chb_voices2_8)
        Me.GroupBox1.Controls.Add(Me.chb_voices2_7)
        Me.GroupBox1.Controls.Add(Me.chb_voices2_6)
        Me.GroupBox1.Controls.Add(Me.chb_voices2_5)
        Me.GroupBox1.Controls.Add(Me.chb_voices2_4)
        Me.GroupBox1.Controls.Add(Me.chb_voices2_3)
        Me.GroupBox1.Controls.Add(Me.chb_voices2_2)
        Me.GroupBox1.Controls.Add(Me.chb_voices2_1)
        Me.GroupBox1.Controls.Add(Me.chb_voices12)
        Me.GroupBox1.Controls.Add(Me.chb_voices11)
        Me.GroupBox1.Controls.Add(Me.chb_voices10)
        Me.GroupBox1.Controls.Add(Me.chb_voices9)
        Me.GroupBox1.Controls.Add(Me.chb_voices8)
        Me.GroupBox1.Controls.Add(Me.chb_voices7)
        Me.GroupBox1.Controls.Add(Me.chb_voices6)
        Me.GroupBox1.Controls.Add(Me.chb_voices5)
        Me.GroupBox1.Controls.Add(Me.chb_voices4)
        Me.GroupBox1.Controls.Add(Me.chb_voices3)
        Me.GroupBox1.Controls.Add(Me.chb_voices2)
        Me.GroupBox1.Controls.Add(Me.chb_voices1)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.lbl_time12)
        Me.GroupBox1.Controls.Add(Me.lbl_time11)
        Me.GroupBox1.Controls.Add(Me.lbl_time10)
        Me.GroupBox1.Controls.Add(Me.lbl_time9)
        Me.GroupBox1.Controls.Add(Me.lbl_time8)
        Me.GroupBox1.Controls.Add(Me.lbl_time7)
        Me.GroupBox1.Controls.Add(Me.lbl_time6)
        Me.GroupBox1.Controls.Add(Me.lbl_time5)
        Me.GroupBox1.Controls.Add(Me.lbl_time4)
        Me.GroupBox1.Controls.Add(Me.lbl_time3)
        Me.GroupBox1.Controls.Add(Me.lbl_time2)
        Me.GroupBox1.Controls.Add(Me.lbl_time1)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.lbl_p2)
        Me.GroupBox1.Controls.Add(Me.lbl_p1)
        Me.GroupBox1.Controls.Add(Me.btn_play_sound12)
        Me.GroupBox1.Controls.Add(Me.cmb_radio_online12)
        Me.GroupBox1.Controls.Add(Me.cmb_music_mode12)
        Me.GroupBox1.Controls.Add(Me.btn_voices2_12)
        Me.GroupBox1.Controls.Add(Me.cmb_voices2_12)
        Me.GroupBox1.Controls.Add(Me.cmb_sound_time2_12)
        Me.GroupBox1.Controls.Add(Me.cmb_lang_loop12)
        Me.GroupBox1.Controls.Add(Me.btn_voices12)
        Me.GroupBox1.Controls.Add(Me.cmb_voices12)
        Me.GroupBox1.Controls.Add(Me.cmb_m12)
        Me.GroupBox1.Controls.Add(Me.cmb_h12)
        Me.GroupBox1.Controls.Add(Me.chb_sound_time12)
        Me.GroupBox1.Controls.Add(Me.chb_oot12)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.btn_play_sound11)
        Me.GroupBox1.Controls.Add(Me.cmb_radio_online11)
        Me.GroupBox1.Controls.Add(Me.cmb_music_mode11)
        Me.GroupBox1.Controls.Add(Me.btn_voices2_11)
        Me.GroupBox1.Controls.Add(Me.cmb_voices2_11)
        Me.GroupBox1.Controls.Add(Me.cmb_sound_time2_11)
        Me.GroupBox1.Controls.Add(Me.cmb_lang_loop11)
        Me.GroupBox1.Controls.Add(Me.btn_voices11)
        Me.GroupBox1.Controls.Add(Me.cmb_voices11)
        Me.GroupBox1.Controls.Add(Me.cmb_m11)
        Me.GroupBox1.Controls.Add(Me.cmb_h11)
        Me.GroupBox1.Controls.Add(Me.chb_sound_time11)
        Me.GroupBox1.Controls.Add(Me.chb_oot11)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.btn_play_sound10)
        Me.GroupBox1.Controls.Add(Me.cmb_radio_online10)
        Me.GroupBox1.Controls.Add(Me.cmb_music_mode10)
        Me.GroupBox1.Controls.Add(Me.btn_voices2_10)
        Me.GroupBox1.Controls.Add(Me.cmb_voices2_10)
        Me.GroupBox1.Controls.Add(Me.cmb_sound_time2_10)
        Me.GroupBox1.Controls.Add(Me.cmb_lang_loop10)
        Me.GroupBox1.Controls.Add(Me.btn_voices10)
        Me.GroupBox1.Controls.Add(Me.cmb_voices10)
        Me.GroupBox1.Controls.Add(Me.cmb_m10)
        Me.GroupBox1.Controls.Add(Me.cmb_h10)
        Me.GroupBox1.Controls.Add(Me.chb_sound_time10)
        Me.GroupBox1.Controls.Add(Me.chb_oot10)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.btn_play_sound9)
        Me.GroupBox1.Controls.Add(Me.cmb_radio_online9)
        Me.GroupBox1.Controls.Add(Me.cmb_music_mode9)
        Me.GroupBox1.Controls.Add(Me.btn_voices2_9)
        Me.GroupBox1.Controls.Add(Me.cmb_voices2_9)
        Me.GroupBox1.Controls.Add(Me.cmb_sound_time2_9)
        Me.GroupBox1.Controls.Add(Me.cmb_lang_loop9)
        Me.GroupBox1.Controls.Add(Me.btn_voices9)
        Me.GroupBox1.Controls.Add(Me.cmb_voices9)
        Me.GroupBox1.Controls.Add(Me.cmb_m9)
        Me.GroupBox1.Controls.Add(Me.cmb_h9)
        Me.GroupBox1.Controls.Add(Me.chb_sound_time9)
        Me.GroupBox1.Controls.Add(Me.chb_oot9)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.btn_play_sound8)
        Me.GroupBox1.Controls.Add(Me.cmb_radio_online8)
        Me.GroupBox1.Controls.Add(Me.cmb_music_mode8)
        Me.GroupBox1.Controls.Add(Me.btn_voices2_8)
        Me.GroupBox1.Controls.Add(Me.cmb_voices2_8)
        Me.GroupBox1.Controls.Add(Me.cmb_sound_time2_8)
        Me.GroupBox1.Controls.Add(Me.cmb_lang_loop8)
        Me.GroupBox1.Controls.Add(Me.btn_voices8)
        Me.GroupBox1.Controls.Add(Me.cmb_voices8)
        Me.GroupBox1.Controls.Add(Me.cmb_m8)
        Me.GroupBox1.Controls.Add(Me.cmb_h8)
        Me.GroupBox1.Controls.Add(Me.chb_sound_time8)
        Me.GroupBox1.Controls.Add(Me.chb_oot8)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.btn_play_sound7)
        Me.GroupBox1.Controls.Add(Me.cmb_radio_online7)
        Me.GroupBox1.Controls.Add(Me.cmb_music_mode7)
        Me.GroupBox1.Controls.Add(Me.btn_voices2_7)
        Me.GroupBox1.Controls.Add(Me.cmb_voices2_7)
        Me.GroupBox1.Controls.Add(Me.cmb_sound_time2_7)
        Me.GroupBox1.Controls.Add(Me.cmb_lang_loop7)
        Me.GroupBox1.Controls.Add(Me.btn_voices7)
        Me.GroupBox1.Controls.Add(Me.cmb_voices7)
        Me.GroupBox1.Controls.Add(Me.cmb_m7)
        Me.GroupBox1.Controls.Add(Me.cmb_h7)
        Me.GroupBox1.Controls.Add(Me.chb_sound_time7)
        Me.GroupBox1.Controls.Add(Me.chb_oot7)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.btn_play_sound6)
        Me.GroupBox1.Controls.Add(Me.cmb_radio_online6)
        Me.GroupBox1.Controls.Add(Me.cmb_music_mode6)
        Me.GroupBox1.Controls.Add(Me.btn_voices2_6)
        Me.GroupBox1.Controls.Add(Me.cmb_voices2_6)
        Me.GroupBox1.Controls.Add(Me.cmb_sound_time2_6)
        Me.GroupBox1.Controls.Add(Me.cmb_lang_loop6)
        Me.GroupBox1.Controls.Add(Me.btn_voices6)
        Me.GroupBox1.Controls.Add(Me.cmb_voices6)
        Me.GroupBox1.Controls.Add(Me.cmb_m6)
        Me.GroupBox1.Controls.Add(Me.cmb_h6)
        Me.GroupBox1.Controls.Add(Me.chb_sound_time6)
        Me.GroupBox1.Controls.Add(Me.chb_oot6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.btn_play_sound5)
        Me.GroupBox1.Controls.Add(Me.cmb_radio_online5)
        Me.GroupBox1.Controls.Add(Me.cmb_music_mode5)
        Me.GroupBox1.Controls.Add(Me.btn_voices2_5)
        Me.GroupBox1.Controls.Add(Me.cmb_voices2_5)
        Me.GroupBox1.Controls.Add(Me.cmb_sound_time2_5)
        Me.GroupBox1.Controls.Add(Me.cmb_lang_loop5)
        Me.GroupBox1.Controls.Add(Me.btn_voices5)
        Me.GroupBox1.Controls.Add(Me.cmb_voices5)
        Me.GroupBox1.Controls.Add(Me.cmb_m5)
        Me.GroupBox1.Controls.Add(Me.cmb_h5)
        Me.GroupBox1.Controls.Add(Me.chb_sound_time5)
        Me.GroupBox1.Controls.Add(Me.chb_oot5)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.btn_play_sound4)
        Me.GroupBox1.Controls.Add(Me.cmb_radio_online4)
        Me.GroupBox1.Controls.Add(Me.cmb_music_mode4)
        Me.GroupBox1.Controls.Add(Me.btn_voices2_4)
        Me.GroupBox1.Controls.Add(Me.cmb_voices2_4)
        Me.GroupBox1.Controls.Add(Me.cmb_sound_time2_4)
        Me.GroupBox1.Controls.Add(Me.cmb_lang_loop4)
        Me.GroupBox1.Controls.Add(Me.btn_voices4)
        Me.GroupBox1.Controls.Add(Me.cmb_voices4)
        Me.GroupBox1.Controls.Add(Me.cmb_m4)
        Me.GroupBox1.Controls.Add(Me.cmb_h4)
        Me.GroupBox1.Controls.Add(Me.chb_sound_time4)
        Me.GroupBox1.Controls.Add(Me.chb_oot4)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.btn_play_sound3)
        Me.GroupBox1.Controls.Add(Me.cmb_radio_online3)
        Me.GroupBox1.Controls.Add(Me.cmb_music_mode3)
        Me.GroupBox1.Controls.Add(Me.btn_voices2_3)
        Me.GroupBox1.Controls.Add(Me.cmb_voices2_3)
        Me.GroupBox1.Controls.Add(Me.cmb_sound_time2_3)
        Me.GroupBox1.Controls.Add(Me.cmb_lang_loop3)
        Me.GroupBox1.Controls.Add(Me.btn_voices3)
        Me.GroupBox1.Controls.Add(Me.cmb_voices3)
        Me.GroupBox1.Controls.Add(Me.cmb_m3)
        Me.GroupBox1.Controls.Add(Me.cmb_h3)
        Me.GroupBox1.Controls.Add(Me.chb_sound_time3)
        Me.GroupBox1.Controls.Add(Me.chb_oot3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.btn_play_sound2)
        Me.GroupBox1.Controls.Add(Me.cmb_radio_online2)
        Me.GroupBox1.Controls.Add(Me.cmb_music_mode2)
        Me.GroupBox1.Controls.Add(Me.btn_voices2_2)
        Me.GroupBox1.Controls.Add(Me.cmb_voices2_2)
        Me.GroupBox1.Controls.Add(Me.cmb_sound_time2_2)
        Me.GroupBox1.Controls.Add(Me.cmb_lang_loop2)
        Me.GroupBox1.Controls.Add(Me.btn_voices2)
        Me.GroupBox1.Controls.Add(Me.cmb_voices2)
        Me.GroupBox1.Controls.Add(Me.cmb_m2)
        Me.GroupBox1.Controls.Add(Me.cmb_h2)
        Me.GroupBox1.Controls.Add(Me.chb_sound_time2)
        Me.GroupBox1.Controls.Add(Me.chb_oot2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.btn_play_sound1)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cmb_radio_online1)
        Me.GroupBox1.Controls.Add(Me.cmb_music_mode1)
        Me.GroupBox1.Controls.Add(Me.btn_voices2_1)
        Me.GroupBox1.Controls.Add(Me.cmb_voices2_1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmb_sound_time2_1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cmb_lang_loop1)
        Me.GroupBox1.Controls.Add(Me.btn_voices1)
        Me.GroupBox1.Controls.Add(Me.cmb_voices1)
        Me.GroupBox1.Controls.Add(Me.cmb_m1)
        Me.GroupBox1.Controls.Add(Me.cmb_h1)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.chb_sound_time1)
        Me.GroupBox1.Controls.Add(Me.chb_oot1)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(9, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1276, 455)
        Me.GroupBox1.TabIndex = 200
        Me.GroupBox1.TabStop = False
        '
        'chb_voices2_12
        '
        Me.chb_voices2_12.AutoSize = True
        Me.chb_voices2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices2_12.Location = New System.Drawing.Point(711, 386)
        Me.chb_voices2_12.Name = "chb_voices2_12"
        Me.chb_voices2_12.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices2_12.TabIndex = 586
        Me.chb_voices2_12.UseVisualStyleBackColor = True
        '
        'chb_voices2_11
        '
        Me.chb_voices2_11.AutoSize = True
        Me.chb_voices2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices2_11.Location = New System.Drawing.Point(711, 353)
        Me.chb_voices2_11.Name = "chb_voices2_11"
        Me.chb_voices2_11.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices2_11.TabIndex = 585
        Me.chb_voices2_11.UseVisualStyleBackColor = True
        '
        'chb_voices2_10
        '
        Me.chb_voices2_10.AutoSize = True
        Me.chb_voices2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices2_10.Location = New System.Drawing.Point(711, 323)
        Me.chb_voices2_10.Name = "chb_voices2_10"
        Me.chb_voices2_10.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices2_10.TabIndex = 584
        Me.chb_voices2_10.UseVisualStyleBackColor = True
        '
        'chb_voices2_9
        '
        Me.chb_voices2_9.AutoSize = True
        Me.chb_voices2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices2_9.Location = New System.Drawing.Point(711, 293)
        Me.chb_voices2_9.Name = "chb_voices2_9"
        Me.chb_voices2_9.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices2_9.TabIndex = 583
        Me.chb_voices2_9.UseVisualStyleBackColor = True
        '
        'chb_voices2_8
        '
        Me.chb_voices2_8.AutoSize = True
        Me.chb_voices2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices2_8.Location = New System.Drawing.Point(711, 265)
        Me.chb_voices2_8.Name = "chb_voices2_8"
        Me.chb_voices2_8.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices2_8.TabIndex = 582
        Me.chb_voices2_8.UseVisualStyleBackColor = True
        '
        'chb_voices2_7
        '
        Me.chb_voices2_7.AutoSize = True
        Me.chb_voices2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices2_7.Location = New System.Drawing.Point(711, 235)
        Me.chb_voices2_7.Name = "chb_voices2_7"
        Me.chb_voices2_7.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices2_7.TabIndex = 581
        Me.chb_voices2_7.UseVisualStyleBackColor = True
        '
        'chb_voices2_6
        '
        Me.chb_voices2_6.AutoSize = True
        Me.chb_voices2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices2_6.Location = New System.Drawing.Point(711, 207)
        Me.chb_voices2_6.Name = "chb_voices2_6"
        Me.chb_voices2_6.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices2_6.TabIndex = 580
        Me.chb_voices2_6.UseVisualStyleBackColor = True
        '
        'chb_voices2_5
        '
        Me.chb_voices2_5.AutoSize = True
        Me.chb_voices2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices2_5.Location = New System.Drawing.Point(711, 175)
        Me.chb_voices2_5.Name = "chb_voices2_5"
        Me.chb_voices2_5.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices2_5.TabIndex = 579
        Me.chb_voices2_5.UseVisualStyleBackColor = True
        '
        'chb_voices2_4
        '
        Me.chb_voices2_4.AutoSize = True
        Me.chb_voices2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices2_4.Location = New System.Drawing.Point(711, 146)
        Me.chb_voices2_4.Name = "chb_voices2_4"
        Me.chb_voices2_4.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices2_4.TabIndex = 578
        Me.chb_voices2_4.UseVisualStyleBackColor = True
        '
        'chb_voices2_3
        '
        Me.chb_voices2_3.AutoSize = True
        Me.chb_voices2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices2_3.Location = New System.Drawing.Point(711, 113)
        Me.chb_voices2_3.Name = "chb_voices2_3"
        Me.chb_voices2_3.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices2_3.TabIndex = 577
        Me.chb_voices2_3.UseVisualStyleBackColor = True
        '
        'chb_voices2_2
        '
        Me.chb_voices2_2.AutoSize = True
        Me.chb_voices2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices2_2.Location = New System.Drawing.Point(711, 85)
        Me.chb_voices2_2.Name = "chb_voices2_2"
        Me.chb_voices2_2.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices2_2.TabIndex = 576
        Me.chb_voices2_2.UseVisualStyleBackColor = True
        '
        'chb_voices2_1
        '
        Me.chb_voices2_1.AutoSize = True
        Me.chb_voices2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices2_1.Location = New System.Drawing.Point(711, 55)
        Me.chb_voices2_1.Name = "chb_voices2_1"
        Me.chb_voices2_1.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices2_1.TabIndex = 575
        Me.chb_voices2_1.UseVisualStyleBackColor = True
        '
        'chb_voices12
        '
        Me.chb_voices12.AutoSize = True
        Me.chb_voices12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices12.Location = New System.Drawing.Point(236, 385)
        Me.chb_voices12.Name = "chb_voices12"
        Me.chb_voices12.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices12.TabIndex = 574
        Me.chb_voices12.UseVisualStyleBackColor = True
        '
        'chb_voices11
        '
        Me.chb_voices11.AutoSize = True
        Me.chb_voices11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices11.Location = New System.Drawing.Point(236, 352)
        Me.chb_voices11.Name = "chb_voices11"
        Me.chb_voices11.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices11.TabIndex = 573
        Me.chb_voices11.UseVisualStyleBackColor = True
        '
        'chb_voices10
        '
        Me.chb_voices10.AutoSize = True
        Me.chb_voices10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices10.Location = New System.Drawing.Point(236, 322)
        Me.chb_voices10.Name = "chb_voices10"
        Me.chb_voices10.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices10.TabIndex = 572
        Me.chb_voices10.UseVisualStyleBackColor = True
        '
        'chb_voices9
        '
        Me.chb_voices9.AutoSize = True
        Me.chb_voices9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices9.Location = New System.Drawing.Point(236, 292)
        Me.chb_voices9.Name = "chb_voices9"
        Me.chb_voices9.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices9.TabIndex = 571
        Me.chb_voices9.UseVisualStyleBackColor = True
        '
        'chb_voices8
        '
        Me.chb_voices8.AutoSize = True
        Me.chb_voices8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices8.Location = New System.Drawing.Point(236, 264)
        Me.chb_voices8.Name = "chb_voices8"
        Me.chb_voices8.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices8.TabIndex = 570
        Me.chb_voices8.UseVisualStyleBackColor = True
        '
        'chb_voices7
        '
        Me.chb_voices7.AutoSize = True
        Me.chb_voices7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices7.Location = New System.Drawing.Point(236, 234)
        Me.chb_voices7.Name = "chb_voices7"
        Me.chb_voices7.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices7.TabIndex = 569
        Me.chb_voices7.UseVisualStyleBackColor = True
        '
        'chb_voices6
        '
        Me.chb_voices6.AutoSize = True
        Me.chb_voices6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices6.Location = New System.Drawing.Point(236, 206)
        Me.chb_voices6.Name = "chb_voices6"
        Me.chb_voices6.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices6.TabIndex = 568
        Me.chb_voices6.UseVisualStyleBackColor = True
        '
        'chb_voices5
        '
        Me.chb_voices5.AutoSize = True
        Me.chb_voices5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices5.Location = New System.Drawing.Point(236, 174)
        Me.chb_voices5.Name = "chb_voices5"
        Me.chb_voices5.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices5.TabIndex = 567
        Me.chb_voices5.UseVisualStyleBackColor = True
        '
        'chb_voices4
        '
        Me.chb_voices4.AutoSize = True
        Me.chb_voices4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices4.Location = New System.Drawing.Point(236, 145)
        Me.chb_voices4.Name = "chb_voices4"
        Me.chb_voices4.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices4.TabIndex = 566
        Me.chb_voices4.UseVisualStyleBackColor = True
        '
        'chb_voices3
        '
        Me.chb_voices3.AutoSize = True
        Me.chb_voices3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices3.Location = New System.Drawing.Point(236, 112)
        Me.chb_voices3.Name = "chb_voices3"
        Me.chb_voices3.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices3.TabIndex = 565
        Me.chb_voices3.UseVisualStyleBackColor = True
        '
        'chb_voices2
        '
        Me.chb_voices2.AutoSize = True
        Me.chb_voices2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices2.Location = New System.Drawing.Point(236, 84)
        Me.chb_voices2.Name = "chb_voices2"
        Me.chb_voices2.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices2.TabIndex = 564
        Me.chb_voices2.UseVisualStyleBackColor = True
        '
        'chb_voices1
        '
        Me.chb_voices1.AutoSize = True
        Me.chb_voices1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_voices1.Location = New System.Drawing.Point(236, 54)
        Me.chb_voices1.Name = "chb_voices1"
        Me.chb_voices1.Size = New System.Drawing.Size(15, 14)
        Me.chb_voices1.TabIndex = 563
        Me.chb_voices1.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(207, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(27, 22)
        Me.PictureBox2.TabIndex = 562
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(181, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 22)
        Me.PictureBox1.TabIndex = 561
        Me.PictureBox1.TabStop = False
        '
        'lbl_time12
        '
        Me.lbl_time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time12.Location = New System.Drawing.Point(3, 381)
        Me.lbl_time12.Name = "lbl_time12"
        Me.lbl_time12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_time12.Size = New System.Drawing.Size(65, 20)
        Me.lbl_time12.TabIndex = 557
        Me.lbl_time12.Text = "ช่วงที่12"
        Me.lbl_time12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_time11
        '
        Me.lbl_time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time11.Location = New System.Drawing.Point(3, 351)
        Me.lbl_time11.Name = "lbl_time11"
        Me.lbl_time11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_time11.Size = New System.Drawing.Size(65, 20)
        Me.lbl_time11.TabIndex = 556
        Me.lbl_time11.Text = "ช่วงที่11"
        Me.lbl_time11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_time10
        '
        Me.lbl_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time10.Location = New System.Drawing.Point(3, 321)
        Me.lbl_time10.Name = "lbl_time10"
        Me.lbl_time10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_time10.Size = New System.Drawing.Size(65, 20)
        Me.lbl_time10.TabIndex = 555
        Me.lbl_time10.Text = "ช่วงที่10"
        Me.lbl_time10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_time9
        '
        Me.lbl_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time9.Location = New System.Drawing.Point(5, 291)
        Me.lbl_time9.Name = "lbl_time9"
        Me.lbl_time9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_time9.Size = New System.Drawing.Size(63, 20)
        Me.lbl_time9.TabIndex = 554
        Me.lbl_time9.Text = "ช่วงที่9"
        Me.lbl_time9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_time8
        '
        Me.lbl_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time8.Location = New System.Drawing.Point(6, 261)
        Me.lbl_time8.Name = "lbl_time8"
        Me.lbl_time8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_time8.Size = New System.Drawing.Size(63, 20)
        Me.lbl_time8.TabIndex = 553
        Me.lbl_time8.Text = "ช่วงที่8"
        Me.lbl_time8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_time7
        '
        Me.lbl_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time7.Location = New System.Drawing.Point(6, 231)
        Me.lbl_time7.Name = "lbl_time7"
        Me.lbl_time7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_time7.Size = New System.Drawing.Size(63, 20)
        Me.lbl_time7.TabIndex = 552
        Me.lbl_time7.Text = "ช่วงที่7"
        Me.lbl_time7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_time6
        '
        Me.lbl_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time6.Location = New System.Drawing.Point(6, 201)
        Me.lbl_time6.Name = "lbl_time6"
        Me.lbl_time6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_time6.Size = New System.Drawing.Size(63, 20)
        Me.lbl_time6.TabIndex = 551
        Me.lbl_time6.Text = "ช่วงที่6"
        Me.lbl_time6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_time5
        '
        Me.lbl_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time5.Location = New System.Drawing.Point(6, 171)
        Me.lbl_time5.Name = "lbl_time5"
        Me.lbl_time5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_time5.Size = New System.Drawing.Size(63, 20)
        Me.lbl_time5.TabIndex = 550
        Me.InitializePeriods12To8()
        Me.InitializePeriods8To4()
        Me.InitializePeriods4To1()

    End Sub

End Class

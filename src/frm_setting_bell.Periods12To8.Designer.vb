Partial Class frm_setting_bell
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializePeriods12To8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_setting_bell))
        '
        'lbl_time5
        '
        Me.lbl_time5.Text = "ช่วงที่5"
        Me.lbl_time5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_time4
        '
        Me.lbl_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time4.Location = New System.Drawing.Point(6, 141)
        Me.lbl_time4.Name = "lbl_time4"
        Me.lbl_time4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_time4.Size = New System.Drawing.Size(63, 20)
        Me.lbl_time4.TabIndex = 549
        Me.lbl_time4.Text = "ช่วงที่4"
        Me.lbl_time4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_time3
        '
        Me.lbl_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time3.Location = New System.Drawing.Point(6, 111)
        Me.lbl_time3.Name = "lbl_time3"
        Me.lbl_time3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_time3.Size = New System.Drawing.Size(63, 20)
        Me.lbl_time3.TabIndex = 548
        Me.lbl_time3.Text = "ช่วงที่3"
        Me.lbl_time3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_time2
        '
        Me.lbl_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time2.Location = New System.Drawing.Point(6, 81)
        Me.lbl_time2.Name = "lbl_time2"
        Me.lbl_time2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_time2.Size = New System.Drawing.Size(63, 20)
        Me.lbl_time2.TabIndex = 547
        Me.lbl_time2.Text = "ช่วงที่2"
        Me.lbl_time2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_time1
        '
        Me.lbl_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time1.Location = New System.Drawing.Point(6, 51)
        Me.lbl_time1.Name = "lbl_time1"
        Me.lbl_time1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_time1.Size = New System.Drawing.Size(63, 20)
        Me.lbl_time1.TabIndex = 546
        Me.lbl_time1.Text = "ช่วงที่1"
        Me.lbl_time1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(128, 21)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(35, 20)
        Me.Label20.TabIndex = 545
        Me.Label20.Text = "นาที"
        '
        'lbl_p2
        '
        Me.lbl_p2.AutoSize = True
        Me.lbl_p2.BackColor = System.Drawing.Color.SandyBrown
        Me.lbl_p2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_p2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbl_p2.ForeColor = System.Drawing.Color.Black
        Me.lbl_p2.Location = New System.Drawing.Point(1184, 416)
        Me.lbl_p2.Name = "lbl_p2"
        Me.lbl_p2.Size = New System.Drawing.Size(80, 31)
        Me.lbl_p2.TabIndex = 544
        Me.lbl_p2.Text = "หน้า 2"
        '
        'lbl_p1
        '
        Me.lbl_p1.AutoSize = True
        Me.lbl_p1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_p1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_p1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbl_p1.ForeColor = System.Drawing.Color.Black
        Me.lbl_p1.Location = New System.Drawing.Point(1088, 416)
        Me.lbl_p1.Name = "lbl_p1"
        Me.lbl_p1.Size = New System.Drawing.Size(80, 31)
        Me.lbl_p1.TabIndex = 201
        Me.lbl_p1.Text = "หน้า 1"
        '
        'btn_play_sound12
        '
        Me.btn_play_sound12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_play_sound12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_play_sound12.Image = CType(resources.GetObject("btn_play_sound12.Image"), System.Drawing.Image)
        Me.btn_play_sound12.Location = New System.Drawing.Point(1244, 382)
        Me.btn_play_sound12.Name = "btn_play_sound12"
        Me.btn_play_sound12.Size = New System.Drawing.Size(22, 22)
        Me.btn_play_sound12.TabIndex = 372
        Me.btn_play_sound12.UseVisualStyleBackColor = True
        '
        'cmb_radio_online12
        '
        Me.cmb_radio_online12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_radio_online12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_radio_online12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_radio_online12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_radio_online12.FormattingEnabled = True
        Me.cmb_radio_online12.Location = New System.Drawing.Point(1090, 379)
        Me.cmb_radio_online12.Name = "cmb_radio_online12"
        Me.cmb_radio_online12.Size = New System.Drawing.Size(153, 26)
        Me.cmb_radio_online12.TabIndex = 371
        '
        'cmb_music_mode12
        '
        Me.cmb_music_mode12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_music_mode12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_music_mode12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_music_mode12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_music_mode12.FormattingEnabled = True
        Me.cmb_music_mode12.Items.AddRange(New Object() {"off", "เปิดเพลง", "เปิดวิทยุ"})
        Me.cmb_music_mode12.Location = New System.Drawing.Point(1001, 379)
        Me.cmb_music_mode12.Name = "cmb_music_mode12"
        Me.cmb_music_mode12.Size = New System.Drawing.Size(84, 26)
        Me.cmb_music_mode12.TabIndex = 370
        '
        'btn_voices2_12
        '
        Me.btn_voices2_12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices2_12.Image = CType(resources.GetObject("btn_voices2_12.Image"), System.Drawing.Image)
        Me.btn_voices2_12.Location = New System.Drawing.Point(962, 382)
        Me.btn_voices2_12.Name = "btn_voices2_12"
        Me.btn_voices2_12.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices2_12.TabIndex = 369
        Me.btn_voices2_12.UseVisualStyleBackColor = True
        '
        'cmb_voices2_12
        '
        Me.cmb_voices2_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices2_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices2_12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices2_12.FormattingEnabled = True
        Me.cmb_voices2_12.Location = New System.Drawing.Point(729, 379)
        Me.cmb_voices2_12.Name = "cmb_voices2_12"
        Me.cmb_voices2_12.Size = New System.Drawing.Size(227, 26)
        Me.cmb_voices2_12.TabIndex = 368
        '
        'cmb_sound_time2_12
        '
        Me.cmb_sound_time2_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_sound_time2_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sound_time2_12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_sound_time2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_sound_time2_12.FormattingEnabled = True
        Me.cmb_sound_time2_12.Location = New System.Drawing.Point(594, 379)
        Me.cmb_sound_time2_12.Name = "cmb_sound_time2_12"
        Me.cmb_sound_time2_12.Size = New System.Drawing.Size(111, 26)
        Me.cmb_sound_time2_12.TabIndex = 367
        '
        'cmb_lang_loop12
        '
        Me.cmb_lang_loop12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_lang_loop12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_lang_loop12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_lang_loop12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_lang_loop12.FormattingEnabled = True
        Me.cmb_lang_loop12.Location = New System.Drawing.Point(537, 379)
        Me.cmb_lang_loop12.Name = "cmb_lang_loop12"
        Me.cmb_lang_loop12.Size = New System.Drawing.Size(52, 26)
        Me.cmb_lang_loop12.TabIndex = 366
        '
        'btn_voices12
        '
        Me.btn_voices12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices12.Image = CType(resources.GetObject("btn_voices12.Image"), System.Drawing.Image)
        Me.btn_voices12.Location = New System.Drawing.Point(495, 381)
        Me.btn_voices12.Name = "btn_voices12"
        Me.btn_voices12.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices12.TabIndex = 365
        Me.btn_voices12.UseVisualStyleBackColor = True
        '
        'cmb_voices12
        '
        Me.cmb_voices12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices12.FormattingEnabled = True
        Me.cmb_voices12.Location = New System.Drawing.Point(257, 379)
        Me.cmb_voices12.Name = "cmb_voices12"
        Me.cmb_voices12.Size = New System.Drawing.Size(232, 26)
        Me.cmb_voices12.TabIndex = 364
        '
        'cmb_m12
        '
        Me.cmb_m12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_m12.DropDownHeight = 100
        Me.cmb_m12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_m12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_m12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_m12.FormattingEnabled = True
        Me.cmb_m12.IntegralHeight = False
        Me.cmb_m12.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmb_m12.Location = New System.Drawing.Point(130, 378)
        Me.cmb_m12.Name = "cmb_m12"
        Me.cmb_m12.Size = New System.Drawing.Size(49, 26)
        Me.cmb_m12.TabIndex = 363
        '
        'cmb_h12
        '
        Me.cmb_h12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_h12.DropDownHeight = 100
        Me.cmb_h12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_h12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_h12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_h12.FormattingEnabled = True
        Me.cmb_h12.IntegralHeight = False
        Me.cmb_h12.Items.AddRange(New Object() {"off", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmb_h12.Location = New System.Drawing.Point(72, 378)
        Me.cmb_h12.Name = "cmb_h12"
        Me.cmb_h12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmb_h12.Size = New System.Drawing.Size(52, 26)
        Me.cmb_h12.TabIndex = 361
        '
        'chb_sound_time12
        '
        Me.chb_sound_time12.AutoSize = True
        Me.chb_sound_time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_sound_time12.Location = New System.Drawing.Point(211, 385)
        Me.chb_sound_time12.Name = "chb_sound_time12"
        Me.chb_sound_time12.Size = New System.Drawing.Size(15, 14)
        Me.chb_sound_time12.TabIndex = 360
        Me.chb_sound_time12.UseVisualStyleBackColor = True
        '
        'chb_oot12
        '
        Me.chb_oot12.AutoSize = True
        Me.chb_oot12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_oot12.Location = New System.Drawing.Point(186, 385)
        Me.chb_oot12.Name = "chb_oot12"
        Me.chb_oot12.Size = New System.Drawing.Size(15, 14)
        Me.chb_oot12.TabIndex = 359
        Me.chb_oot12.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label25.Location = New System.Drawing.Point(122, 379)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(12, 18)
        Me.Label25.TabIndex = 362
        Me.Label25.Text = ":"
        '
        'btn_play_sound11
        '
        Me.btn_play_sound11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_play_sound11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_play_sound11.Image = CType(resources.GetObject("btn_play_sound11.Image"), System.Drawing.Image)
        Me.btn_play_sound11.Location = New System.Drawing.Point(1244, 351)
        Me.btn_play_sound11.Name = "btn_play_sound11"
        Me.btn_play_sound11.Size = New System.Drawing.Size(22, 22)
        Me.btn_play_sound11.TabIndex = 358
        Me.btn_play_sound11.UseVisualStyleBackColor = True
        '
        'cmb_radio_online11
        '
        Me.cmb_radio_online11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_radio_online11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_radio_online11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_radio_online11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_radio_online11.FormattingEnabled = True
        Me.cmb_radio_online11.Location = New System.Drawing.Point(1090, 349)
        Me.cmb_radio_online11.Name = "cmb_radio_online11"
        Me.cmb_radio_online11.Size = New System.Drawing.Size(153, 26)
        Me.cmb_radio_online11.TabIndex = 357
        '
        'cmb_music_mode11
        '
        Me.cmb_music_mode11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_music_mode11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_music_mode11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_music_mode11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_music_mode11.FormattingEnabled = True
        Me.cmb_music_mode11.Items.AddRange(New Object() {"off", "เปิดเพลง", "เปิดวิทยุ"})
        Me.cmb_music_mode11.Location = New System.Drawing.Point(1001, 349)
        Me.cmb_music_mode11.Name = "cmb_music_mode11"
        Me.cmb_music_mode11.Size = New System.Drawing.Size(84, 26)
        Me.cmb_music_mode11.TabIndex = 356
        '
        'btn_voices2_11
        '
        Me.btn_voices2_11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices2_11.Image = CType(resources.GetObject("btn_voices2_11.Image"), System.Drawing.Image)
        Me.btn_voices2_11.Location = New System.Drawing.Point(962, 351)
        Me.btn_voices2_11.Name = "btn_voices2_11"
        Me.btn_voices2_11.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices2_11.TabIndex = 355
        Me.btn_voices2_11.UseVisualStyleBackColor = True
        '
        'cmb_voices2_11
        '
        Me.cmb_voices2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices2_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices2_11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices2_11.FormattingEnabled = True
        Me.cmb_voices2_11.Location = New System.Drawing.Point(729, 349)
        Me.cmb_voices2_11.Name = "cmb_voices2_11"
        Me.cmb_voices2_11.Size = New System.Drawing.Size(227, 26)
        Me.cmb_voices2_11.TabIndex = 354
        '
        'cmb_sound_time2_11
        '
        Me.cmb_sound_time2_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_sound_time2_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sound_time2_11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_sound_time2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_sound_time2_11.FormattingEnabled = True
        Me.cmb_sound_time2_11.Location = New System.Drawing.Point(594, 349)
        Me.cmb_sound_time2_11.Name = "cmb_sound_time2_11"
        Me.cmb_sound_time2_11.Size = New System.Drawing.Size(111, 26)
        Me.cmb_sound_time2_11.TabIndex = 353
        '
        'cmb_lang_loop11
        '
        Me.cmb_lang_loop11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_lang_loop11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_lang_loop11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_lang_loop11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_lang_loop11.FormattingEnabled = True
        Me.cmb_lang_loop11.Location = New System.Drawing.Point(537, 349)
        Me.cmb_lang_loop11.Name = "cmb_lang_loop11"
        Me.cmb_lang_loop11.Size = New System.Drawing.Size(52, 26)
        Me.cmb_lang_loop11.TabIndex = 352
        '
        'btn_voices11
        '
        Me.btn_voices11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices11.Image = CType(resources.GetObject("btn_voices11.Image"), System.Drawing.Image)
        Me.btn_voices11.Location = New System.Drawing.Point(495, 351)
        Me.btn_voices11.Name = "btn_voices11"
        Me.btn_voices11.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices11.TabIndex = 351
        Me.btn_voices11.UseVisualStyleBackColor = True
        '
        'cmb_voices11
        '
        Me.cmb_voices11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices11.FormattingEnabled = True
        Me.cmb_voices11.Location = New System.Drawing.Point(257, 349)
        Me.cmb_voices11.Name = "cmb_voices11"
        Me.cmb_voices11.Size = New System.Drawing.Size(232, 26)
        Me.cmb_voices11.TabIndex = 350
        '
        'cmb_m11
        '
        Me.cmb_m11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_m11.DropDownHeight = 100
        Me.cmb_m11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_m11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_m11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_m11.FormattingEnabled = True
        Me.cmb_m11.IntegralHeight = False
        Me.cmb_m11.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmb_m11.Location = New System.Drawing.Point(130, 348)
        Me.cmb_m11.Name = "cmb_m11"
        Me.cmb_m11.Size = New System.Drawing.Size(49, 26)
        Me.cmb_m11.TabIndex = 349
        '
        'cmb_h11
        '
        Me.cmb_h11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_h11.DropDownHeight = 100
        Me.cmb_h11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_h11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_h11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_h11.FormattingEnabled = True
        Me.cmb_h11.IntegralHeight = False
        Me.cmb_h11.Items.AddRange(New Object() {"off", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmb_h11.Location = New System.Drawing.Point(72, 348)
        Me.cmb_h11.Name = "cmb_h11"
        Me.cmb_h11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmb_h11.Size = New System.Drawing.Size(52, 26)
        Me.cmb_h11.TabIndex = 347
        '
        'chb_sound_time11
        '
        Me.chb_sound_time11.AutoSize = True
        Me.chb_sound_time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_sound_time11.Location = New System.Drawing.Point(211, 352)
        Me.chb_sound_time11.Name = "chb_sound_time11"
        Me.chb_sound_time11.Size = New System.Drawing.Size(15, 14)
        Me.chb_sound_time11.TabIndex = 346
        Me.chb_sound_time11.UseVisualStyleBackColor = True
        '
        'chb_oot11
        '
        Me.chb_oot11.AutoSize = True
        Me.chb_oot11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_oot11.Location = New System.Drawing.Point(186, 352)
        Me.chb_oot11.Name = "chb_oot11"
        Me.chb_oot11.Size = New System.Drawing.Size(15, 14)
        Me.chb_oot11.TabIndex = 345
        Me.chb_oot11.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label26.Location = New System.Drawing.Point(122, 349)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(12, 18)
        Me.Label26.TabIndex = 348
        Me.Label26.Text = ":"
        '
        'btn_play_sound10
        '
        Me.btn_play_sound10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_play_sound10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_play_sound10.Image = CType(resources.GetObject("btn_play_sound10.Image"), System.Drawing.Image)
        Me.btn_play_sound10.Location = New System.Drawing.Point(1244, 322)
        Me.btn_play_sound10.Name = "btn_play_sound10"
        Me.btn_play_sound10.Size = New System.Drawing.Size(22, 22)
        Me.btn_play_sound10.TabIndex = 344
        Me.btn_play_sound10.UseVisualStyleBackColor = True
        '
        'cmb_radio_online10
        '
        Me.cmb_radio_online10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_radio_online10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_radio_online10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_radio_online10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_radio_online10.FormattingEnabled = True
        Me.cmb_radio_online10.Location = New System.Drawing.Point(1090, 319)
        Me.cmb_radio_online10.Name = "cmb_radio_online10"
        Me.cmb_radio_online10.Size = New System.Drawing.Size(153, 26)
        Me.cmb_radio_online10.TabIndex = 343
        '
        'cmb_music_mode10
        '
        Me.cmb_music_mode10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_music_mode10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_music_mode10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_music_mode10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_music_mode10.FormattingEnabled = True
        Me.cmb_music_mode10.Items.AddRange(New Object() {"off", "เปิดเพลง", "เปิดวิทยุ"})
        Me.cmb_music_mode10.Location = New System.Drawing.Point(1001, 319)
        Me.cmb_music_mode10.Name = "cmb_music_mode10"
        Me.cmb_music_mode10.Size = New System.Drawing.Size(84, 26)
        Me.cmb_music_mode10.TabIndex = 342
        '
        'btn_voices2_10
        '
        Me.btn_voices2_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices2_10.Image = CType(resources.GetObject("btn_voices2_10.Image"), System.Drawing.Image)
        Me.btn_voices2_10.Location = New System.Drawing.Point(962, 322)
        Me.btn_voices2_10.Name = "btn_voices2_10"
        Me.btn_voices2_10.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices2_10.TabIndex = 341
        Me.btn_voices2_10.UseVisualStyleBackColor = True
        '
        'cmb_voices2_10
        '
        Me.cmb_voices2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices2_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices2_10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices2_10.FormattingEnabled = True
        Me.cmb_voices2_10.Location = New System.Drawing.Point(729, 319)
        Me.cmb_voices2_10.Name = "cmb_voices2_10"
        Me.cmb_voices2_10.Size = New System.Drawing.Size(227, 26)
        Me.cmb_voices2_10.TabIndex = 340
        '
        'cmb_sound_time2_10
        '
        Me.cmb_sound_time2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_sound_time2_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sound_time2_10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_sound_time2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_sound_time2_10.FormattingEnabled = True
        Me.cmb_sound_time2_10.Location = New System.Drawing.Point(594, 319)
        Me.cmb_sound_time2_10.Name = "cmb_sound_time2_10"
        Me.cmb_sound_time2_10.Size = New System.Drawing.Size(111, 26)
        Me.cmb_sound_time2_10.TabIndex = 339
        '
        'cmb_lang_loop10
        '
        Me.cmb_lang_loop10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_lang_loop10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_lang_loop10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_lang_loop10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_lang_loop10.FormattingEnabled = True
        Me.cmb_lang_loop10.Location = New System.Drawing.Point(537, 319)
        Me.cmb_lang_loop10.Name = "cmb_lang_loop10"
        Me.cmb_lang_loop10.Size = New System.Drawing.Size(52, 26)
        Me.cmb_lang_loop10.TabIndex = 338
        '
        'btn_voices10
        '
        Me.btn_voices10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices10.Image = CType(resources.GetObject("btn_voices10.Image"), System.Drawing.Image)
        Me.btn_voices10.Location = New System.Drawing.Point(495, 321)
        Me.btn_voices10.Name = "btn_voices10"
        Me.btn_voices10.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices10.TabIndex = 337
        Me.btn_voices10.UseVisualStyleBackColor = True
        '
        'cmb_voices10
        '
        Me.cmb_voices10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices10.FormattingEnabled = True
        Me.cmb_voices10.Location = New System.Drawing.Point(257, 319)
        Me.cmb_voices10.Name = "cmb_voices10"
        Me.cmb_voices10.Size = New System.Drawing.Size(232, 26)
        Me.cmb_voices10.TabIndex = 336
        '
        'cmb_m10
        '
        Me.cmb_m10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_m10.DropDownHeight = 100
        Me.cmb_m10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_m10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_m10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_m10.FormattingEnabled = True
        Me.cmb_m10.IntegralHeight = False
        Me.cmb_m10.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmb_m10.Location = New System.Drawing.Point(130, 318)
        Me.cmb_m10.Name = "cmb_m10"
        Me.cmb_m10.Size = New System.Drawing.Size(49, 26)
        Me.cmb_m10.TabIndex = 335
        '
        'cmb_h10
        '
        Me.cmb_h10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_h10.DropDownHeight = 100
        Me.cmb_h10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_h10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_h10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_h10.FormattingEnabled = True
        Me.cmb_h10.IntegralHeight = False
        Me.cmb_h10.Items.AddRange(New Object() {"off", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmb_h10.Location = New System.Drawing.Point(72, 318)
        Me.cmb_h10.Name = "cmb_h10"
        Me.cmb_h10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmb_h10.Size = New System.Drawing.Size(52, 26)
        Me.cmb_h10.TabIndex = 333
        '
        'chb_sound_time10
        '
        Me.chb_sound_time10.AutoSize = True
        Me.chb_sound_time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_sound_time10.Location = New System.Drawing.Point(211, 322)
        Me.chb_sound_time10.Name = "chb_sound_time10"
        Me.chb_sound_time10.Size = New System.Drawing.Size(15, 14)
        Me.chb_sound_time10.TabIndex = 332
        Me.chb_sound_time10.UseVisualStyleBackColor = True
        '
        'chb_oot10
        '
        Me.chb_oot10.AutoSize = True
        Me.chb_oot10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_oot10.Location = New System.Drawing.Point(186, 322)
        Me.chb_oot10.Name = "chb_oot10"
        Me.chb_oot10.Size = New System.Drawing.Size(15, 14)
        Me.chb_oot10.TabIndex = 331
        Me.chb_oot10.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label27.Location = New System.Drawing.Point(122, 319)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(12, 18)
        Me.Label27.TabIndex = 334
        Me.Label27.Text = ":"
        '
        'btn_play_sound9
        '
        Me.btn_play_sound9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_play_sound9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_play_sound9.Image = CType(resources.GetObject("btn_play_sound9.Image"), System.Drawing.Image)
        Me.btn_play_sound9.Location = New System.Drawing.Point(1244, 292)
        Me.btn_play_sound9.Name = "btn_play_sound9"
        Me.btn_play_sound9.Size = New System.Drawing.Size(22, 22)
        Me.btn_play_sound9.TabIndex = 330
        Me.btn_play_sound9.UseVisualStyleBackColor = True
        '
        'cmb_radio_online9
        '
        Me.cmb_radio_online9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_radio_online9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_radio_online9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_radio_online9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_radio_online9.FormattingEnabled = True
        Me.cmb_radio_online9.Location = New System.Drawing.Point(1090, 289)
        Me.cmb_radio_online9.Name = "cmb_radio_online9"
        Me.cmb_radio_online9.Size = New System.Drawing.Size(153, 26)
        Me.cmb_radio_online9.TabIndex = 329
        '
        'cmb_music_mode9
        '
        Me.cmb_music_mode9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_music_mode9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_music_mode9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_music_mode9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_music_mode9.FormattingEnabled = True
        Me.cmb_music_mode9.Items.AddRange(New Object() {"off", "เปิดเพลง", "เปิดวิทยุ"})
        Me.cmb_music_mode9.Location = New System.Drawing.Point(1001, 289)
        Me.cmb_music_mode9.Name = "cmb_music_mode9"
        Me.cmb_music_mode9.Size = New System.Drawing.Size(84, 26)
        Me.cmb_music_mode9.TabIndex = 328
        '
        'btn_voices2_9
        '
        Me.btn_voices2_9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices2_9.Image = CType(resources.GetObject("btn_voices2_9.Image"), System.Drawing.Image)
        Me.btn_voices2_9.Location = New System.Drawing.Point(962, 292)
        Me.btn_voices2_9.Name = "btn_voices2_9"
        Me.btn_voices2_9.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices2_9.TabIndex = 327
        Me.btn_voices2_9.UseVisualStyleBackColor = True
        '
        'cmb_voices2_9
        '
        Me.cmb_voices2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices2_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices2_9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices2_9.FormattingEnabled = True
        Me.cmb_voices2_9.Location = New System.Drawing.Point(729, 289)
        Me.cmb_voices2_9.Name = "cmb_voices2_9"
        Me.cmb_voices2_9.Size = New System.Drawing.Size(227, 26)
        Me.cmb_voices2_9.TabIndex = 326
        '
        'cmb_sound_time2_9
        '
        Me.cmb_sound_time2_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_sound_time2_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sound_time2_9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_sound_time2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_sound_time2_9.FormattingEnabled = True
        Me.cmb_sound_time2_9.Location = New System.Drawing.Point(594, 289)
        Me.cmb_sound_time2_9.Name = "cmb_sound_time2_9"
        Me.cmb_sound_time2_9.Size = New System.Drawing.Size(111, 26)
        Me.cmb_sound_time2_9.TabIndex = 325
        '
        'cmb_lang_loop9
        '
        Me.cmb_lang_loop9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_lang_loop9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_lang_loop9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_lang_loop9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_lang_loop9.FormattingEnabled = True
        Me.cmb_lang_loop9.Location = New System.Drawing.Point(537, 289)
        Me.cmb_lang_loop9.Name = "cmb_lang_loop9"
        Me.cmb_lang_loop9.Size = New System.Drawing.Size(52, 26)
        Me.cmb_lang_loop9.TabIndex = 324
        '
        'btn_voices9
        '
        Me.btn_voices9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices9.Image = CType(resources.GetObject("btn_voices9.Image"), System.Drawing.Image)
        Me.btn_voices9.Location = New System.Drawing.Point(495, 291)
        Me.btn_voices9.Name = "btn_voices9"
        Me.btn_voices9.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices9.TabIndex = 323
        Me.btn_voices9.UseVisualStyleBackColor = True
        '
        'cmb_voices9
        '
        Me.cmb_voices9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices9.FormattingEnabled = True
        Me.cmb_voices9.Location = New System.Drawing.Point(257, 289)
        Me.cmb_voices9.Name = "cmb_voices9"
        Me.cmb_voices9.Size = New System.Drawing.Size(232, 26)
        Me.cmb_voices9.TabIndex = 322
        '
        'cmb_m9
        '
        Me.cmb_m9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_m9.DropDownHeight = 100
        Me.cmb_m9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_m9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_m9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_m9.FormattingEnabled = True
        Me.cmb_m9.IntegralHeight = False
        Me.cmb_m9.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmb_m9.Location = New System.Drawing.Point(130, 288)
        Me.cmb_m9.Name = "cmb_m9"
        Me.cmb_m9.Size = New System.Drawing.Size(49, 26)
        Me.cmb_m9.TabIndex = 321
        '
        'cmb_h9
        '
        Me.cmb_h9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_h9.DropDownHeight = 100
        Me.cmb_h9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_h9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_h9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_h9.FormattingEnabled = True
        Me.cmb_h9.IntegralHeight = False
        Me.cmb_h9.Items.AddRange(New Object() {"off", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmb_h9.Location = New System.Drawing.Point(72, 288)
        Me.cmb_h9.Name = "cmb_h9"
        Me.cmb_h9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmb_h9.Size = New System.Drawing.Size(52, 26)
        Me.cmb_h9.TabIndex = 319
        '
        'chb_sound_time9
        '
        Me.chb_sound_time9.AutoSize = True
        Me.chb_sound_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_sound_time9.Location = New System.Drawing.Point(211, 292)
        Me.chb_sound_time9.Name = "chb_sound_time9"
        Me.chb_sound_time9.Size = New System.Drawing.Size(15, 14)
        Me.chb_sound_time9.TabIndex = 318
        Me.chb_sound_time9.UseVisualStyleBackColor = True
        '
        'chb_oot9
        '
        Me.chb_oot9.AutoSize = True
        Me.chb_oot9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_oot9.Location = New System.Drawing.Point(186, 292)
        Me.chb_oot9.Name = "chb_oot9"
        Me.chb_oot9.Size = New System.Drawing.Size(15, 14)
        Me.chb_oot9.TabIndex = 317
        Me.chb_oot9.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.Location = New System.Drawing.Point(122, 289)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(12, 18)
        Me.Label16.TabIndex = 320
        Me.Label16.Text = ":"
        '
        'btn_play_sound8
        '
        Me.btn_play_sound8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_play_sound8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_play_sound8.Image = CType(resources.GetObject("btn_play_sound8.Image"), System.Drawing.Image)
        Me.btn_play_sound8.Location = New System.Drawing.Point(1244, 261)
        Me.btn_play_sound8.Name = "btn_play_sound8"
        Me.btn_play_sound8.Size = New System.Drawing.Size(22, 22)
        Me.btn_play_sound8.TabIndex = 316
        Me.btn_play_sound8.UseVisualStyleBackColor = True
        '
        'cmb_radio_online8
        '
        Me.cmb_radio_online8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_radio_online8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_radio_online8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_radio_online8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_radio_online8.FormattingEnabled = True
        Me.cmb_radio_online8.Location = New System.Drawing.Point(1090, 259)
        Me.cmb_radio_online8.Name = "cmb_radio_online8"
        Me.cmb_radio_online8.Size = New System.Drawing.Size(153, 26)
        Me.cmb_radio_online8.TabIndex = 315
        '
        'cmb_music_mode8
        '
        Me.cmb_music_mode8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_music_mode8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_music_mode8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    End Sub
End Class

Partial Class frm_setting_bell
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializePeriods4To1()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_setting_bell))
        Me.cmb_m4.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmb_m4.Location = New System.Drawing.Point(130, 138)
        Me.cmb_m4.Name = "cmb_m4"
        Me.cmb_m4.Size = New System.Drawing.Size(49, 26)
        Me.cmb_m4.TabIndex = 251
        '
        'cmb_h4
        '
        Me.cmb_h4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_h4.DropDownHeight = 100
        Me.cmb_h4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_h4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_h4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_h4.FormattingEnabled = True
        Me.cmb_h4.IntegralHeight = False
        Me.cmb_h4.Items.AddRange(New Object() {"off", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmb_h4.Location = New System.Drawing.Point(72, 138)
        Me.cmb_h4.Name = "cmb_h4"
        Me.cmb_h4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmb_h4.Size = New System.Drawing.Size(52, 26)
        Me.cmb_h4.TabIndex = 249
        '
        'chb_sound_time4
        '
        Me.chb_sound_time4.AutoSize = True
        Me.chb_sound_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_sound_time4.Location = New System.Drawing.Point(211, 145)
        Me.chb_sound_time4.Name = "chb_sound_time4"
        Me.chb_sound_time4.Size = New System.Drawing.Size(15, 14)
        Me.chb_sound_time4.TabIndex = 248
        Me.chb_sound_time4.UseVisualStyleBackColor = True
        '
        'chb_oot4
        '
        Me.chb_oot4.AutoSize = True
        Me.chb_oot4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_oot4.Location = New System.Drawing.Point(186, 145)
        Me.chb_oot4.Name = "chb_oot4"
        Me.chb_oot4.Size = New System.Drawing.Size(15, 14)
        Me.chb_oot4.TabIndex = 247
        Me.chb_oot4.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.Location = New System.Drawing.Point(122, 139)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(12, 18)
        Me.Label15.TabIndex = 250
        Me.Label15.Text = ":"
        '
        'btn_play_sound3
        '
        Me.btn_play_sound3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_play_sound3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_play_sound3.Image = CType(resources.GetObject("btn_play_sound3.Image"), System.Drawing.Image)
        Me.btn_play_sound3.Location = New System.Drawing.Point(1244, 111)
        Me.btn_play_sound3.Name = "btn_play_sound3"
        Me.btn_play_sound3.Size = New System.Drawing.Size(22, 22)
        Me.btn_play_sound3.TabIndex = 246
        Me.btn_play_sound3.UseVisualStyleBackColor = True
        '
        'cmb_radio_online3
        '
        Me.cmb_radio_online3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_radio_online3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_radio_online3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_radio_online3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_radio_online3.FormattingEnabled = True
        Me.cmb_radio_online3.Location = New System.Drawing.Point(1090, 109)
        Me.cmb_radio_online3.Name = "cmb_radio_online3"
        Me.cmb_radio_online3.Size = New System.Drawing.Size(153, 26)
        Me.cmb_radio_online3.TabIndex = 245
        '
        'cmb_music_mode3
        '
        Me.cmb_music_mode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_music_mode3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_music_mode3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_music_mode3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_music_mode3.FormattingEnabled = True
        Me.cmb_music_mode3.Items.AddRange(New Object() {"off", "เปิดเพลง", "เปิดวิทยุ"})
        Me.cmb_music_mode3.Location = New System.Drawing.Point(1001, 109)
        Me.cmb_music_mode3.Name = "cmb_music_mode3"
        Me.cmb_music_mode3.Size = New System.Drawing.Size(84, 26)
        Me.cmb_music_mode3.TabIndex = 244
        '
        'btn_voices2_3
        '
        Me.btn_voices2_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices2_3.Image = CType(resources.GetObject("btn_voices2_3.Image"), System.Drawing.Image)
        Me.btn_voices2_3.Location = New System.Drawing.Point(962, 111)
        Me.btn_voices2_3.Name = "btn_voices2_3"
        Me.btn_voices2_3.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices2_3.TabIndex = 243
        Me.btn_voices2_3.UseVisualStyleBackColor = True
        '
        'cmb_voices2_3
        '
        Me.cmb_voices2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices2_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices2_3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices2_3.FormattingEnabled = True
        Me.cmb_voices2_3.Location = New System.Drawing.Point(729, 109)
        Me.cmb_voices2_3.Name = "cmb_voices2_3"
        Me.cmb_voices2_3.Size = New System.Drawing.Size(227, 26)
        Me.cmb_voices2_3.TabIndex = 242
        '
        'cmb_sound_time2_3
        '
        Me.cmb_sound_time2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_sound_time2_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sound_time2_3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_sound_time2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_sound_time2_3.FormattingEnabled = True
        Me.cmb_sound_time2_3.Location = New System.Drawing.Point(594, 109)
        Me.cmb_sound_time2_3.Name = "cmb_sound_time2_3"
        Me.cmb_sound_time2_3.Size = New System.Drawing.Size(111, 26)
        Me.cmb_sound_time2_3.TabIndex = 241
        '
        'cmb_lang_loop3
        '
        Me.cmb_lang_loop3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_lang_loop3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_lang_loop3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_lang_loop3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_lang_loop3.FormattingEnabled = True
        Me.cmb_lang_loop3.Location = New System.Drawing.Point(537, 109)
        Me.cmb_lang_loop3.Name = "cmb_lang_loop3"
        Me.cmb_lang_loop3.Size = New System.Drawing.Size(52, 26)
        Me.cmb_lang_loop3.TabIndex = 240
        '
        'btn_voices3
        '
        Me.btn_voices3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices3.Image = CType(resources.GetObject("btn_voices3.Image"), System.Drawing.Image)
        Me.btn_voices3.Location = New System.Drawing.Point(495, 111)
        Me.btn_voices3.Name = "btn_voices3"
        Me.btn_voices3.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices3.TabIndex = 239
        Me.btn_voices3.UseVisualStyleBackColor = True
        '
        'cmb_voices3
        '
        Me.cmb_voices3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices3.FormattingEnabled = True
        Me.cmb_voices3.Location = New System.Drawing.Point(257, 109)
        Me.cmb_voices3.Name = "cmb_voices3"
        Me.cmb_voices3.Size = New System.Drawing.Size(232, 26)
        Me.cmb_voices3.TabIndex = 238
        '
        'cmb_m3
        '
        Me.cmb_m3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_m3.DropDownHeight = 100
        Me.cmb_m3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_m3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_m3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_m3.FormattingEnabled = True
        Me.cmb_m3.IntegralHeight = False
        Me.cmb_m3.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmb_m3.Location = New System.Drawing.Point(130, 108)
        Me.cmb_m3.Name = "cmb_m3"
        Me.cmb_m3.Size = New System.Drawing.Size(49, 26)
        Me.cmb_m3.TabIndex = 237
        '
        'cmb_h3
        '
        Me.cmb_h3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_h3.DropDownHeight = 100
        Me.cmb_h3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_h3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_h3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_h3.FormattingEnabled = True
        Me.cmb_h3.IntegralHeight = False
        Me.cmb_h3.Items.AddRange(New Object() {"off", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmb_h3.Location = New System.Drawing.Point(72, 108)
        Me.cmb_h3.Name = "cmb_h3"
        Me.cmb_h3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmb_h3.Size = New System.Drawing.Size(52, 26)
        Me.cmb_h3.TabIndex = 235
        '
        'chb_sound_time3
        '
        Me.chb_sound_time3.AutoSize = True
        Me.chb_sound_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_sound_time3.Location = New System.Drawing.Point(211, 112)
        Me.chb_sound_time3.Name = "chb_sound_time3"
        Me.chb_sound_time3.Size = New System.Drawing.Size(15, 14)
        Me.chb_sound_time3.TabIndex = 234
        Me.chb_sound_time3.UseVisualStyleBackColor = True
        '
        'chb_oot3
        '
        Me.chb_oot3.AutoSize = True
        Me.chb_oot3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_oot3.Location = New System.Drawing.Point(186, 112)
        Me.chb_oot3.Name = "chb_oot3"
        Me.chb_oot3.Size = New System.Drawing.Size(15, 14)
        Me.chb_oot3.TabIndex = 233
        Me.chb_oot3.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(122, 109)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(12, 18)
        Me.Label6.TabIndex = 236
        Me.Label6.Text = ":"
        '
        'btn_play_sound2
        '
        Me.btn_play_sound2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_play_sound2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_play_sound2.Image = CType(resources.GetObject("btn_play_sound2.Image"), System.Drawing.Image)
        Me.btn_play_sound2.Location = New System.Drawing.Point(1244, 81)
        Me.btn_play_sound2.Name = "btn_play_sound2"
        Me.btn_play_sound2.Size = New System.Drawing.Size(22, 22)
        Me.btn_play_sound2.TabIndex = 232
        Me.btn_play_sound2.UseVisualStyleBackColor = True
        '
        'cmb_radio_online2
        '
        Me.cmb_radio_online2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_radio_online2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_radio_online2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_radio_online2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_radio_online2.FormattingEnabled = True
        Me.cmb_radio_online2.Location = New System.Drawing.Point(1090, 79)
        Me.cmb_radio_online2.Name = "cmb_radio_online2"
        Me.cmb_radio_online2.Size = New System.Drawing.Size(153, 26)
        Me.cmb_radio_online2.TabIndex = 231
        '
        'cmb_music_mode2
        '
        Me.cmb_music_mode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_music_mode2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_music_mode2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_music_mode2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_music_mode2.FormattingEnabled = True
        Me.cmb_music_mode2.Items.AddRange(New Object() {"off", "เปิดเพลง", "เปิดวิทยุ"})
        Me.cmb_music_mode2.Location = New System.Drawing.Point(1001, 79)
        Me.cmb_music_mode2.Name = "cmb_music_mode2"
        Me.cmb_music_mode2.Size = New System.Drawing.Size(84, 26)
        Me.cmb_music_mode2.TabIndex = 230
        '
        'btn_voices2_2
        '
        Me.btn_voices2_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices2_2.Image = CType(resources.GetObject("btn_voices2_2.Image"), System.Drawing.Image)
        Me.btn_voices2_2.Location = New System.Drawing.Point(962, 81)
        Me.btn_voices2_2.Name = "btn_voices2_2"
        Me.btn_voices2_2.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices2_2.TabIndex = 229
        Me.btn_voices2_2.UseVisualStyleBackColor = True
        '
        'cmb_voices2_2
        '
        Me.cmb_voices2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices2_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices2_2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices2_2.FormattingEnabled = True
        Me.cmb_voices2_2.Location = New System.Drawing.Point(729, 79)
        Me.cmb_voices2_2.Name = "cmb_voices2_2"
        Me.cmb_voices2_2.Size = New System.Drawing.Size(227, 26)
        Me.cmb_voices2_2.TabIndex = 228
        '
        'cmb_sound_time2_2
        '
        Me.cmb_sound_time2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_sound_time2_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sound_time2_2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_sound_time2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_sound_time2_2.FormattingEnabled = True
        Me.cmb_sound_time2_2.Location = New System.Drawing.Point(594, 79)
        Me.cmb_sound_time2_2.Name = "cmb_sound_time2_2"
        Me.cmb_sound_time2_2.Size = New System.Drawing.Size(111, 26)
        Me.cmb_sound_time2_2.TabIndex = 227
        '
        'cmb_lang_loop2
        '
        Me.cmb_lang_loop2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_lang_loop2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_lang_loop2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_lang_loop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_lang_loop2.FormattingEnabled = True
        Me.cmb_lang_loop2.Location = New System.Drawing.Point(537, 79)
        Me.cmb_lang_loop2.Name = "cmb_lang_loop2"
        Me.cmb_lang_loop2.Size = New System.Drawing.Size(52, 26)
        Me.cmb_lang_loop2.TabIndex = 226
        '
        'btn_voices2
        '
        Me.btn_voices2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices2.Image = CType(resources.GetObject("btn_voices2.Image"), System.Drawing.Image)
        Me.btn_voices2.Location = New System.Drawing.Point(495, 81)
        Me.btn_voices2.Name = "btn_voices2"
        Me.btn_voices2.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices2.TabIndex = 225
        Me.btn_voices2.UseVisualStyleBackColor = True
        '
        'cmb_voices2
        '
        Me.cmb_voices2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices2.FormattingEnabled = True
        Me.cmb_voices2.Location = New System.Drawing.Point(257, 79)
        Me.cmb_voices2.Name = "cmb_voices2"
        Me.cmb_voices2.Size = New System.Drawing.Size(232, 26)
        Me.cmb_voices2.TabIndex = 224
        '
        'cmb_m2
        '
        Me.cmb_m2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_m2.DropDownHeight = 100
        Me.cmb_m2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_m2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_m2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_m2.FormattingEnabled = True
        Me.cmb_m2.IntegralHeight = False
        Me.cmb_m2.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmb_m2.Location = New System.Drawing.Point(130, 78)
        Me.cmb_m2.Name = "cmb_m2"
        Me.cmb_m2.Size = New System.Drawing.Size(49, 26)
        Me.cmb_m2.TabIndex = 223
        '
        'cmb_h2
        '
        Me.cmb_h2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_h2.DropDownHeight = 100
        Me.cmb_h2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_h2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_h2.FormattingEnabled = True
        Me.cmb_h2.IntegralHeight = False
        Me.cmb_h2.Items.AddRange(New Object() {"off", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmb_h2.Location = New System.Drawing.Point(72, 78)
        Me.cmb_h2.Name = "cmb_h2"
        Me.cmb_h2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmb_h2.Size = New System.Drawing.Size(52, 26)
        Me.cmb_h2.TabIndex = 221
        '
        'chb_sound_time2
        '
        Me.chb_sound_time2.AutoSize = True
        Me.chb_sound_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_sound_time2.Location = New System.Drawing.Point(211, 84)
        Me.chb_sound_time2.Name = "chb_sound_time2"
        Me.chb_sound_time2.Size = New System.Drawing.Size(15, 14)
        Me.chb_sound_time2.TabIndex = 220
        Me.chb_sound_time2.UseVisualStyleBackColor = True
        '
        'chb_oot2
        '
        Me.chb_oot2.AutoSize = True
        Me.chb_oot2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_oot2.Location = New System.Drawing.Point(186, 84)
        Me.chb_oot2.Name = "chb_oot2"
        Me.chb_oot2.Size = New System.Drawing.Size(15, 14)
        Me.chb_oot2.TabIndex = 219
        Me.chb_oot2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(122, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(12, 18)
        Me.Label5.TabIndex = 222
        Me.Label5.Text = ":"
        '
        'btn_play_sound1
        '
        Me.btn_play_sound1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_play_sound1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_play_sound1.Image = CType(resources.GetObject("btn_play_sound1.Image"), System.Drawing.Image)
        Me.btn_play_sound1.Location = New System.Drawing.Point(1244, 51)
        Me.btn_play_sound1.Name = "btn_play_sound1"
        Me.btn_play_sound1.Size = New System.Drawing.Size(22, 22)
        Me.btn_play_sound1.TabIndex = 218
        Me.btn_play_sound1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(995, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(118, 20)
        Me.Label9.TabIndex = 217
        Me.Label9.Text = "เพลง/วิทยุออนไลน์"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmb_radio_online1
        '
        Me.cmb_radio_online1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_radio_online1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_radio_online1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_radio_online1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_radio_online1.FormattingEnabled = True
        Me.cmb_radio_online1.Location = New System.Drawing.Point(1090, 49)
        Me.cmb_radio_online1.Name = "cmb_radio_online1"
        Me.cmb_radio_online1.Size = New System.Drawing.Size(153, 26)
        Me.cmb_radio_online1.TabIndex = 216
        '
        'cmb_music_mode1
        '
        Me.cmb_music_mode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_music_mode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_music_mode1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_music_mode1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_music_mode1.FormattingEnabled = True
        Me.cmb_music_mode1.Items.AddRange(New Object() {"off", "เปิดเพลง", "เปิดวิทยุ"})
        Me.cmb_music_mode1.Location = New System.Drawing.Point(1001, 49)
        Me.cmb_music_mode1.Name = "cmb_music_mode1"
        Me.cmb_music_mode1.Size = New System.Drawing.Size(84, 26)
        Me.cmb_music_mode1.TabIndex = 215
        '
        'btn_voices2_1
        '
        Me.btn_voices2_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices2_1.Image = CType(resources.GetObject("btn_voices2_1.Image"), System.Drawing.Image)
        Me.btn_voices2_1.Location = New System.Drawing.Point(962, 51)
        Me.btn_voices2_1.Name = "btn_voices2_1"
        Me.btn_voices2_1.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices2_1.TabIndex = 214
        Me.btn_voices2_1.UseVisualStyleBackColor = True
        '
        'cmb_voices2_1
        '
        Me.cmb_voices2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices2_1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices2_1.FormattingEnabled = True
        Me.cmb_voices2_1.Location = New System.Drawing.Point(729, 49)
        Me.cmb_voices2_1.Name = "cmb_voices2_1"
        Me.cmb_voices2_1.Size = New System.Drawing.Size(227, 26)
        Me.cmb_voices2_1.TabIndex = 213
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(701, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 20)
        Me.Label4.TabIndex = 212
        Me.Label4.Text = "เสียงต่อท้าย2"
        '
        'cmb_sound_time2_1
        '
        Me.cmb_sound_time2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_sound_time2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sound_time2_1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_sound_time2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_sound_time2_1.FormattingEnabled = True
        Me.cmb_sound_time2_1.Location = New System.Drawing.Point(594, 49)
        Me.cmb_sound_time2_1.Name = "cmb_sound_time2_1"
        Me.cmb_sound_time2_1.Size = New System.Drawing.Size(111, 26)
        Me.cmb_sound_time2_1.TabIndex = 211
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(532, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 20)
        Me.Label3.TabIndex = 210
        Me.Label3.Text = "ทวนเสียง"
        '
        'cmb_lang_loop1
        '
        Me.cmb_lang_loop1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_lang_loop1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_lang_loop1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_lang_loop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_lang_loop1.FormattingEnabled = True
        Me.cmb_lang_loop1.Location = New System.Drawing.Point(537, 49)
        Me.cmb_lang_loop1.Name = "cmb_lang_loop1"
        Me.cmb_lang_loop1.Size = New System.Drawing.Size(52, 26)
        Me.cmb_lang_loop1.TabIndex = 209
        '
        'btn_voices1
        '
        Me.btn_voices1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices1.Image = CType(resources.GetObject("btn_voices1.Image"), System.Drawing.Image)
        Me.btn_voices1.Location = New System.Drawing.Point(495, 51)
        Me.btn_voices1.Name = "btn_voices1"
        Me.btn_voices1.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices1.TabIndex = 208
        Me.btn_voices1.UseVisualStyleBackColor = True
        '
        'cmb_voices1
        '
        Me.cmb_voices1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices1.FormattingEnabled = True
        Me.cmb_voices1.Location = New System.Drawing.Point(257, 49)
        Me.cmb_voices1.Name = "cmb_voices1"
        Me.cmb_voices1.Size = New System.Drawing.Size(232, 26)
        Me.cmb_voices1.TabIndex = 207
        '
        'cmb_m1
        '
        Me.cmb_m1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_m1.DropDownHeight = 100
        Me.cmb_m1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_m1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_m1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_m1.FormattingEnabled = True
        Me.cmb_m1.IntegralHeight = False
        Me.cmb_m1.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmb_m1.Location = New System.Drawing.Point(130, 48)
        Me.cmb_m1.Name = "cmb_m1"
        Me.cmb_m1.Size = New System.Drawing.Size(49, 26)
        Me.cmb_m1.TabIndex = 206
        '
        'cmb_h1
        '
        Me.cmb_h1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_h1.DropDownHeight = 100
        Me.cmb_h1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_h1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_h1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_h1.FormattingEnabled = True
        Me.cmb_h1.IntegralHeight = False
        Me.cmb_h1.Items.AddRange(New Object() {"off", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmb_h1.Location = New System.Drawing.Point(72, 48)
        Me.cmb_h1.Name = "cmb_h1"
        Me.cmb_h1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmb_h1.Size = New System.Drawing.Size(52, 26)
        Me.cmb_h1.TabIndex = 204
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(69, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 20)
        Me.Label13.TabIndex = 203
        Me.Label13.Text = "นาฬิกา"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(229, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 20)
        Me.Label12.TabIndex = 202
        Me.Label12.Text = "เสียงต่อท้าย"
        '
        'chb_sound_time1
        '
        Me.chb_sound_time1.AutoSize = True
        Me.chb_sound_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_sound_time1.Location = New System.Drawing.Point(211, 54)
        Me.chb_sound_time1.Name = "chb_sound_time1"
        Me.chb_sound_time1.Size = New System.Drawing.Size(15, 14)
        Me.chb_sound_time1.TabIndex = 201
        Me.chb_sound_time1.UseVisualStyleBackColor = True
        '
        'chb_oot1
        '
        Me.chb_oot1.AutoSize = True
        Me.chb_oot1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_oot1.Location = New System.Drawing.Point(186, 54)
        Me.chb_oot1.Name = "chb_oot1"
        Me.chb_oot1.Size = New System.Drawing.Size(15, 14)
        Me.chb_oot1.TabIndex = 198
        Me.chb_oot1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.Location = New System.Drawing.Point(107, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(12, 18)
        Me.Label14.TabIndex = 205
        Me.Label14.Text = ":"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label37.Location = New System.Drawing.Point(122, 51)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(12, 18)
        Me.Label37.TabIndex = 558
        Me.Label37.Text = ":"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(584, 709)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 13)
        Me.Label23.TabIndex = 560
        Me.Label23.Text = "Label23"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(481, 706)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 13)
        Me.Label22.TabIndex = 559
        Me.Label22.Text = "Label22"
        '
        'btn_cal
        '
        Me.btn_cal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_cal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cal.Image = CType(resources.GetObject("btn_cal.Image"), System.Drawing.Image)
        Me.btn_cal.Location = New System.Drawing.Point(1205, 501)
        Me.btn_cal.Name = "btn_cal"
        Me.btn_cal.Size = New System.Drawing.Size(80, 60)
        Me.btn_cal.TabIndex = 546
        Me.btn_cal.Text = "ยกเลิก"
        Me.btn_cal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_cal.UseVisualStyleBackColor = True
        '
        'btn_save
        '
        Me.btn_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_save.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_save.Image = CType(resources.GetObject("btn_save.Image"), System.Drawing.Image)
        Me.btn_save.Location = New System.Drawing.Point(1121, 501)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(80, 60)
        Me.btn_save.TabIndex = 545
        Me.btn_save.Text = "บันทึก"
        Me.btn_save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'btn_edit
        '
        Me.btn_edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_edit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit.Image = CType(resources.GetObject("btn_edit.Image"), System.Drawing.Image)
        Me.btn_edit.Location = New System.Drawing.Point(1037, 501)
        Me.btn_edit.Name = "btn_edit"
        Me.btn_edit.Size = New System.Drawing.Size(80, 60)
        Me.btn_edit.TabIndex = 544
        Me.btn_edit.Text = "แก้ไข"
        Me.btn_edit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_edit.UseVisualStyleBackColor = True
        '
        'lbl_day_en
        '
        Me.lbl_day_en.AutoSize = True
        Me.lbl_day_en.Location = New System.Drawing.Point(751, 709)
        Me.lbl_day_en.Name = "lbl_day_en"
        Me.lbl_day_en.Size = New System.Drawing.Size(58, 13)
        Me.lbl_day_en.TabIndex = 216
        Me.lbl_day_en.Text = "lbl_day_en"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(294, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 562
        Me.Label10.Text = "Label10"
        Me.Label10.Visible = False
        '
        'btn_stop
        '
        Me.btn_stop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_stop.Image = CType(resources.GetObject("btn_stop.Image"), System.Drawing.Image)
        Me.btn_stop.Location = New System.Drawing.Point(9, 504)
        Me.btn_stop.Name = "btn_stop"
        Me.btn_stop.Size = New System.Drawing.Size(73, 59)
        Me.btn_stop.TabIndex = 587
        Me.btn_stop.UseVisualStyleBackColor = True
        '
        'AxVLCPlugin21
        '
        Me.AxVLCPlugin21.Enabled = True
        Me.AxVLCPlugin21.Location = New System.Drawing.Point(421, 673)
        Me.AxVLCPlugin21.Name = "AxVLCPlugin21"
        Me.AxVLCPlugin21.OcxState = CType(resources.GetObject("AxVLCPlugin21.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxVLCPlugin21.Size = New System.Drawing.Size(48, 39)
        Me.AxVLCPlugin21.TabIndex = 588
        '
        'frm_setting_bell
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1297, 568)
        Me.Controls.Add(Me.AxVLCPlugin21)
        Me.Controls.Add(Me.btn_stop)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lbl_day_copy)
        Me.Controls.Add(Me.lbl_day_en)
        Me.Controls.Add(Me.btn_cal)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.btn_edit)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_setting_bell"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxVLCPlugin21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

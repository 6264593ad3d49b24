Partial Class frm_setting_bell
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializePeriods8To4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_setting_bell))
        Me.cmb_music_mode8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_music_mode8.FormattingEnabled = True
        Me.cmb_music_mode8.Items.AddRange(New Object() {"off", "เปิดเพลง", "เปิดวิทยุ"})
        Me.cmb_music_mode8.Location = New System.Drawing.Point(1001, 259)
        Me.cmb_music_mode8.Name = "cmb_music_mode8"
        Me.cmb_music_mode8.Size = New System.Drawing.Size(84, 26)
        Me.cmb_music_mode8.TabIndex = 314
        '
        'btn_voices2_8
        '
        Me.btn_voices2_8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices2_8.Image = CType(resources.GetObject("btn_voices2_8.Image"), System.Drawing.Image)
        Me.btn_voices2_8.Location = New System.Drawing.Point(962, 261)
        Me.btn_voices2_8.Name = "btn_voices2_8"
        Me.btn_voices2_8.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices2_8.TabIndex = 313
        Me.btn_voices2_8.UseVisualStyleBackColor = True
        '
        'cmb_voices2_8
        '
        Me.cmb_voices2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices2_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices2_8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices2_8.FormattingEnabled = True
        Me.cmb_voices2_8.Location = New System.Drawing.Point(729, 259)
        Me.cmb_voices2_8.Name = "cmb_voices2_8"
        Me.cmb_voices2_8.Size = New System.Drawing.Size(227, 26)
        Me.cmb_voices2_8.TabIndex = 312
        '
        'cmb_sound_time2_8
        '
        Me.cmb_sound_time2_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_sound_time2_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sound_time2_8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_sound_time2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_sound_time2_8.FormattingEnabled = True
        Me.cmb_sound_time2_8.Location = New System.Drawing.Point(594, 259)
        Me.cmb_sound_time2_8.Name = "cmb_sound_time2_8"
        Me.cmb_sound_time2_8.Size = New System.Drawing.Size(111, 26)
        Me.cmb_sound_time2_8.TabIndex = 311
        '
        'cmb_lang_loop8
        '
        Me.cmb_lang_loop8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_lang_loop8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_lang_loop8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_lang_loop8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_lang_loop8.FormattingEnabled = True
        Me.cmb_lang_loop8.Location = New System.Drawing.Point(537, 259)
        Me.cmb_lang_loop8.Name = "cmb_lang_loop8"
        Me.cmb_lang_loop8.Size = New System.Drawing.Size(52, 26)
        Me.cmb_lang_loop8.TabIndex = 310
        '
        'btn_voices8
        '
        Me.btn_voices8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices8.Image = CType(resources.GetObject("btn_voices8.Image"), System.Drawing.Image)
        Me.btn_voices8.Location = New System.Drawing.Point(495, 261)
        Me.btn_voices8.Name = "btn_voices8"
        Me.btn_voices8.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices8.TabIndex = 309
        Me.btn_voices8.UseVisualStyleBackColor = True
        '
        'cmb_voices8
        '
        Me.cmb_voices8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices8.FormattingEnabled = True
        Me.cmb_voices8.Location = New System.Drawing.Point(257, 259)
        Me.cmb_voices8.Name = "cmb_voices8"
        Me.cmb_voices8.Size = New System.Drawing.Size(232, 26)
        Me.cmb_voices8.TabIndex = 308
        '
        'cmb_m8
        '
        Me.cmb_m8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_m8.DropDownHeight = 100
        Me.cmb_m8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_m8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_m8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_m8.FormattingEnabled = True
        Me.cmb_m8.IntegralHeight = False
        Me.cmb_m8.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmb_m8.Location = New System.Drawing.Point(130, 258)
        Me.cmb_m8.Name = "cmb_m8"
        Me.cmb_m8.Size = New System.Drawing.Size(49, 26)
        Me.cmb_m8.TabIndex = 307
        '
        'cmb_h8
        '
        Me.cmb_h8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_h8.DropDownHeight = 100
        Me.cmb_h8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_h8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_h8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_h8.FormattingEnabled = True
        Me.cmb_h8.IntegralHeight = False
        Me.cmb_h8.Items.AddRange(New Object() {"off", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmb_h8.Location = New System.Drawing.Point(72, 258)
        Me.cmb_h8.Name = "cmb_h8"
        Me.cmb_h8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmb_h8.Size = New System.Drawing.Size(52, 26)
        Me.cmb_h8.TabIndex = 305
        '
        'chb_sound_time8
        '
        Me.chb_sound_time8.AutoSize = True
        Me.chb_sound_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_sound_time8.Location = New System.Drawing.Point(211, 264)
        Me.chb_sound_time8.Name = "chb_sound_time8"
        Me.chb_sound_time8.Size = New System.Drawing.Size(15, 14)
        Me.chb_sound_time8.TabIndex = 304
        Me.chb_sound_time8.UseVisualStyleBackColor = True
        '
        'chb_oot8
        '
        Me.chb_oot8.AutoSize = True
        Me.chb_oot8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_oot8.Location = New System.Drawing.Point(186, 264)
        Me.chb_oot8.Name = "chb_oot8"
        Me.chb_oot8.Size = New System.Drawing.Size(15, 14)
        Me.chb_oot8.TabIndex = 303
        Me.chb_oot8.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label17.Location = New System.Drawing.Point(122, 259)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(12, 18)
        Me.Label17.TabIndex = 306
        Me.Label17.Text = ":"
        '
        'btn_play_sound7
        '
        Me.btn_play_sound7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_play_sound7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_play_sound7.Image = CType(resources.GetObject("btn_play_sound7.Image"), System.Drawing.Image)
        Me.btn_play_sound7.Location = New System.Drawing.Point(1244, 231)
        Me.btn_play_sound7.Name = "btn_play_sound7"
        Me.btn_play_sound7.Size = New System.Drawing.Size(22, 22)
        Me.btn_play_sound7.TabIndex = 302
        Me.btn_play_sound7.UseVisualStyleBackColor = True
        '
        'cmb_radio_online7
        '
        Me.cmb_radio_online7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_radio_online7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_radio_online7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_radio_online7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_radio_online7.FormattingEnabled = True
        Me.cmb_radio_online7.Location = New System.Drawing.Point(1090, 229)
        Me.cmb_radio_online7.Name = "cmb_radio_online7"
        Me.cmb_radio_online7.Size = New System.Drawing.Size(153, 26)
        Me.cmb_radio_online7.TabIndex = 301
        '
        'cmb_music_mode7
        '
        Me.cmb_music_mode7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_music_mode7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_music_mode7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_music_mode7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_music_mode7.FormattingEnabled = True
        Me.cmb_music_mode7.Items.AddRange(New Object() {"off", "เปิดเพลง", "เปิดวิทยุ"})
        Me.cmb_music_mode7.Location = New System.Drawing.Point(1001, 229)
        Me.cmb_music_mode7.Name = "cmb_music_mode7"
        Me.cmb_music_mode7.Size = New System.Drawing.Size(84, 26)
        Me.cmb_music_mode7.TabIndex = 300
        '
        'btn_voices2_7
        '
        Me.btn_voices2_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices2_7.Image = CType(resources.GetObject("btn_voices2_7.Image"), System.Drawing.Image)
        Me.btn_voices2_7.Location = New System.Drawing.Point(962, 231)
        Me.btn_voices2_7.Name = "btn_voices2_7"
        Me.btn_voices2_7.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices2_7.TabIndex = 299
        Me.btn_voices2_7.UseVisualStyleBackColor = True
        '
        'cmb_voices2_7
        '
        Me.cmb_voices2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices2_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices2_7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices2_7.FormattingEnabled = True
        Me.cmb_voices2_7.Location = New System.Drawing.Point(729, 229)
        Me.cmb_voices2_7.Name = "cmb_voices2_7"
        Me.cmb_voices2_7.Size = New System.Drawing.Size(227, 26)
        Me.cmb_voices2_7.TabIndex = 298
        '
        'cmb_sound_time2_7
        '
        Me.cmb_sound_time2_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_sound_time2_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sound_time2_7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_sound_time2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_sound_time2_7.FormattingEnabled = True
        Me.cmb_sound_time2_7.Location = New System.Drawing.Point(594, 229)
        Me.cmb_sound_time2_7.Name = "cmb_sound_time2_7"
        Me.cmb_sound_time2_7.Size = New System.Drawing.Size(111, 26)
        Me.cmb_sound_time2_7.TabIndex = 297
        '
        'cmb_lang_loop7
        '
        Me.cmb_lang_loop7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_lang_loop7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_lang_loop7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_lang_loop7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_lang_loop7.FormattingEnabled = True
        Me.cmb_lang_loop7.Location = New System.Drawing.Point(537, 229)
        Me.cmb_lang_loop7.Name = "cmb_lang_loop7"
        Me.cmb_lang_loop7.Size = New System.Drawing.Size(52, 26)
        Me.cmb_lang_loop7.TabIndex = 296
        '
        'btn_voices7
        '
        Me.btn_voices7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices7.Image = CType(resources.GetObject("btn_voices7.Image"), System.Drawing.Image)
        Me.btn_voices7.Location = New System.Drawing.Point(495, 231)
        Me.btn_voices7.Name = "btn_voices7"
        Me.btn_voices7.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices7.TabIndex = 295
        Me.btn_voices7.UseVisualStyleBackColor = True
        '
        'cmb_voices7
        '
        Me.cmb_voices7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices7.FormattingEnabled = True
        Me.cmb_voices7.Location = New System.Drawing.Point(257, 229)
        Me.cmb_voices7.Name = "cmb_voices7"
        Me.cmb_voices7.Size = New System.Drawing.Size(232, 26)
        Me.cmb_voices7.TabIndex = 294
        '
        'cmb_m7
        '
        Me.cmb_m7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_m7.DropDownHeight = 100
        Me.cmb_m7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_m7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_m7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_m7.FormattingEnabled = True
        Me.cmb_m7.IntegralHeight = False
        Me.cmb_m7.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmb_m7.Location = New System.Drawing.Point(130, 228)
        Me.cmb_m7.Name = "cmb_m7"
        Me.cmb_m7.Size = New System.Drawing.Size(49, 26)
        Me.cmb_m7.TabIndex = 293
        '
        'cmb_h7
        '
        Me.cmb_h7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_h7.DropDownHeight = 100
        Me.cmb_h7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_h7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_h7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_h7.FormattingEnabled = True
        Me.cmb_h7.IntegralHeight = False
        Me.cmb_h7.Items.AddRange(New Object() {"off", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmb_h7.Location = New System.Drawing.Point(72, 228)
        Me.cmb_h7.Name = "cmb_h7"
        Me.cmb_h7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmb_h7.Size = New System.Drawing.Size(52, 26)
        Me.cmb_h7.TabIndex = 291
        '
        'chb_sound_time7
        '
        Me.chb_sound_time7.AutoSize = True
        Me.chb_sound_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_sound_time7.Location = New System.Drawing.Point(211, 234)
        Me.chb_sound_time7.Name = "chb_sound_time7"
        Me.chb_sound_time7.Size = New System.Drawing.Size(15, 14)
        Me.chb_sound_time7.TabIndex = 290
        Me.chb_sound_time7.UseVisualStyleBackColor = True
        '
        'chb_oot7
        '
        Me.chb_oot7.AutoSize = True
        Me.chb_oot7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_oot7.Location = New System.Drawing.Point(186, 234)
        Me.chb_oot7.Name = "chb_oot7"
        Me.chb_oot7.Size = New System.Drawing.Size(15, 14)
        Me.chb_oot7.TabIndex = 289
        Me.chb_oot7.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.Location = New System.Drawing.Point(122, 229)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(12, 18)
        Me.Label18.TabIndex = 292
        Me.Label18.Text = ":"
        '
        'btn_play_sound6
        '
        Me.btn_play_sound6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_play_sound6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_play_sound6.Image = CType(resources.GetObject("btn_play_sound6.Image"), System.Drawing.Image)
        Me.btn_play_sound6.Location = New System.Drawing.Point(1244, 201)
        Me.btn_play_sound6.Name = "btn_play_sound6"
        Me.btn_play_sound6.Size = New System.Drawing.Size(22, 22)
        Me.btn_play_sound6.TabIndex = 288
        Me.btn_play_sound6.UseVisualStyleBackColor = True
        '
        'cmb_radio_online6
        '
        Me.cmb_radio_online6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_radio_online6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_radio_online6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_radio_online6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_radio_online6.FormattingEnabled = True
        Me.cmb_radio_online6.Location = New System.Drawing.Point(1090, 199)
        Me.cmb_radio_online6.Name = "cmb_radio_online6"
        Me.cmb_radio_online6.Size = New System.Drawing.Size(153, 26)
        Me.cmb_radio_online6.TabIndex = 287
        '
        'cmb_music_mode6
        '
        Me.cmb_music_mode6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_music_mode6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_music_mode6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_music_mode6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_music_mode6.FormattingEnabled = True
        Me.cmb_music_mode6.Items.AddRange(New Object() {"off", "เปิดเพลง", "เปิดวิทยุ"})
        Me.cmb_music_mode6.Location = New System.Drawing.Point(1001, 199)
        Me.cmb_music_mode6.Name = "cmb_music_mode6"
        Me.cmb_music_mode6.Size = New System.Drawing.Size(84, 26)
        Me.cmb_music_mode6.TabIndex = 286
        '
        'btn_voices2_6
        '
        Me.btn_voices2_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices2_6.Image = CType(resources.GetObject("btn_voices2_6.Image"), System.Drawing.Image)
        Me.btn_voices2_6.Location = New System.Drawing.Point(962, 201)
        Me.btn_voices2_6.Name = "btn_voices2_6"
        Me.btn_voices2_6.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices2_6.TabIndex = 285
        Me.btn_voices2_6.UseVisualStyleBackColor = True
        '
        'cmb_voices2_6
        '
        Me.cmb_voices2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices2_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices2_6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices2_6.FormattingEnabled = True
        Me.cmb_voices2_6.Location = New System.Drawing.Point(729, 199)
        Me.cmb_voices2_6.Name = "cmb_voices2_6"
        Me.cmb_voices2_6.Size = New System.Drawing.Size(227, 26)
        Me.cmb_voices2_6.TabIndex = 284
        '
        'cmb_sound_time2_6
        '
        Me.cmb_sound_time2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_sound_time2_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sound_time2_6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_sound_time2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_sound_time2_6.FormattingEnabled = True
        Me.cmb_sound_time2_6.Location = New System.Drawing.Point(594, 199)
        Me.cmb_sound_time2_6.Name = "cmb_sound_time2_6"
        Me.cmb_sound_time2_6.Size = New System.Drawing.Size(111, 26)
        Me.cmb_sound_time2_6.TabIndex = 283
        '
        'cmb_lang_loop6
        '
        Me.cmb_lang_loop6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_lang_loop6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_lang_loop6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_lang_loop6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_lang_loop6.FormattingEnabled = True
        Me.cmb_lang_loop6.Location = New System.Drawing.Point(537, 199)
        Me.cmb_lang_loop6.Name = "cmb_lang_loop6"
        Me.cmb_lang_loop6.Size = New System.Drawing.Size(52, 26)
        Me.cmb_lang_loop6.TabIndex = 282
        '
        'btn_voices6
        '
        Me.btn_voices6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices6.Image = CType(resources.GetObject("btn_voices6.Image"), System.Drawing.Image)
        Me.btn_voices6.Location = New System.Drawing.Point(495, 201)
        Me.btn_voices6.Name = "btn_voices6"
        Me.btn_voices6.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices6.TabIndex = 281
        Me.btn_voices6.UseVisualStyleBackColor = True
        '
        'cmb_voices6
        '
        Me.cmb_voices6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices6.FormattingEnabled = True
        Me.cmb_voices6.Location = New System.Drawing.Point(257, 199)
        Me.cmb_voices6.Name = "cmb_voices6"
        Me.cmb_voices6.Size = New System.Drawing.Size(232, 26)
        Me.cmb_voices6.TabIndex = 280
        '
        'cmb_m6
        '
        Me.cmb_m6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_m6.DropDownHeight = 100
        Me.cmb_m6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_m6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_m6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_m6.FormattingEnabled = True
        Me.cmb_m6.IntegralHeight = False
        Me.cmb_m6.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmb_m6.Location = New System.Drawing.Point(130, 198)
        Me.cmb_m6.Name = "cmb_m6"
        Me.cmb_m6.Size = New System.Drawing.Size(49, 26)
        Me.cmb_m6.TabIndex = 279
        '
        'cmb_h6
        '
        Me.cmb_h6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_h6.DropDownHeight = 100
        Me.cmb_h6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_h6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_h6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_h6.FormattingEnabled = True
        Me.cmb_h6.IntegralHeight = False
        Me.cmb_h6.Items.AddRange(New Object() {"off", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmb_h6.Location = New System.Drawing.Point(72, 198)
        Me.cmb_h6.Name = "cmb_h6"
        Me.cmb_h6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmb_h6.Size = New System.Drawing.Size(52, 26)
        Me.cmb_h6.TabIndex = 277
        '
        'chb_sound_time6
        '
        Me.chb_sound_time6.AutoSize = True
        Me.chb_sound_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_sound_time6.Location = New System.Drawing.Point(211, 206)
        Me.chb_sound_time6.Name = "chb_sound_time6"
        Me.chb_sound_time6.Size = New System.Drawing.Size(15, 14)
        Me.chb_sound_time6.TabIndex = 276
        Me.chb_sound_time6.UseVisualStyleBackColor = True
        '
        'chb_oot6
        '
        Me.chb_oot6.AutoSize = True
        Me.chb_oot6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_oot6.Location = New System.Drawing.Point(186, 206)
        Me.chb_oot6.Name = "chb_oot6"
        Me.chb_oot6.Size = New System.Drawing.Size(15, 14)
        Me.chb_oot6.TabIndex = 275
        Me.chb_oot6.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(122, 203)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(12, 18)
        Me.Label7.TabIndex = 278
        Me.Label7.Text = ":"
        '
        'btn_play_sound5
        '
        Me.btn_play_sound5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_play_sound5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_play_sound5.Image = CType(resources.GetObject("btn_play_sound5.Image"), System.Drawing.Image)
        Me.btn_play_sound5.Location = New System.Drawing.Point(1244, 171)
        Me.btn_play_sound5.Name = "btn_play_sound5"
        Me.btn_play_sound5.Size = New System.Drawing.Size(22, 22)
        Me.btn_play_sound5.TabIndex = 274
        Me.btn_play_sound5.UseVisualStyleBackColor = True
        '
        'cmb_radio_online5
        '
        Me.cmb_radio_online5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_radio_online5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_radio_online5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_radio_online5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_radio_online5.FormattingEnabled = True
        Me.cmb_radio_online5.Location = New System.Drawing.Point(1090, 169)
        Me.cmb_radio_online5.Name = "cmb_radio_online5"
        Me.cmb_radio_online5.Size = New System.Drawing.Size(153, 26)
        Me.cmb_radio_online5.TabIndex = 273
        '
        'cmb_music_mode5
        '
        Me.cmb_music_mode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_music_mode5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_music_mode5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_music_mode5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_music_mode5.FormattingEnabled = True
        Me.cmb_music_mode5.Items.AddRange(New Object() {"off", "เปิดเพลง", "เปิดวิทยุ"})
        Me.cmb_music_mode5.Location = New System.Drawing.Point(1001, 169)
        Me.cmb_music_mode5.Name = "cmb_music_mode5"
        Me.cmb_music_mode5.Size = New System.Drawing.Size(84, 26)
        Me.cmb_music_mode5.TabIndex = 272
        '
        'btn_voices2_5
        '
        Me.btn_voices2_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices2_5.Image = CType(resources.GetObject("btn_voices2_5.Image"), System.Drawing.Image)
        Me.btn_voices2_5.Location = New System.Drawing.Point(962, 171)
        Me.btn_voices2_5.Name = "btn_voices2_5"
        Me.btn_voices2_5.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices2_5.TabIndex = 271
        Me.btn_voices2_5.UseVisualStyleBackColor = True
        '
        'cmb_voices2_5
        '
        Me.cmb_voices2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices2_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices2_5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices2_5.FormattingEnabled = True
        Me.cmb_voices2_5.Location = New System.Drawing.Point(729, 169)
        Me.cmb_voices2_5.Name = "cmb_voices2_5"
        Me.cmb_voices2_5.Size = New System.Drawing.Size(227, 26)
        Me.cmb_voices2_5.TabIndex = 270
        '
        'cmb_sound_time2_5
        '
        Me.cmb_sound_time2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_sound_time2_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sound_time2_5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_sound_time2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_sound_time2_5.FormattingEnabled = True
        Me.cmb_sound_time2_5.Location = New System.Drawing.Point(594, 169)
        Me.cmb_sound_time2_5.Name = "cmb_sound_time2_5"
        Me.cmb_sound_time2_5.Size = New System.Drawing.Size(111, 26)
        Me.cmb_sound_time2_5.TabIndex = 269
        '
        'cmb_lang_loop5
        '
        Me.cmb_lang_loop5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_lang_loop5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_lang_loop5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_lang_loop5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_lang_loop5.FormattingEnabled = True
        Me.cmb_lang_loop5.Location = New System.Drawing.Point(537, 168)
        Me.cmb_lang_loop5.Name = "cmb_lang_loop5"
        Me.cmb_lang_loop5.Size = New System.Drawing.Size(52, 26)
        Me.cmb_lang_loop5.TabIndex = 268
        '
        'btn_voices5
        '
        Me.btn_voices5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices5.Image = CType(resources.GetObject("btn_voices5.Image"), System.Drawing.Image)
        Me.btn_voices5.Location = New System.Drawing.Point(495, 171)
        Me.btn_voices5.Name = "btn_voices5"
        Me.btn_voices5.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices5.TabIndex = 267
        Me.btn_voices5.UseVisualStyleBackColor = True
        '
        'cmb_voices5
        '
        Me.cmb_voices5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices5.FormattingEnabled = True
        Me.cmb_voices5.Location = New System.Drawing.Point(257, 169)
        Me.cmb_voices5.Name = "cmb_voices5"
        Me.cmb_voices5.Size = New System.Drawing.Size(232, 26)
        Me.cmb_voices5.TabIndex = 266
        '
        'cmb_m5
        '
        Me.cmb_m5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_m5.DropDownHeight = 100
        Me.cmb_m5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_m5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_m5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_m5.FormattingEnabled = True
        Me.cmb_m5.IntegralHeight = False
        Me.cmb_m5.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmb_m5.Location = New System.Drawing.Point(130, 168)
        Me.cmb_m5.Name = "cmb_m5"
        Me.cmb_m5.Size = New System.Drawing.Size(49, 26)
        Me.cmb_m5.TabIndex = 265
        '
        'cmb_h5
        '
        Me.cmb_h5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_h5.DropDownHeight = 100
        Me.cmb_h5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_h5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_h5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_h5.FormattingEnabled = True
        Me.cmb_h5.IntegralHeight = False
        Me.cmb_h5.Items.AddRange(New Object() {"off", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmb_h5.Location = New System.Drawing.Point(72, 168)
        Me.cmb_h5.Name = "cmb_h5"
        Me.cmb_h5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmb_h5.Size = New System.Drawing.Size(52, 26)
        Me.cmb_h5.TabIndex = 263
        '
        'chb_sound_time5
        '
        Me.chb_sound_time5.AutoSize = True
        Me.chb_sound_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_sound_time5.Location = New System.Drawing.Point(211, 174)
        Me.chb_sound_time5.Name = "chb_sound_time5"
        Me.chb_sound_time5.Size = New System.Drawing.Size(15, 14)
        Me.chb_sound_time5.TabIndex = 262
        Me.chb_sound_time5.UseVisualStyleBackColor = True
        '
        'chb_oot5
        '
        Me.chb_oot5.AutoSize = True
        Me.chb_oot5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.chb_oot5.Location = New System.Drawing.Point(186, 174)
        Me.chb_oot5.Name = "chb_oot5"
        Me.chb_oot5.Size = New System.Drawing.Size(15, 14)
        Me.chb_oot5.TabIndex = 261
        Me.chb_oot5.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(122, 169)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(12, 18)
        Me.Label8.TabIndex = 264
        Me.Label8.Text = ":"
        '
        'btn_play_sound4
        '
        Me.btn_play_sound4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_play_sound4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_play_sound4.Image = CType(resources.GetObject("btn_play_sound4.Image"), System.Drawing.Image)
        Me.btn_play_sound4.Location = New System.Drawing.Point(1244, 141)
        Me.btn_play_sound4.Name = "btn_play_sound4"
        Me.btn_play_sound4.Size = New System.Drawing.Size(22, 22)
        Me.btn_play_sound4.TabIndex = 260
        Me.btn_play_sound4.UseVisualStyleBackColor = True
        '
        'cmb_radio_online4
        '
        Me.cmb_radio_online4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_radio_online4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_radio_online4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_radio_online4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_radio_online4.FormattingEnabled = True
        Me.cmb_radio_online4.Location = New System.Drawing.Point(1090, 139)
        Me.cmb_radio_online4.Name = "cmb_radio_online4"
        Me.cmb_radio_online4.Size = New System.Drawing.Size(153, 26)
        Me.cmb_radio_online4.TabIndex = 259
        '
        'cmb_music_mode4
        '
        Me.cmb_music_mode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_music_mode4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_music_mode4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_music_mode4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_music_mode4.FormattingEnabled = True
        Me.cmb_music_mode4.Items.AddRange(New Object() {"off", "เปิดเพลง", "เปิดวิทยุ"})
        Me.cmb_music_mode4.Location = New System.Drawing.Point(1001, 139)
        Me.cmb_music_mode4.Name = "cmb_music_mode4"
        Me.cmb_music_mode4.Size = New System.Drawing.Size(84, 26)
        Me.cmb_music_mode4.TabIndex = 258
        '
        'btn_voices2_4
        '
        Me.btn_voices2_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices2_4.Image = CType(resources.GetObject("btn_voices2_4.Image"), System.Drawing.Image)
        Me.btn_voices2_4.Location = New System.Drawing.Point(962, 141)
        Me.btn_voices2_4.Name = "btn_voices2_4"
        Me.btn_voices2_4.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices2_4.TabIndex = 257
        Me.btn_voices2_4.UseVisualStyleBackColor = True
        '
        'cmb_voices2_4
        '
        Me.cmb_voices2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices2_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices2_4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices2_4.FormattingEnabled = True
        Me.cmb_voices2_4.Location = New System.Drawing.Point(729, 139)
        Me.cmb_voices2_4.Name = "cmb_voices2_4"
        Me.cmb_voices2_4.Size = New System.Drawing.Size(227, 26)
        Me.cmb_voices2_4.TabIndex = 256
        '
        'cmb_sound_time2_4
        '
        Me.cmb_sound_time2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_sound_time2_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_sound_time2_4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_sound_time2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_sound_time2_4.FormattingEnabled = True
        Me.cmb_sound_time2_4.Location = New System.Drawing.Point(594, 139)
        Me.cmb_sound_time2_4.Name = "cmb_sound_time2_4"
        Me.cmb_sound_time2_4.Size = New System.Drawing.Size(111, 26)
        Me.cmb_sound_time2_4.TabIndex = 255
        '
        'cmb_lang_loop4
        '
        Me.cmb_lang_loop4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_lang_loop4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_lang_loop4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_lang_loop4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_lang_loop4.FormattingEnabled = True
        Me.cmb_lang_loop4.Location = New System.Drawing.Point(537, 139)
        Me.cmb_lang_loop4.Name = "cmb_lang_loop4"
        Me.cmb_lang_loop4.Size = New System.Drawing.Size(52, 26)
        Me.cmb_lang_loop4.TabIndex = 254
        '
        'btn_voices4
        '
        Me.btn_voices4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_voices4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_voices4.Image = CType(resources.GetObject("btn_voices4.Image"), System.Drawing.Image)
        Me.btn_voices4.Location = New System.Drawing.Point(495, 141)
        Me.btn_voices4.Name = "btn_voices4"
        Me.btn_voices4.Size = New System.Drawing.Size(22, 22)
        Me.btn_voices4.TabIndex = 253
        Me.btn_voices4.UseVisualStyleBackColor = True
        '
        'cmb_voices4
        '
        Me.cmb_voices4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_voices4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_voices4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_voices4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_voices4.FormattingEnabled = True
        Me.cmb_voices4.Location = New System.Drawing.Point(257, 139)
        Me.cmb_voices4.Name = "cmb_voices4"
        Me.cmb_voices4.Size = New System.Drawing.Size(232, 26)
        Me.cmb_voices4.TabIndex = 252
        '
        'cmb_m4
        '
        Me.cmb_m4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_m4.DropDownHeight = 100
        Me.cmb_m4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_m4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_m4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cmb_m4.FormattingEnabled = True
        Me.cmb_m4.IntegralHeight = False
    End Sub

End Class

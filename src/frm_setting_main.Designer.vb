<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_setting_main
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_setting_main))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbl_time_m = New System.Windows.Forms.Label()
        Me.lbl_time_h = New System.Windows.Forms.Label()
        Me.lbl_time_now = New System.Windows.Forms.Label()
        Me.cb_music_mode = New System.Windows.Forms.ComboBox()
        Me.cb_loop = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btn_stop = New System.Windows.Forms.Button()
        Me.btn_declare_b = New System.Windows.Forms.Button()
        Me.btn_declare_a = New System.Windows.Forms.Button()
        Me.btn_test_sound_time = New System.Windows.Forms.Button()
        Me.btn_test_oot_b = New System.Windows.Forms.Button()
        Me.btn_test_oot_a = New System.Windows.Forms.Button()
        Me.btn_test_radio = New System.Windows.Forms.Button()
        Me.cb_radio_online = New System.Windows.Forms.ComboBox()
        Me.cb_declare_b = New System.Windows.Forms.ComboBox()
        Me.cb_declare_a = New System.Windows.Forms.ComboBox()
        Me.cb_sound_time = New System.Windows.Forms.ComboBox()
        Me.cb_oot_b = New System.Windows.Forms.ComboBox()
        Me.cb_oot_a = New System.Windows.Forms.ComboBox()
        Me.cb_lang = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btn_cal = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.btn_edit = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.time_now = New System.Windows.Forms.Timer(Me.components)
        Me.AxVLCPlugin21 = New AxAXVLC.AxVLCPlugin2()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2.SuspendLayout()
        CType(Me.AxVLCPlugin21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lbl_time_m)
        Me.GroupBox2.Controls.Add(Me.lbl_time_h)
        Me.GroupBox2.Controls.Add(Me.lbl_time_now)
        Me.GroupBox2.Controls.Add(Me.cb_music_mode)
        Me.GroupBox2.Controls.Add(Me.cb_loop)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.btn_stop)
        Me.GroupBox2.Controls.Add(Me.btn_declare_b)
        Me.GroupBox2.Controls.Add(Me.btn_declare_a)
        Me.GroupBox2.Controls.Add(Me.btn_test_sound_time)
        Me.GroupBox2.Controls.Add(Me.btn_test_oot_b)
        Me.GroupBox2.Controls.Add(Me.btn_test_oot_a)
        Me.GroupBox2.Controls.Add(Me.btn_test_radio)
        Me.GroupBox2.Controls.Add(Me.cb_radio_online)
        Me.GroupBox2.Controls.Add(Me.cb_declare_b)
        Me.GroupBox2.Controls.Add(Me.cb_declare_a)
        Me.GroupBox2.Controls.Add(Me.cb_sound_time)
        Me.GroupBox2.Controls.Add(Me.cb_oot_b)
        Me.GroupBox2.Controls.Add(Me.cb_oot_a)
        Me.GroupBox2.Controls.Add(Me.cb_lang)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.btn_cal)
        Me.GroupBox2.Controls.Add(Me.btn_save)
        Me.GroupBox2.Controls.Add(Me.btn_edit)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(532, 437)
        Me.GroupBox2.TabIndex = 111
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ตั้งค่าหลัก"
        '
        'lbl_time_m
        '
        Me.lbl_time_m.AutoSize = True
        Me.lbl_time_m.Location = New System.Drawing.Point(440, 175)
        Me.lbl_time_m.Name = "lbl_time_m"
        Me.lbl_time_m.Size = New System.Drawing.Size(59, 20)
        Me.lbl_time_m.TabIndex = 191
        Me.lbl_time_m.Text = "xx:xx:xx"
        Me.lbl_time_m.Visible = False
        '
        'lbl_time_h
        '
        Me.lbl_time_h.AutoSize = True
        Me.lbl_time_h.Location = New System.Drawing.Point(440, 155)
        Me.lbl_time_h.Name = "lbl_time_h"
        Me.lbl_time_h.Size = New System.Drawing.Size(59, 20)
        Me.lbl_time_h.TabIndex = 190
        Me.lbl_time_h.Text = "xx:xx:xx"
        Me.lbl_time_h.Visible = False
        '
        'lbl_time_now
        '
        Me.lbl_time_now.AutoSize = True
        Me.lbl_time_now.Location = New System.Drawing.Point(440, 139)
        Me.lbl_time_now.Name = "lbl_time_now"
        Me.lbl_time_now.Size = New System.Drawing.Size(59, 20)
        Me.lbl_time_now.TabIndex = 189
        Me.lbl_time_now.Text = "xx:xx:xx"
        '
        'cb_music_mode
        '
        Me.cb_music_mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_music_mode.FormattingEnabled = True
        Me.cb_music_mode.Items.AddRange(New Object() {"แบบลำดับ", "แบบสุ่ม"})
        Me.cb_music_mode.Location = New System.Drawing.Point(179, 266)
        Me.cb_music_mode.Name = "cb_music_mode"
        Me.cb_music_mode.Size = New System.Drawing.Size(214, 28)
        Me.cb_music_mode.TabIndex = 188
        '
        'cb_loop
        '
        Me.cb_loop.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_loop.FormattingEnabled = True
        Me.cb_loop.Items.AddRange(New Object() {"ทวนเสียง", "ไม่ทวนเสียง"})
        Me.cb_loop.Location = New System.Drawing.Point(179, 300)
        Me.cb_loop.Name = "cb_loop"
        Me.cb_loop.Size = New System.Drawing.Size(214, 28)
        Me.cb_loop.TabIndex = 187
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(57, 269)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 20)
        Me.Label8.TabIndex = 186
        Me.Label8.Text = "รูปแบบเปิดเพลง :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(75, 303)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 20)
        Me.Label7.TabIndex = 185
        Me.Label7.Text = "ทวนเสียงออด :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btn_stop
        '
        Me.btn_stop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_stop.Image = CType(resources.GetObject("btn_stop.Image"), System.Drawing.Image)
        Me.btn_stop.Location = New System.Drawing.Point(399, 269)
        Me.btn_stop.Name = "btn_stop"
        Me.btn_stop.Size = New System.Drawing.Size(53, 59)
        Me.btn_stop.TabIndex = 183
        Me.btn_stop.UseVisualStyleBackColor = True
        '
        'btn_declare_b
        '
        Me.btn_declare_b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_declare_b.Image = CType(resources.GetObject("btn_declare_b.Image"), System.Drawing.Image)
        Me.btn_declare_b.Location = New System.Drawing.Point(399, 197)
        Me.btn_declare_b.Name = "btn_declare_b"
        Me.btn_declare_b.Size = New System.Drawing.Size(35, 36)
        Me.btn_declare_b.TabIndex = 182
        Me.btn_declare_b.UseVisualStyleBackColor = True
        '
        'btn_declare_a
        '
        Me.btn_declare_a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_declare_a.Image = CType(resources.GetObject("btn_declare_a.Image"), System.Drawing.Image)
        Me.btn_declare_a.Location = New System.Drawing.Point(399, 162)
        Me.btn_declare_a.Name = "btn_declare_a"
        Me.btn_declare_a.Size = New System.Drawing.Size(35, 36)
        Me.btn_declare_a.TabIndex = 180
        Me.btn_declare_a.UseVisualStyleBackColor = True
        '
        'btn_test_sound_time
        '
        Me.btn_test_sound_time.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_test_sound_time.Image = CType(resources.GetObject("btn_test_sound_time.Image"), System.Drawing.Image)
        Me.btn_test_sound_time.Location = New System.Drawing.Point(399, 127)
        Me.btn_test_sound_time.Name = "btn_test_sound_time"
        Me.btn_test_sound_time.Size = New System.Drawing.Size(35, 36)
        Me.btn_test_sound_time.TabIndex = 174
        Me.btn_test_sound_time.UseVisualStyleBackColor = True
        '
        'btn_test_oot_b
        '
        Me.btn_test_oot_b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_test_oot_b.Image = CType(resources.GetObject("btn_test_oot_b.Image"), System.Drawing.Image)
        Me.btn_test_oot_b.Location = New System.Drawing.Point(399, 93)
        Me.btn_test_oot_b.Name = "btn_test_oot_b"
        Me.btn_test_oot_b.Size = New System.Drawing.Size(35, 36)
        Me.btn_test_oot_b.TabIndex = 172
        Me.btn_test_oot_b.UseVisualStyleBackColor = True
        '
        'btn_test_oot_a
        '
        Me.btn_test_oot_a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_test_oot_a.Image = CType(resources.GetObject("btn_test_oot_a.Image"), System.Drawing.Image)
        Me.btn_test_oot_a.Location = New System.Drawing.Point(399, 58)
        Me.btn_test_oot_a.Name = "btn_test_oot_a"
        Me.btn_test_oot_a.Size = New System.Drawing.Size(35, 36)
        Me.btn_test_oot_a.TabIndex = 170
        Me.btn_test_oot_a.UseVisualStyleBackColor = True
        '
        'btn_test_radio
        '
        Me.btn_test_radio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_test_radio.Image = CType(resources.GetObject("btn_test_radio.Image"), System.Drawing.Image)
        Me.btn_test_radio.Location = New System.Drawing.Point(399, 232)
        Me.btn_test_radio.Name = "btn_test_radio"
        Me.btn_test_radio.Size = New System.Drawing.Size(35, 36)
        Me.btn_test_radio.TabIndex = 169
        Me.btn_test_radio.UseVisualStyleBackColor = True
        '
        'cb_radio_online
        '
        Me.cb_radio_online.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_radio_online.FormattingEnabled = True
        Me.cb_radio_online.Location = New System.Drawing.Point(180, 232)
        Me.cb_radio_online.Name = "cb_radio_online"
        Me.cb_radio_online.Size = New System.Drawing.Size(214, 28)
        Me.cb_radio_online.TabIndex = 167
        '
        'cb_declare_b
        '
        Me.cb_declare_b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_declare_b.FormattingEnabled = True
        Me.cb_declare_b.Location = New System.Drawing.Point(180, 198)
        Me.cb_declare_b.Name = "cb_declare_b"
        Me.cb_declare_b.Size = New System.Drawing.Size(214, 28)
        Me.cb_declare_b.TabIndex = 166
        '
        'cb_declare_a
        '
        Me.cb_declare_a.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_declare_a.FormattingEnabled = True
        Me.cb_declare_a.Location = New System.Drawing.Point(180, 164)
        Me.cb_declare_a.Name = "cb_declare_a"
        Me.cb_declare_a.Size = New System.Drawing.Size(214, 28)
        Me.cb_declare_a.TabIndex = 165
        '
        'cb_sound_time
        '
        Me.cb_sound_time.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_sound_time.FormattingEnabled = True
        Me.cb_sound_time.Location = New System.Drawing.Point(180, 130)
        Me.cb_sound_time.Name = "cb_sound_time"
        Me.cb_sound_time.Size = New System.Drawing.Size(214, 28)
        Me.cb_sound_time.TabIndex = 163
        '
        'cb_oot_b
        '
        Me.cb_oot_b.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_oot_b.FormattingEnabled = True
        Me.cb_oot_b.Location = New System.Drawing.Point(180, 96)
        Me.cb_oot_b.Name = "cb_oot_b"
        Me.cb_oot_b.Size = New System.Drawing.Size(214, 28)
        Me.cb_oot_b.TabIndex = 162
        '
        'cb_oot_a
        '
        Me.cb_oot_a.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_oot_a.FormattingEnabled = True
        Me.cb_oot_a.Location = New System.Drawing.Point(180, 62)
        Me.cb_oot_a.Name = "cb_oot_a"
        Me.cb_oot_a.Size = New System.Drawing.Size(214, 28)
        Me.cb_oot_a.TabIndex = 161
        '
        'cb_lang
        '
        Me.cb_lang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_lang.FormattingEnabled = True
        Me.cb_lang.Location = New System.Drawing.Point(179, 28)
        Me.cb_lang.Name = "cb_lang"
        Me.cb_lang.Size = New System.Drawing.Size(81, 28)
        Me.cb_lang.TabIndex = 160
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(52, 235)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(121, 20)
        Me.Label9.TabIndex = 159
        Me.Label9.Text = "วิทยุออนไลน์ หลัก :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(30, 201)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(143, 20)
        Me.Label6.TabIndex = 156
        Me.Label6.Text = "เสียงออดประกาศหลัง :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(29, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 20)
        Me.Label5.TabIndex = 155
        Me.Label5.Text = "เสียงออดประกาศหน้า :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(98, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 20)
        Me.Label3.TabIndex = 153
        Me.Label3.Text = "ภาษาหลัก :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btn_cal
        '
        Me.btn_cal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_cal.Image = CType(resources.GetObject("btn_cal.Image"), System.Drawing.Image)
        Me.btn_cal.Location = New System.Drawing.Point(329, 347)
        Me.btn_cal.Name = "btn_cal"
        Me.btn_cal.Size = New System.Drawing.Size(80, 60)
        Me.btn_cal.TabIndex = 152
        Me.btn_cal.Text = "ยกเลิก"
        Me.btn_cal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_cal.UseVisualStyleBackColor = True
        '
        'btn_save
        '
        Me.btn_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_save.Image = CType(resources.GetObject("btn_save.Image"), System.Drawing.Image)
        Me.btn_save.Location = New System.Drawing.Point(245, 347)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(80, 60)
        Me.btn_save.TabIndex = 151
        Me.btn_save.Text = "บันทึก"
        Me.btn_save.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'btn_edit
        '
        Me.btn_edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_edit.Image = CType(resources.GetObject("btn_edit.Image"), System.Drawing.Image)
        Me.btn_edit.Location = New System.Drawing.Point(161, 347)
        Me.btn_edit.Name = "btn_edit"
        Me.btn_edit.Size = New System.Drawing.Size(80, 60)
        Me.btn_edit.TabIndex = 150
        Me.btn_edit.Text = "แก้ไข"
        Me.btn_edit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_edit.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(78, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 20)
        Me.Label4.TabIndex = 139
        Me.Label4.Text = "เสียงออดหลัง :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(77, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 20)
        Me.Label2.TabIndex = 137
        Me.Label2.Text = "เสียงออดหน้า :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(73, 133)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 135
        Me.Label1.Text = "เสียงบอกเวลา :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'time_now
        '
        Me.time_now.Interval = 1000
        '
        'AxVLCPlugin21
        '
        Me.AxVLCPlugin21.Enabled = True
        Me.AxVLCPlugin21.Location = New System.Drawing.Point(620, 266)
        Me.AxVLCPlugin21.Name = "AxVLCPlugin21"
        Me.AxVLCPlugin21.OcxState = CType(resources.GetObject("AxVLCPlugin21.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxVLCPlugin21.Size = New System.Drawing.Size(165, 123)
        Me.AxVLCPlugin21.TabIndex = 112
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'frm_setting_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(555, 460)
        Me.Controls.Add(Me.AxVLCPlugin21)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_setting_main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_setting_main"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.AxVLCPlugin21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btn_cal As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents btn_edit As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cb_radio_online As System.Windows.Forms.ComboBox
    Friend WithEvents cb_declare_b As System.Windows.Forms.ComboBox
    Friend WithEvents cb_declare_a As System.Windows.Forms.ComboBox
    Friend WithEvents cb_sound_time As System.Windows.Forms.ComboBox
    Friend WithEvents cb_oot_b As System.Windows.Forms.ComboBox
    Friend WithEvents cb_oot_a As System.Windows.Forms.ComboBox
    Friend WithEvents cb_lang As System.Windows.Forms.ComboBox
    Friend WithEvents btn_test_radio As System.Windows.Forms.Button
    Friend WithEvents btn_stop As System.Windows.Forms.Button
    Friend WithEvents btn_declare_b As System.Windows.Forms.Button
    Friend WithEvents btn_declare_a As System.Windows.Forms.Button
    Friend WithEvents btn_test_sound_time As System.Windows.Forms.Button
    Friend WithEvents btn_test_oot_b As System.Windows.Forms.Button
    Friend WithEvents btn_test_oot_a As System.Windows.Forms.Button
    Friend WithEvents cb_music_mode As System.Windows.Forms.ComboBox
    Friend WithEvents cb_loop As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents time_now As System.Windows.Forms.Timer
    Friend WithEvents lbl_time_now As System.Windows.Forms.Label
    Friend WithEvents lbl_time_m As System.Windows.Forms.Label
    Friend WithEvents lbl_time_h As System.Windows.Forms.Label
    Friend WithEvents AxVLCPlugin21 As AxAXVLC.AxVLCPlugin2
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_usb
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cb_wifi = New System.Windows.Forms.CheckBox()
        Me.cb_add_music = New System.Windows.Forms.CheckBox()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.cmb_usb = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cb_update = New System.Windows.Forms.CheckBox()
        Me.time_now = New System.Windows.Forms.Timer(Me.components)
        Me.txt_cb = New System.Windows.Forms.TextBox()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cb_wifi)
        Me.GroupBox2.Controls.Add(Me.cb_add_music)
        Me.GroupBox2.Controls.Add(Me.btn_ok)
        Me.GroupBox2.Controls.Add(Me.cmb_usb)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.cb_update)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(406, 181)
        Me.GroupBox2.TabIndex = 111
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "เลือก SD CARD เพื่อบันทึกข้อมูล"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(19, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(367, 124)
        Me.Label1.TabIndex = 162
        Me.Label1.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "กำลังบันทึกข้อมูล กรุณารอสักครู่ .. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cb_wifi
        '
        Me.cb_wifi.AutoSize = True
        Me.cb_wifi.Checked = True
        Me.cb_wifi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cb_wifi.Enabled = False
        Me.cb_wifi.Location = New System.Drawing.Point(136, 99)
        Me.cb_wifi.Name = "cb_wifi"
        Me.cb_wifi.Size = New System.Drawing.Size(50, 24)
        Me.cb_wifi.TabIndex = 163
        Me.cb_wifi.Text = "wifi"
        Me.cb_wifi.UseVisualStyleBackColor = True
        '
        'cb_add_music
        '
        Me.cb_add_music.AutoSize = True
        Me.cb_add_music.Checked = True
        Me.cb_add_music.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cb_add_music.Enabled = False
        Me.cb_add_music.Location = New System.Drawing.Point(136, 71)
        Me.cb_add_music.Name = "cb_add_music"
        Me.cb_add_music.Size = New System.Drawing.Size(85, 24)
        Me.cb_add_music.TabIndex = 162
        Me.cb_add_music.Text = "เพิ่มเพลง"
        Me.cb_add_music.UseVisualStyleBackColor = True
        '
        'btn_ok
        '
        Me.btn_ok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ok.Enabled = False
        Me.btn_ok.Location = New System.Drawing.Point(227, 32)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(104, 29)
        Me.btn_ok.TabIndex = 161
        Me.btn_ok.Text = "บันทึกข้อมูล"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'cmb_usb
        '
        Me.cmb_usb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_usb.FormattingEnabled = True
        Me.cmb_usb.Location = New System.Drawing.Point(140, 32)
        Me.cmb_usb.Name = "cmb_usb"
        Me.cmb_usb.Size = New System.Drawing.Size(81, 28)
        Me.cmb_usb.TabIndex = 160
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(48, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.TabIndex = 153
        Me.Label3.Text = "SD CARD :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cb_update
        '
        Me.cb_update.AutoSize = True
        Me.cb_update.Checked = True
        Me.cb_update.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cb_update.Enabled = False
        Me.cb_update.Location = New System.Drawing.Point(136, 129)
        Me.cb_update.Name = "cb_update"
        Me.cb_update.Size = New System.Drawing.Size(129, 24)
        Me.cb_update.TabIndex = 164
        Me.cb_update.Text = "อัพเดทโปรแกรม"
        Me.cb_update.UseVisualStyleBackColor = True
        '
        'time_now
        '
        Me.time_now.Interval = 1000
        '
        'txt_cb
        '
        Me.txt_cb.Location = New System.Drawing.Point(202, 217)
        Me.txt_cb.Name = "txt_cb"
        Me.txt_cb.Size = New System.Drawing.Size(181, 20)
        Me.txt_cb.TabIndex = 163
        '
        'frm_usb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(430, 199)
        Me.Controls.Add(Me.txt_cb)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_usb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_setting_main"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmb_usb As System.Windows.Forms.ComboBox
    Friend WithEvents time_now As System.Windows.Forms.Timer
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cb_add_music As System.Windows.Forms.CheckBox
    Friend WithEvents cb_wifi As System.Windows.Forms.CheckBox
    Friend WithEvents cb_update As System.Windows.Forms.CheckBox
    Friend WithEvents txt_cb As System.Windows.Forms.TextBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_add_del_radio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_add_del_radio))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btn_del = New System.Windows.Forms.Button()
        Me.btn_add = New System.Windows.Forms.Button()
        Me.btn_stop = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_note = New System.Windows.Forms.TextBox()
        Me.txt_radio = New System.Windows.Forms.TextBox()
        Me.lb_radio_list = New System.Windows.Forms.ListBox()
        Me.btn_test_radio = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btn_cal = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.btn_edit = New System.Windows.Forms.Button()
        Me.time_now = New System.Windows.Forms.Timer(Me.components)
        Me.txt_radio_all = New System.Windows.Forms.TextBox()
        Me.txt_radio_select = New System.Windows.Forms.TextBox()
        Me.AxVLCPlugin21 = New AxAXVLC.AxVLCPlugin2()
        Me.GroupBox2.SuspendLayout()
        CType(Me.AxVLCPlugin21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btn_del)
        Me.GroupBox2.Controls.Add(Me.btn_add)
        Me.GroupBox2.Controls.Add(Me.btn_stop)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txt_note)
        Me.GroupBox2.Controls.Add(Me.txt_radio)
        Me.GroupBox2.Controls.Add(Me.lb_radio_list)
        Me.GroupBox2.Controls.Add(Me.btn_test_radio)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.btn_cal)
        Me.GroupBox2.Controls.Add(Me.btn_save)
        Me.GroupBox2.Controls.Add(Me.btn_edit)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(813, 556)
        Me.GroupBox2.TabIndex = 111
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "รายการวิทยุออนไลน์"
        '
        'btn_del
        '
        Me.btn_del.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_del.Image = CType(resources.GetObject("btn_del.Image"), System.Drawing.Image)
        Me.btn_del.Location = New System.Drawing.Point(641, 490)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(80, 60)
        Me.btn_del.TabIndex = 186
        Me.btn_del.Text = "ลบ"
        Me.btn_del.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_del.UseVisualStyleBackColor = True
        '
        'btn_add
        '
        Me.btn_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_add.Image = CType(resources.GetObject("btn_add.Image"), System.Drawing.Image)
        Me.btn_add.Location = New System.Drawing.Point(385, 490)
        Me.btn_add.Name = "btn_add"
        Me.btn_add.Size = New System.Drawing.Size(80, 60)
        Me.btn_add.TabIndex = 185
        Me.btn_add.Text = "เพิ่มข้อมูล"
        Me.btn_add.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_add.UseVisualStyleBackColor = True
        '
        'btn_stop
        '
        Me.btn_stop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_stop.Image = CType(resources.GetObject("btn_stop.Image"), System.Drawing.Image)
        Me.btn_stop.Location = New System.Drawing.Point(715, 65)
        Me.btn_stop.Name = "btn_stop"
        Me.btn_stop.Size = New System.Drawing.Size(42, 40)
        Me.btn_stop.TabIndex = 184
        Me.btn_stop.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 20)
        Me.Label1.TabIndex = 173
        Me.Label1.Text = "รายการคลื่นวิทยุ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txt_note
        '
        Me.txt_note.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_note.Enabled = False
        Me.txt_note.Location = New System.Drawing.Point(6, 54)
        Me.txt_note.Name = "txt_note"
        Me.txt_note.Size = New System.Drawing.Size(400, 26)
        Me.txt_note.TabIndex = 172
        '
        'txt_radio
        '
        Me.txt_radio.Enabled = False
        Me.txt_radio.Location = New System.Drawing.Point(6, 111)
        Me.txt_radio.Name = "txt_radio"
        Me.txt_radio.Size = New System.Drawing.Size(801, 26)
        Me.txt_radio.TabIndex = 171
        '
        'lb_radio_list
        '
        Me.lb_radio_list.FormattingEnabled = True
        Me.lb_radio_list.ItemHeight = 20
        Me.lb_radio_list.Location = New System.Drawing.Point(6, 143)
        Me.lb_radio_list.Name = "lb_radio_list"
        Me.lb_radio_list.Size = New System.Drawing.Size(801, 344)
        Me.lb_radio_list.TabIndex = 170
        '
        'btn_test_radio
        '
        Me.btn_test_radio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_test_radio.Image = CType(resources.GetObject("btn_test_radio.Image"), System.Drawing.Image)
        Me.btn_test_radio.Location = New System.Drawing.Point(763, 65)
        Me.btn_test_radio.Name = "btn_test_radio"
        Me.btn_test_radio.Size = New System.Drawing.Size(44, 40)
        Me.btn_test_radio.TabIndex = 169
        Me.btn_test_radio.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 20)
        Me.Label9.TabIndex = 159
        Me.Label9.Text = "URL คลื่นวิทยุ"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btn_cal
        '
        Me.btn_cal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_cal.Image = CType(resources.GetObject("btn_cal.Image"), System.Drawing.Image)
        Me.btn_cal.Location = New System.Drawing.Point(727, 490)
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
        Me.btn_save.Location = New System.Drawing.Point(555, 490)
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
        Me.btn_edit.Location = New System.Drawing.Point(471, 490)
        Me.btn_edit.Name = "btn_edit"
        Me.btn_edit.Size = New System.Drawing.Size(80, 60)
        Me.btn_edit.TabIndex = 150
        Me.btn_edit.Text = "แก้ไข"
        Me.btn_edit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_edit.UseVisualStyleBackColor = True
        '
        'time_now
        '
        Me.time_now.Interval = 1000
        '
        'txt_radio_all
        '
        Me.txt_radio_all.Location = New System.Drawing.Point(18, 628)
        Me.txt_radio_all.Name = "txt_radio_all"
        Me.txt_radio_all.Size = New System.Drawing.Size(569, 20)
        Me.txt_radio_all.TabIndex = 193
        '
        'txt_radio_select
        '
        Me.txt_radio_select.Location = New System.Drawing.Point(18, 654)
        Me.txt_radio_select.Name = "txt_radio_select"
        Me.txt_radio_select.Size = New System.Drawing.Size(569, 20)
        Me.txt_radio_select.TabIndex = 194
        '
        'AxVLCPlugin21
        '
        Me.AxVLCPlugin21.Enabled = True
        Me.AxVLCPlugin21.Location = New System.Drawing.Point(934, 313)
        Me.AxVLCPlugin21.Name = "AxVLCPlugin21"
        Me.AxVLCPlugin21.OcxState = CType(resources.GetObject("AxVLCPlugin21.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxVLCPlugin21.Size = New System.Drawing.Size(63, 50)
        Me.AxVLCPlugin21.TabIndex = 195
        '
        'frm_add_del_radio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(835, 575)
        Me.Controls.Add(Me.AxVLCPlugin21)
        Me.Controls.Add(Me.txt_radio_select)
        Me.Controls.Add(Me.txt_radio_all)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_add_del_radio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_setting_main"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.AxVLCPlugin21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_cal As System.Windows.Forms.Button
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents btn_edit As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btn_test_radio As System.Windows.Forms.Button
    Friend WithEvents time_now As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_note As System.Windows.Forms.TextBox
    Friend WithEvents txt_radio As System.Windows.Forms.TextBox
    Friend WithEvents lb_radio_list As System.Windows.Forms.ListBox
    Friend WithEvents txt_radio_all As System.Windows.Forms.TextBox
    Friend WithEvents btn_stop As System.Windows.Forms.Button
    Friend WithEvents btn_del As System.Windows.Forms.Button
    Friend WithEvents btn_add As System.Windows.Forms.Button
    Friend WithEvents txt_radio_select As System.Windows.Forms.TextBox
    Friend WithEvents AxVLCPlugin21 As AxAXVLC.AxVLCPlugin2
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_select_voices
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
Me.cb_lang = New System.Windows.Forms.ComboBox()
Me.Label3 = New System.Windows.Forms.Label()
Me.time_now = New System.Windows.Forms.Timer(Me.components)
Me.GroupBox2.SuspendLayout()
Me.SuspendLayout()
'
'GroupBox2
'
Me.GroupBox2.Controls.Add(Me.cb_lang)
Me.GroupBox2.Controls.Add(Me.Label3)
Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
Me.GroupBox2.Location = New System.Drawing.Point(12, 9)
Me.GroupBox2.Name = "GroupBox2"
Me.GroupBox2.Size = New System.Drawing.Size(366, 86)
Me.GroupBox2.TabIndex = 111
Me.GroupBox2.TabStop = False
Me.GroupBox2.Text = "เลือกภาษา"
'
'cb_lang
'
Me.cb_lang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cb_lang.FormattingEnabled = True
Me.cb_lang.Location = New System.Drawing.Point(160, 35)
Me.cb_lang.Name = "cb_lang"
Me.cb_lang.Size = New System.Drawing.Size(81, 28)
Me.cb_lang.TabIndex = 160
'
'Label3
'
Me.Label3.AutoSize = True
Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
Me.Label3.Location = New System.Drawing.Point(105, 38)
Me.Label3.Name = "Label3"
Me.Label3.Size = New System.Drawing.Size(49, 20)
Me.Label3.TabIndex = 153
Me.Label3.Text = "ภาษา :"
Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'time_now
'
Me.time_now.Interval = 1000
'
'frm_select_voices
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
Me.ClientSize = New System.Drawing.Size(394, 114)
Me.Controls.Add(Me.GroupBox2)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
Me.Name = "frm_select_lang"
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "frm_setting_main"
Me.GroupBox2.ResumeLayout(False)
Me.GroupBox2.PerformLayout()
Me.ResumeLayout(False)

End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cb_lang As System.Windows.Forms.ComboBox
    Friend WithEvents time_now As System.Windows.Forms.Timer
End Class

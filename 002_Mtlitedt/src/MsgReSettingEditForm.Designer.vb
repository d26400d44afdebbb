<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MsgReSettingEditForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MsgReSettingEditForm))
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.MsgEditField = New System.Windows.Forms.GroupBox
        Me.VoiceEditField = New System.Windows.Forms.GroupBox
        Me.Voice3SetBtn = New System.Windows.Forms.Button
        Me.Voice2SetBtn = New System.Windows.Forms.Button
        Me.Voice1SetBtn = New System.Windows.Forms.Button
        Me.Voice3Txt = New System.Windows.Forms.TextBox
        Me.Voice2Txt = New System.Windows.Forms.TextBox
        Me.Voice1Txt = New System.Windows.Forms.TextBox
        Me.Voice3Label = New System.Windows.Forms.Label
        Me.Voice2Label = New System.Windows.Forms.Label
        Me.Voice1Label = New System.Windows.Forms.Label
        Me.TextEditField = New System.Windows.Forms.GroupBox
        Me.Msg3Txt = New System.Windows.Forms.TextBox
        Me.Msg2Txt = New System.Windows.Forms.TextBox
        Me.Msg1Txt = New System.Windows.Forms.TextBox
        Me.Msg3Label = New System.Windows.Forms.Label
        Me.Msg2Label = New System.Windows.Forms.Label
        Me.Msg1Label = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.MsgEditField.SuspendLayout()
        Me.VoiceEditField.SuspendLayout()
        Me.TextEditField.SuspendLayout()
        Me.SuspendLayout()
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(136, 234)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(32, 234)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'MsgEditField
        '
        Me.MsgEditField.Controls.Add(Me.VoiceEditField)
        Me.MsgEditField.Controls.Add(Me.TextEditField)
        Me.MsgEditField.Location = New System.Drawing.Point(5, 3)
        Me.MsgEditField.Name = "MsgEditField"
        Me.MsgEditField.Size = New System.Drawing.Size(229, 219)
        Me.MsgEditField.TabIndex = 0
        Me.MsgEditField.TabStop = False
        '
        'VoiceEditField
        '
        Me.VoiceEditField.Controls.Add(Me.Voice3SetBtn)
        Me.VoiceEditField.Controls.Add(Me.Voice2SetBtn)
        Me.VoiceEditField.Controls.Add(Me.Voice1SetBtn)
        Me.VoiceEditField.Controls.Add(Me.Voice3Txt)
        Me.VoiceEditField.Controls.Add(Me.Voice2Txt)
        Me.VoiceEditField.Controls.Add(Me.Voice1Txt)
        Me.VoiceEditField.Controls.Add(Me.Voice3Label)
        Me.VoiceEditField.Controls.Add(Me.Voice2Label)
        Me.VoiceEditField.Controls.Add(Me.Voice1Label)
        Me.VoiceEditField.Location = New System.Drawing.Point(7, 116)
        Me.VoiceEditField.Name = "VoiceEditField"
        Me.VoiceEditField.Size = New System.Drawing.Size(215, 97)
        Me.VoiceEditField.TabIndex = 1
        Me.VoiceEditField.TabStop = False
        Me.VoiceEditField.Text = "音声"
        '
        'Voice3SetBtn
        '
        Me.Voice3SetBtn.Location = New System.Drawing.Point(159, 64)
        Me.Voice3SetBtn.Name = "Voice3SetBtn"
        Me.Voice3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Voice3SetBtn.TabIndex = 8
        Me.Voice3SetBtn.Tag = "2"
        Me.Voice3SetBtn.Text = "設定..."
        Me.Voice3SetBtn.UseVisualStyleBackColor = True
        '
        'Voice2SetBtn
        '
        Me.Voice2SetBtn.Location = New System.Drawing.Point(159, 40)
        Me.Voice2SetBtn.Name = "Voice2SetBtn"
        Me.Voice2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Voice2SetBtn.TabIndex = 5
        Me.Voice2SetBtn.Tag = "1"
        Me.Voice2SetBtn.Text = "設定..."
        Me.Voice2SetBtn.UseVisualStyleBackColor = True
        '
        'Voice1SetBtn
        '
        Me.Voice1SetBtn.Location = New System.Drawing.Point(159, 16)
        Me.Voice1SetBtn.Name = "Voice1SetBtn"
        Me.Voice1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Voice1SetBtn.TabIndex = 2
        Me.Voice1SetBtn.Tag = "0"
        Me.Voice1SetBtn.Text = "設定..."
        Me.Voice1SetBtn.UseVisualStyleBackColor = True
        '
        'Voice3Txt
        '
        Me.Voice3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.Voice3Txt.Location = New System.Drawing.Point(36, 66)
        Me.Voice3Txt.Name = "Voice3Txt"
        Me.Voice3Txt.ReadOnly = True
        Me.Voice3Txt.Size = New System.Drawing.Size(117, 19)
        Me.Voice3Txt.TabIndex = 7
        Me.Voice3Txt.Tag = "2"
        '
        'Voice2Txt
        '
        Me.Voice2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.Voice2Txt.Location = New System.Drawing.Point(36, 42)
        Me.Voice2Txt.Name = "Voice2Txt"
        Me.Voice2Txt.ReadOnly = True
        Me.Voice2Txt.Size = New System.Drawing.Size(117, 19)
        Me.Voice2Txt.TabIndex = 4
        Me.Voice2Txt.Tag = "1"
        '
        'Voice1Txt
        '
        Me.Voice1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.Voice1Txt.Location = New System.Drawing.Point(36, 18)
        Me.Voice1Txt.Name = "Voice1Txt"
        Me.Voice1Txt.ReadOnly = True
        Me.Voice1Txt.Size = New System.Drawing.Size(117, 19)
        Me.Voice1Txt.TabIndex = 1
        Me.Voice1Txt.Tag = "0"
        '
        'Voice3Label
        '
        Me.Voice3Label.AutoSize = True
        Me.Voice3Label.Location = New System.Drawing.Point(15, 69)
        Me.Voice3Label.Name = "Voice3Label"
        Me.Voice3Label.Size = New System.Drawing.Size(17, 12)
        Me.Voice3Label.TabIndex = 6
        Me.Voice3Label.Text = "3："
        '
        'Voice2Label
        '
        Me.Voice2Label.AutoSize = True
        Me.Voice2Label.Location = New System.Drawing.Point(15, 45)
        Me.Voice2Label.Name = "Voice2Label"
        Me.Voice2Label.Size = New System.Drawing.Size(17, 12)
        Me.Voice2Label.TabIndex = 3
        Me.Voice2Label.Text = "2："
        '
        'Voice1Label
        '
        Me.Voice1Label.AutoSize = True
        Me.Voice1Label.Location = New System.Drawing.Point(15, 21)
        Me.Voice1Label.Name = "Voice1Label"
        Me.Voice1Label.Size = New System.Drawing.Size(17, 12)
        Me.Voice1Label.TabIndex = 0
        Me.Voice1Label.Text = "1："
        '
        'TextEditField
        '
        Me.TextEditField.Controls.Add(Me.Msg3Txt)
        Me.TextEditField.Controls.Add(Me.Msg2Txt)
        Me.TextEditField.Controls.Add(Me.Msg1Txt)
        Me.TextEditField.Controls.Add(Me.Msg3Label)
        Me.TextEditField.Controls.Add(Me.Msg2Label)
        Me.TextEditField.Controls.Add(Me.Msg1Label)
        Me.TextEditField.Location = New System.Drawing.Point(7, 15)
        Me.TextEditField.Name = "TextEditField"
        Me.TextEditField.Size = New System.Drawing.Size(215, 94)
        Me.TextEditField.TabIndex = 0
        Me.TextEditField.TabStop = False
        Me.TextEditField.Text = "テキスト"
        '
        'Msg3Txt
        '
        Me.Msg3Txt.BackColor = System.Drawing.SystemColors.Window
        Me.Msg3Txt.Location = New System.Drawing.Point(36, 66)
        Me.Msg3Txt.Multiline = True
        Me.Msg3Txt.Name = "Msg3Txt"
        Me.Msg3Txt.Size = New System.Drawing.Size(166, 19)
        Me.Msg3Txt.TabIndex = 5
        Me.Msg3Txt.Tag = "2"
        '
        'Msg2Txt
        '
        Me.Msg2Txt.BackColor = System.Drawing.SystemColors.Window
        Me.Msg2Txt.Location = New System.Drawing.Point(36, 42)
        Me.Msg2Txt.Multiline = True
        Me.Msg2Txt.Name = "Msg2Txt"
        Me.Msg2Txt.Size = New System.Drawing.Size(166, 19)
        Me.Msg2Txt.TabIndex = 3
        Me.Msg2Txt.Tag = "1"
        '
        'Msg1Txt
        '
        Me.Msg1Txt.BackColor = System.Drawing.SystemColors.Window
        Me.Msg1Txt.Location = New System.Drawing.Point(36, 18)
        Me.Msg1Txt.Multiline = True
        Me.Msg1Txt.Name = "Msg1Txt"
        Me.Msg1Txt.Size = New System.Drawing.Size(166, 19)
        Me.Msg1Txt.TabIndex = 1
        Me.Msg1Txt.Tag = "0"
        '
        'Msg3Label
        '
        Me.Msg3Label.AutoSize = True
        Me.Msg3Label.Location = New System.Drawing.Point(15, 69)
        Me.Msg3Label.Name = "Msg3Label"
        Me.Msg3Label.Size = New System.Drawing.Size(17, 12)
        Me.Msg3Label.TabIndex = 4
        Me.Msg3Label.Text = "3："
        '
        'Msg2Label
        '
        Me.Msg2Label.AutoSize = True
        Me.Msg2Label.Location = New System.Drawing.Point(15, 45)
        Me.Msg2Label.Name = "Msg2Label"
        Me.Msg2Label.Size = New System.Drawing.Size(17, 12)
        Me.Msg2Label.TabIndex = 2
        Me.Msg2Label.Text = "2："
        '
        'Msg1Label
        '
        Me.Msg1Label.AutoSize = True
        Me.Msg1Label.Location = New System.Drawing.Point(15, 21)
        Me.Msg1Label.Name = "Msg1Label"
        Me.Msg1Label.Size = New System.Drawing.Size(17, 12)
        Me.Msg1Label.TabIndex = 0
        Me.Msg1Label.Text = "1："
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(7, 119)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(215, 95)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "音声"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(159, 64)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(47, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Tag = "0_2"
        Me.Button1.Text = "設定..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(159, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(47, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Tag = "0_1"
        Me.Button2.Text = "設定..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(159, 16)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(47, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Tag = "0_0"
        Me.Button3.Text = "設定..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Location = New System.Drawing.Point(36, 66)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(117, 19)
        Me.TextBox1.TabIndex = 7
        Me.TextBox1.Tag = "0_2"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Location = New System.Drawing.Point(36, 42)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(117, 19)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Tag = "0_1"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Location = New System.Drawing.Point(36, 18)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(117, 19)
        Me.TextBox3.TabIndex = 1
        Me.TextBox3.Tag = "0_0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "3："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "2："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "1："
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(7, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(215, 94)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "テキスト"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Location = New System.Drawing.Point(36, 66)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(166, 19)
        Me.TextBox4.TabIndex = 5
        Me.TextBox4.Tag = "0_2"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox5.Location = New System.Drawing.Point(36, 42)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(166, 19)
        Me.TextBox5.TabIndex = 3
        Me.TextBox5.Tag = "0_1"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox6.Location = New System.Drawing.Point(36, 18)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(166, 19)
        Me.TextBox6.TabIndex = 1
        Me.TextBox6.Tag = "0_0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "3："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "2："
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "1："
        '
        'MsgReSettingEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 270)
        Me.Controls.Add(Me.MsgEditField)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MsgReSettingEditForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "メッセージ設定"
        Me.MsgEditField.ResumeLayout(False)
        Me.VoiceEditField.ResumeLayout(False)
        Me.VoiceEditField.PerformLayout()
        Me.TextEditField.ResumeLayout(False)
        Me.TextEditField.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents MsgEditField As System.Windows.Forms.GroupBox
    Friend WithEvents VoiceEditField As System.Windows.Forms.GroupBox
    Friend WithEvents Voice3SetBtn As System.Windows.Forms.Button
    Friend WithEvents Voice2SetBtn As System.Windows.Forms.Button
    Friend WithEvents Voice1SetBtn As System.Windows.Forms.Button
    Friend WithEvents Voice3Txt As System.Windows.Forms.TextBox
    Friend WithEvents Voice2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Voice1Txt As System.Windows.Forms.TextBox
    Friend WithEvents Voice3Label As System.Windows.Forms.Label
    Friend WithEvents Voice2Label As System.Windows.Forms.Label
    Friend WithEvents Voice1Label As System.Windows.Forms.Label
    Friend WithEvents TextEditField As System.Windows.Forms.GroupBox
    Friend WithEvents Msg3Txt As System.Windows.Forms.TextBox
    Friend WithEvents Msg2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Msg1Txt As System.Windows.Forms.TextBox
    Friend WithEvents Msg3Label As System.Windows.Forms.Label
    Friend WithEvents Msg2Label As System.Windows.Forms.Label
    Friend WithEvents Msg1Label As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.VoiceOptCheck = New System.Windows.Forms.CheckBox
        Me.MsgField = New System.Windows.Forms.GroupBox
        Me.Msg3Txt = New System.Windows.Forms.TextBox
        Me.Msg2Txt = New System.Windows.Forms.TextBox
        Me.Msg1Txt = New System.Windows.Forms.TextBox
        Me.MsgSetBtn = New System.Windows.Forms.Button
        Me.MsgField.SuspendLayout()
        Me.SuspendLayout()
        '
        'VoiceOptCheck
        '
        Me.VoiceOptCheck.AutoSize = True
        Me.VoiceOptCheck.Location = New System.Drawing.Point(12, 12)
        Me.VoiceOptCheck.Name = "VoiceOptCheck"
        Me.VoiceOptCheck.Size = New System.Drawing.Size(96, 16)
        Me.VoiceOptCheck.TabIndex = 0
        Me.VoiceOptCheck.Text = "音声を使用する"
        Me.VoiceOptCheck.UseVisualStyleBackColor = True
        '
        'MsgField
        '
        Me.MsgField.Controls.Add(Me.Msg3Txt)
        Me.MsgField.Controls.Add(Me.Msg2Txt)
        Me.MsgField.Controls.Add(Me.Msg1Txt)
        Me.MsgField.Controls.Add(Me.MsgSetBtn)
        Me.MsgField.Location = New System.Drawing.Point(12, 36)
        Me.MsgField.Name = "MsgField"
        Me.MsgField.Size = New System.Drawing.Size(260, 124)
        Me.MsgField.TabIndex = 1
        Me.MsgField.TabStop = False
        Me.MsgField.Text = "メッセージ"
        '
        'Msg1Txt
        '
        Me.Msg1Txt.Location = New System.Drawing.Point(8, 18)
        Me.Msg1Txt.Name = "Msg1Txt"
        Me.Msg1Txt.ReadOnly = True
        Me.Msg1Txt.Size = New System.Drawing.Size(244, 19)
        Me.Msg1Txt.TabIndex = 0
        '
        'Msg2Txt
        '
        Me.Msg2Txt.Location = New System.Drawing.Point(8, 42)
        Me.Msg2Txt.Name = "Msg2Txt"
        Me.Msg2Txt.ReadOnly = True
        Me.Msg2Txt.Size = New System.Drawing.Size(244, 19)
        Me.Msg2Txt.TabIndex = 1
        '
        'Msg3Txt
        '
        Me.Msg3Txt.Location = New System.Drawing.Point(8, 66)
        Me.Msg3Txt.Name = "Msg3Txt"
        Me.Msg3Txt.ReadOnly = True
        Me.Msg3Txt.Size = New System.Drawing.Size(244, 19)
        Me.Msg3Txt.TabIndex = 2
        '
        'MsgSetBtn
        '
        Me.MsgSetBtn.Location = New System.Drawing.Point(132, 92)
        Me.MsgSetBtn.Name = "MsgSetBtn"
        Me.MsgSetBtn.Size = New System.Drawing.Size(120, 23)
        Me.MsgSetBtn.TabIndex = 3
        Me.MsgSetBtn.Text = "メッセージ設定..."
        Me.MsgSetBtn.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 172)
        Me.Controls.Add(Me.MsgField)
        Me.Controls.Add(Me.VoiceOptCheck)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = "Mtlite エディタ"
        Me.MsgField.ResumeLayout(False)
        Me.MsgField.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VoiceOptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MsgField As System.Windows.Forms.GroupBox
    Friend WithEvents Msg3Txt As System.Windows.Forms.TextBox
    Friend WithEvents Msg2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Msg1Txt As System.Windows.Forms.TextBox
    Friend WithEvents MsgSetBtn As System.Windows.Forms.Button
End Class

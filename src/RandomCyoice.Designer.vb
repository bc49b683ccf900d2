<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RandomCyoice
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt_NumSt = New System.Windows.Forms.TextBox
        Me.txt_NumEd = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbl_CyoiceNum = New System.Windows.Forms.Label
        Me.cmd_Cyoice = New System.Windows.Forms.Button
        Me.cmd_End = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(246, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "指定された範囲内から、適当な数値を表示します。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(60, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "下限"
        '
        'txt_NumSt
        '
        Me.txt_NumSt.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_NumSt.Location = New System.Drawing.Point(95, 44)
        Me.txt_NumSt.MaxLength = 4
        Me.txt_NumSt.Name = "txt_NumSt"
        Me.txt_NumSt.Size = New System.Drawing.Size(33, 19)
        Me.txt_NumSt.TabIndex = 1
        Me.txt_NumSt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_NumEd
        '
        Me.txt_NumEd.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt_NumEd.Location = New System.Drawing.Point(192, 44)
        Me.txt_NumEd.MaxLength = 4
        Me.txt_NumEd.Name = "txt_NumEd"
        Me.txt_NumEd.Size = New System.Drawing.Size(33, 19)
        Me.txt_NumEd.TabIndex = 2
        Me.txt_NumEd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(157, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "上限"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(134, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "～"
        '
        'lbl_CyoiceNum
        '
        Me.lbl_CyoiceNum.AutoEllipsis = True
        Me.lbl_CyoiceNum.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_CyoiceNum.Location = New System.Drawing.Point(2, 79)
        Me.lbl_CyoiceNum.Name = "lbl_CyoiceNum"
        Me.lbl_CyoiceNum.Size = New System.Drawing.Size(274, 31)
        Me.lbl_CyoiceNum.TabIndex = 6
        Me.lbl_CyoiceNum.Text = "1234"
        Me.lbl_CyoiceNum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmd_Cyoice
        '
        Me.cmd_Cyoice.Location = New System.Drawing.Point(80, 123)
        Me.cmd_Cyoice.Name = "cmd_Cyoice"
        Me.cmd_Cyoice.Size = New System.Drawing.Size(120, 38)
        Me.cmd_Cyoice.TabIndex = 7
        Me.cmd_Cyoice.Text = "Cyoice Start"
        Me.cmd_Cyoice.UseVisualStyleBackColor = True
        '
        'cmd_End
        '
        Me.cmd_End.Location = New System.Drawing.Point(109, 180)
        Me.cmd_End.Name = "cmd_End"
        Me.cmd_End.Size = New System.Drawing.Size(52, 28)
        Me.cmd_End.TabIndex = 8
        Me.cmd_End.Text = "終了"
        Me.cmd_End.UseVisualStyleBackColor = True
        '
        'RandomCyoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(273, 220)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmd_End)
        Me.Controls.Add(Me.cmd_Cyoice)
        Me.Controls.Add(Me.lbl_CyoiceNum)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_NumEd)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_NumSt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "RandomCyoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RandomCyoice"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_NumSt As System.Windows.Forms.TextBox
    Friend WithEvents txt_NumEd As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_CyoiceNum As System.Windows.Forms.Label
    Friend WithEvents cmd_Cyoice As System.Windows.Forms.Button
    Friend WithEvents cmd_End As System.Windows.Forms.Button

End Class

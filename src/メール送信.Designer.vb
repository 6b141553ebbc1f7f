<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class メール送信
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
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txt本文 = New System.Windows.Forms.TextBox()
        Me.txt発信元 = New System.Windows.Forms.TextBox()
        Me.txtURL = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSMTP = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt件名 = New System.Windows.Forms.TextBox()
        Me.txt宛先 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(193, 365)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 29)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "キャンセル"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(69, 365)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 29)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "送信"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txt本文
        '
        Me.txt本文.Location = New System.Drawing.Point(59, 168)
        Me.txt本文.Multiline = True
        Me.txt本文.Name = "txt本文"
        Me.txt本文.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt本文.Size = New System.Drawing.Size(256, 178)
        Me.txt本文.TabIndex = 12
        Me.txt本文.Text = "　前略、貴事業所にお願いする「サービス利用者割当表」を添付資料として、また、下記のマイマップURLを送付致しますのでご査収ください。"
        '
        'txt発信元
        '
        Me.txt発信元.Location = New System.Drawing.Point(79, 49)
        Me.txt発信元.Name = "txt発信元"
        Me.txt発信元.Size = New System.Drawing.Size(176, 19)
        Me.txt発信元.TabIndex = 13
        '
        'txtURL
        '
        Me.txtURL.Location = New System.Drawing.Point(34, 141)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Size = New System.Drawing.Size(267, 19)
        Me.txtURL.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(21, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 12)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "サービス利用者(マイマップ）URL："
        '
        'txtSMTP
        '
        Me.txtSMTP.Location = New System.Drawing.Point(34, 22)
        Me.txtSMTP.Name = "txtSMTP"
        Me.txtSMTP.Size = New System.Drawing.Size(221, 19)
        Me.txtSMTP.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(21, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "送信サーバー（SMTP)　： "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(23, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 12)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "本文： "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(21, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 12)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "件名： "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(32, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 12)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "To： "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(23, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 12)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "From："
        '
        'txt件名
        '
        Me.txt件名.Location = New System.Drawing.Point(79, 103)
        Me.txt件名.Name = "txt件名"
        Me.txt件名.Size = New System.Drawing.Size(221, 19)
        Me.txt件名.TabIndex = 11
        Me.txt件名.Text = "サービス利用者割当表送付の件"
        '
        'txt宛先
        '
        Me.txt宛先.Location = New System.Drawing.Point(79, 76)
        Me.txt宛先.Name = "txt宛先"
        Me.txt宛先.Size = New System.Drawing.Size(176, 19)
        Me.txt宛先.TabIndex = 13
        '
        'メール送信
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(336, 409)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txt本文)
        Me.Controls.Add(Me.txt宛先)
        Me.Controls.Add(Me.txt発信元)
        Me.Controls.Add(Me.txtURL)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt件名)
        Me.Controls.Add(Me.txtSMTP)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "メール送信"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txt本文 As System.Windows.Forms.TextBox
    Friend WithEvents txt発信元 As System.Windows.Forms.TextBox
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtSMTP As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt件名 As System.Windows.Forms.TextBox
    Friend WithEvents txt宛先 As System.Windows.Forms.TextBox
End Class

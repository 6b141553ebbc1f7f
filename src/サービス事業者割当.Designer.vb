<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class サービス事業者割当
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
        Me.cbo介護スタッフ = New System.Windows.Forms.ComboBox()
        Me.btnメール送信 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cbo介護スタッフ
        '
        Me.cbo介護スタッフ.FormattingEnabled = True
        Me.cbo介護スタッフ.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cbo介護スタッフ.Location = New System.Drawing.Point(23, 22)
        Me.cbo介護スタッフ.Name = "cbo介護スタッフ"
        Me.cbo介護スタッフ.Size = New System.Drawing.Size(200, 20)
        Me.cbo介護スタッフ.TabIndex = 0
        '
        'btnメール送信
        '
        Me.btnメール送信.Location = New System.Drawing.Point(23, 58)
        Me.btnメール送信.Name = "btnメール送信"
        Me.btnメール送信.Size = New System.Drawing.Size(92, 29)
        Me.btnメール送信.TabIndex = 1
        Me.btnメール送信.Text = "メール送信"
        Me.btnメール送信.UseVisualStyleBackColor = True
        '
        'サービス事業者割当
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(248, 104)
        Me.Controls.Add(Me.btnメール送信)
        Me.Controls.Add(Me.cbo介護スタッフ)
        Me.Name = "サービス事業者割当"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "サービス事業者割当"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cbo介護スタッフ As System.Windows.Forms.ComboBox
    Friend WithEvents btnメール送信 As System.Windows.Forms.Button
End Class

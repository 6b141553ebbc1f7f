''' <summary>
''' Checks what the mail form fills in when it is opened from サービス事業者割当 for a chosen provider: the
''' SMTP server, sender, recipient, map URL and body. MailFields opens the form and reads its fields
''' from a timer tick. It then clicks Button2 so that the click on btnメール送信 returns, and it hands
''' back the fields it read. If the mail form was never seen, the fields stay Nothing.
''' </summary>
Public Class MailTests
    ''' <summary>Chooses a provider on サービス事業者割当, opens the mail form and returns its fields.</summary>
    Private Shared Function MailFields(ByVal form As 登録, ByVal provider As String) As String()
        Dim fields As String() = Nothing
        Dim watcher As New Timer() With {.Interval = 50}
        AddHandler watcher.Tick,
            Sub()
                Dim mail As メール送信 = Application.OpenForms.OfType(Of メール送信)().FirstOrDefault()
                If mail Is Nothing OrElse Not mail.Visible Then Return
                ' The timer stops first so the fields are read once, from the first visible mail
                ' form.
                watcher.Stop()
                fields = {mail.txtSMTP.Text, mail.txt発信元.Text, mail.txt宛先.Text, mail.txtURL.Text, mail.txt本文.Text}
                mail.Button2.PerformClick()
            End Sub
        form.TabControl1.SelectedTab = form.tab利用者
        Pump()
        form.btn担当者割当.PerformClick()
        Dim assign As サービス事業者割当 = わりあてくん体験版.My.MyProject.Forms.サービス事業者割当
        Pump()
        Try
            Assert.Contains("ひまわり介護", assign.cbo介護スタッフ.Items.Cast(Of String)())
            assign.cbo介護スタッフ.Text = provider
            watcher.Start()
            assign.btnメール送信.PerformClick()
            Return fields
        Finally
            watcher.Stop()
            わりあてくん体験版.My.MyProject.Forms.メール送信 = Nothing
            Close(assign)
        End Try
    End Function

    <Fact>
    Public Sub メール送信_FillsFromTheOfficeOfTheChosenProvider()
        Dim db As New TestDatabase()
        ' Both providers have different addresses and map URLs, so the expected values show that
        ' the chosen provider's row is used and not the first row.
        db.Execute("INSERT INTO サービス提供事業者 (整理番号, 事業所名, メールアドレス, MapURL) VALUES (1, 'あおば介護', 'aoba@example.jp', 'http://map.example/2'), (2, 'ひまわり介護', 'himawari@example.jp', 'http://map.example/1');" &
                   "INSERT INTO 居宅介護支援事業所 (整理番号, 事業所名, メールアドレス, SMTP, 居宅サービス事業者) VALUES (1, 'みなと居宅介護支援', 'minato@example.jp', 'smtp.example.jp', 'ひまわり介護');")
        Dim form As 登録 = Open登録()
        Try
            Dim fields As String() = MailFields(form, "ひまわり介護")
            ' The SMTP server and sender come from the support office, and the recipient and URL
            ' come from the provider.
            Assert.Equal({"smtp.example.jp", "minato@example.jp", "himawari@example.jp", "http://map.example/1"}, fields.Take(4))
            Assert.StartsWith("ひまわり介護殿" & vbCrLf & vbCrLf & "　前略、", fields(4))
            Assert.EndsWith("マイマップURL： http://map.example/1" & vbCrLf & vbCrLf & "みなと居宅介護支援" & vbCrLf & "minato@example.jp", fields(4))

            ' A choice that matches no office leaves the fields as the designer set them; the SMTP
            ' server typed on 登録 is carried over.
            form.TabControl1.SelectedTab = form.tabサービス事業者
            Pump()
            form.txtSMTP.Text = "mail.example.jp"
            fields = MailFields(form, "どこにもない事業所")
            ' The office's server would be smtp.example.jp, so mail.example.jp shows that the box
            ' on 登録 was used.
            Assert.Equal({"mail.example.jp", "", "", ""}, fields.Take(4))
            Assert.StartsWith("　前略、", fields(4))
        Finally
            Close(form)
        End Try
    End Sub
End Class

Public Class PostalCodeTests
    <Fact>
    Public Sub 郵便番号変換_WritesTheAddressWithoutThePrefecture()
        Dim db As New TestDatabase()
        db.Execute("INSERT INTO 郵便番号 (郵便番号, 都道府県, 市区町村, 地名) VALUES ('231-0023', '神奈川県', '横浜市中区', '山下町'), ('100-0001', '東京都', '千代田区', '千代田');")
        Dim form As 登録 = Open登録()
        Try
            form.txt郵便番号.Text = "231-0023"
            form.btn郵便番号変換.PerformClick()
            Assert.Equal("横浜市中区山下町", form.txt所在地.Text)
            Assert.Equal("2級地", form.txt級地区分.Text)

            form.txt介護支援事業者郵便番号.Text = "100-0001"
            form.btn介護支援事業者郵便番号変換.PerformClick()
            Assert.Equal("千代田区千代田", form.txt介護支援事業者住所.Text)

            form.TabControl1.SelectedTab = form.tab利用者
            Pump()
            form.txt受給者郵便番号.Text = "231-0023"
            form.btnサービス受給者郵便番号変換.PerformClick()
            Assert.Equal("横浜市中区山下町", form.txt住所.Text)
        Finally
            Close(form)
        End Try
    End Sub

    <Fact>
    Public Sub 郵便番号変換_LeavesTheAddressWhenTheCodeIsUnknown()
        Dim db As New TestDatabase()
        db.Execute("INSERT INTO 郵便番号 (郵便番号, 都道府県, 市区町村, 地名) VALUES ('231-0023', '神奈川県', '横浜市中区', '山下町');")
        Dim form As 登録 = Open登録()
        Try
            form.txt所在地.Text = "横浜市西区"
            form.txt郵便番号.Text = "999-9999"
            form.btn郵便番号変換.PerformClick()
            Assert.Equal("横浜市西区", form.txt所在地.Text)
        Finally
            Close(form)
        End Try
    End Sub
End Class

''' <summary>
''' Checks the postal-code buttons on both tabs of 登録. Each looks up the code in 郵便番号 and writes the
''' city and place name, without the prefecture, into its address box. The test then checks that
''' saving writes those boxes to their tables. A second test shows that an unknown code leaves the
''' box untouched.
''' </summary>
Public Class PostalCodeTests
    <Fact>
    Public Sub 郵便番号変換_WritesTheAddressWithoutThePrefecture()
        Dim db As New TestDatabase()
        db.Execute("INSERT INTO 郵便番号 (郵便番号, 都道府県, 市区町村, 地名) VALUES ('231-0023', '神奈川県', '横浜市中区', '山下町'), ('100-0001', '東京都', '千代田区', '千代田');" &
                   "INSERT INTO 居宅介護支援事業所 (整理番号, 事業所名, 住所) VALUES (1, 'みなと居宅介護支援', '横浜市西区');" &
                   "INSERT INTO サービス提供事業者 (整理番号, 事業所名) VALUES (1, '一番介護');" &
                   "INSERT INTO サービス受給者 (整理番号, 氏名) VALUES (1, '佐藤 花子');")
        Dim form As 登録 = Open登録()
        Try
            form.txt郵便番号.Text = "231-0023"
            form.btn郵便番号変換.PerformClick()
            Assert.Equal("横浜市中区山下町", form.txt所在地.Text)
            ' The grade is filled as a result of the address that the button wrote into txt所在地.
            Assert.Equal("2級地", form.txt級地区分.Text)

            form.txt介護支援事業者郵便番号.Text = "100-0001"
            form.btn介護支援事業者郵便番号変換.PerformClick()
            ' The 介護支援事業者 boxes write to サービス提供事業者, as the assertion on its 住所 below shows.
            Assert.Equal("千代田区千代田", form.txt介護支援事業者住所.Text)

            form.TabControl1.SelectedTab = form.tab利用者
            Pump()
            form.txt受給者郵便番号.Text = "231-0023"
            form.btnサービス受給者郵便番号変換.PerformClick()
            Assert.Equal("横浜市中区山下町", form.txt住所.Text)

            ' 登録 saves what the buttons wrote into the bound boxes.
            form.cmdUpdate.PerformClick()
            Assert.Equal("横浜市中区山下町", db.Scalar("SELECT 住所 FROM 居宅介護支援事業所"))
            Assert.Equal("2級地", db.Scalar("SELECT 級地区分 FROM 居宅介護支援事業所"))
            ' The seeded rows start without these addresses, so each value read back must come
            ' from the save.
            Assert.Equal("千代田区千代田", db.Scalar("SELECT 住所 FROM サービス提供事業者"))
            Assert.Equal("横浜市中区山下町", db.Scalar("SELECT 住所 FROM サービス受給者"))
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
            ' The box keeps the address typed before, so a code with no row writes nothing rather
            ' than an empty string.
            Assert.Equal("横浜市西区", form.txt所在地.Text)
        Finally
            Close(form)
        End Try
    End Sub
End Class

''' <summary>
''' Each test seeds a fresh TestDatabase before opening 登録, then checks the form: loading shows the
''' seeded rows on both tabs, and 閉じる disposes it.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub Load_ShowsTheDatabaseRows()
        Dim db As New TestDatabase()
        db.Execute("INSERT INTO サービス提供事業者 (整理番号, 事業所番号, 事業所名) VALUES (1, 1234567, 'ひまわり介護'), (2, 7654321, 'さくら訪問介護');" &
                   "INSERT INTO 居宅介護支援事業所 (整理番号, 事業所名) VALUES (1, 'みなと居宅介護支援');" &
                   "INSERT INTO サービス受給者 (整理番号, 氏名, 利用日月) VALUES (1, '佐藤 花子', 1);")
        Dim form As 登録 = Open登録()
        Try
            Assert.Equal("みなと居宅介護支援", form.txt事業所名.Text)
            form.TabControl1.SelectedIndex = 1
            ' The second tab's controls are checked only after selecting it and calling Pump.
            Pump()
            Assert.Equal("佐藤 花子", form.txt受給者氏名.Text)
            Assert.Equal(CheckState.Checked, form.chk利用日月.CheckState)
            ' The grid has three rows against a binding count of 2, so the trailing row's name
            ' cell is Nothing.
            Assert.Equal({"ひまわり介護", "さくら訪問介護", Nothing}, form.サービス提供事業者DataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Cells(2).Value))
            Assert.Equal(2, form.サービス提供事業者BindingSource.Count)
        Finally
            Close(form)
        End Try
    End Sub

    <Fact>
    Public Sub 閉じる_ClosesTheForm()
        Dim db As New TestDatabase()
        db.Execute("INSERT INTO 居宅介護支援事業所 (整理番号) VALUES (1);")
        Dim form As 登録 = Open登録()
        form.btn閉じる.PerformClick()
        Assert.True(PumpUntil(Function() form.IsDisposed))
    End Sub
End Class

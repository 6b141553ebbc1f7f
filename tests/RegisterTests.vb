''' <summary>
''' Checks the navigation and edit buttons of 登録 against the seeded tables. The buttons act on the
''' table of the tab in view, and each tab keeps its own position. Edits reach the database only
''' through cmdUpdate, and only after focus has left the edited box, which Type reproduces. A
''' navigation-only session must leave every row unchanged.
''' </summary>
Public Class RegisterTests
    ''' <summary>
    ''' Seeds three providers, one support office and two recipients, which the positions and counts
    ''' below rely on.
    ''' </summary>
    Private Shared Function WithRows() As TestDatabase
        Dim db As New TestDatabase()
        db.Execute("INSERT INTO サービス提供事業者 (整理番号, 事業所番号, 事業所名) VALUES (1, 1111111, '一番介護'), (2, 2222222, '二番介護'), (3, 3333333, '三番介護');" &
                   "INSERT INTO 居宅介護支援事業所 (整理番号, 事業所名) VALUES (1, 'みなと居宅介護支援');" &
                   "INSERT INTO サービス受給者 (整理番号, 氏名) VALUES (1, '佐藤 花子'), (2, '鈴木 一郎');")
        Return db
    End Function

    ''' <summary>Types into a box as a user does: focus, text, then focus leaves it.</summary>
    Private Shared Sub Type(ByVal form As 登録, ByVal box As Control, ByVal text As String)
        box.Focus()
        box.Text = text
        ' A WinForms binding writes a box back to its row on validation by default, which happens
        ' when focus leaves the box; without this step cmdUpdate would save the old value.
        form.cmdUpdate.Focus()
        Pump()
    End Sub

    <Fact>
    Public Sub PanelButtons_MoveThroughTheTableOfTheTabInView()
        Dim db As TestDatabase = WithRows()
        Dim form As 登録 = Open登録()
        Try
            ' From the last provider, Previous gives 二番介護, First gives 一番介護 and Next gives 二番介護
            ' again.
            form.btnLast.PerformClick()
            Assert.Equal("三番介護", form.txt介護支援事業所名.Text)
            form.btnPrevious.PerformClick()
            Assert.Equal("二番介護", form.txt介護支援事業所名.Text)
            form.btnFirst.PerformClick()
            Assert.Equal("一番介護", form.txt介護支援事業所名.Text)
            form.btnNext.PerformClick()
            Assert.Equal("二番介護", form.txt介護支援事業所名.Text)

            form.TabControl1.SelectedTab = form.tab利用者
            Pump()
            form.btnLast.PerformClick()
            Assert.Equal("鈴木 一郎", form.txt受給者氏名.Text)
            form.btnFirst.PerformClick()
            Assert.Equal("佐藤 花子", form.txt受給者氏名.Text)
            ' The providers stayed where they were.
            Assert.Equal("二番介護", form.txt介護支援事業所名.Text)

            ' Back on this tab, Next goes from the kept position 二番介護 to 三番介護, not from the first
            ' row.
            form.TabControl1.SelectedTab = form.tabサービス事業者
            Pump()
            form.btnNext.PerformClick()
            Assert.Equal("三番介護", form.txt介護支援事業所名.Text)
        Finally
            Close(form)
        End Try
    End Sub

    <Fact>
    Public Sub 登録_SavesAnAddedProvider()
        Dim db As TestDatabase = WithRows()
        Dim form As 登録 = Open登録()
        Try
            form.btnAddNew.PerformClick()
            Type(form, form.txt介護支援事業者整理番号, "4")
            Type(form, form.txt介護支援事業所名, "四番介護")
            form.cmdUpdate.PerformClick()
            Assert.Equal("四番介護", db.Scalar("SELECT 事業所名 FROM サービス提供事業者 WHERE 整理番号 = 4"))
            ' SQLite returns integers as 64-bit values, hence the Long literal; a count of 4 shows
            ' that the three seeded rows were kept.
            Assert.Equal(4L, db.Scalar("SELECT COUNT(*) FROM サービス提供事業者"))
        Finally
            Close(form)
        End Try
    End Sub

    <Fact>
    Public Sub 登録_SavesAnEditedRecipient()
        Dim db As TestDatabase = WithRows()
        Dim form As 登録 = Open登録()
        Try
            form.TabControl1.SelectedTab = form.tab利用者
            Pump()
            form.btnNext.PerformClick()
            Type(form, form.txt受給者氏名, "鈴木 次郎")
            form.cmdUpdate.PerformClick()
            Assert.Equal("鈴木 次郎", db.Scalar("SELECT 氏名 FROM サービス受給者 WHERE 整理番号 = 2"))
            ' Row 1 is checked too, so that a save that wrote the name to every row would fail.
            Assert.Equal("佐藤 花子", db.Scalar("SELECT 氏名 FROM サービス受給者 WHERE 整理番号 = 1"))
        Finally
            Close(form)
        End Try
    End Sub

    <Fact>
    Public Sub 登録抹消_RemovesTheCurrentRecord()
        Dim db As TestDatabase = WithRows()
        Dim form As 登録 = Open登録()
        Try
            form.btnNext.PerformClick()
            form.btnDelete.PerformClick()
            Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM サービス提供事業者 WHERE 整理番号 = 2"))
            Assert.Equal(2L, db.Scalar("SELECT COUNT(*) FROM サービス提供事業者"))
            ' The row with 整理番号 2 is gone from both the table and the BindingSource, and the other
            ' two remain.
            Assert.Equal(2, form.サービス提供事業者BindingSource.Count)
        Finally
            Close(form)
        End Try
    End Sub

    <Fact>
    Public Sub 登録_WithNoEditLeavesEveryRowAsItWas()
        Dim db As TestDatabase = WithRows()
        ' Addresses and a grade are set first, so a save that recomputed or cleared them would
        ' show up in the row dumps.
        db.Execute("UPDATE 居宅介護支援事業所 SET 住所 = '横浜市中区山下町', 級地区分 = '2級地';" &
                   "UPDATE サービス提供事業者 SET 住所 = '横浜市西区' WHERE 整理番号 = 1;" &
                   "UPDATE サービス受給者 SET 住所 = '横浜市南区' WHERE 整理番号 = 1;")
        Dim tables As String() = {"サービス受給者", "サービス提供事業者", "居宅介護支援事業所"}
        Dim before As String() = tables.Select(Function(table) db.Rows(table)).ToArray()
        Dim form As 登録 = Open登録()
        Try
            form.btnLast.PerformClick()
            form.btnFirst.PerformClick()
            form.TabControl1.SelectedTab = form.tab利用者
            Pump()
            form.btnNext.PerformClick()
            form.btnFirst.PerformClick()
            form.cmdUpdate.PerformClick()
            ' The full rows of all three tables are compared before and after, so any column
            ' rewritten by the save fails the test.
            Assert.Equal(before, tables.Select(Function(table) db.Rows(table)).ToArray())
        Finally
            Close(form)
        End Try
    End Sub
End Class

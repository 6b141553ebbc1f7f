''' <summary>
''' Checks the service-code grid DataGridView1 that choosing a 介護の種類 on the recipient tab fills. It
''' checks that the grid shows only the rows of the chosen kind. It also checks that after a sort,
''' moving to the new-row line keeps the data row and the column.
''' </summary>
Public Class ServiceCodeTests
    Private Shared Function Open介護の種類(ByVal kind As String) As 登録
        Dim form As 登録 = Open登録()
        form.TabControl1.SelectedTab = form.tab利用者
        Pump()
        form.cbo介護の種類.SelectedItem = kind
        Pump()
        Return form
    End Function

    <Fact>
    Public Sub 介護の種類_ShowsTheServiceCodesOfThatKind()
        Dim db As New TestDatabase()
        db.Execute("INSERT INTO [訪問介護] (サービスコード, サービス内容略称, 算定項目, 合成単位数, 算定単位, 介護の種類) VALUES ('111111', '身体介護1', '20分以上30分未満', 245, '1回につき', '訪問介護'), ('111211', '身体介護2', '30分以上1時間未満', 388, '1回につき', '訪問介護');" &
                   "INSERT INTO [訪問看護] (サービスコード, サービス内容略称) VALUES ('131111', '訪看I1');")
        Dim form As 登録 = Open介護の種類("訪問介護")
        Try
            ' The new-row line has no data and is left out.
            Dim rows = form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow)
            Assert.Equal({"身体介護1", "身体介護2"}, rows.Select(Function(row) row.Cells("サービス内容略称").Value.ToString()))
            ' CDbl accepts whichever numeric type the column holds, so the units compare as 245
            ' and 388.
            Assert.Equal({245.0, 388.0}, rows.Select(Function(row) CDbl(row.Cells("合成単位数").Value)))
        Finally
            Close(form)
        End Try
    End Sub

    <Fact>
    Public Sub 介護の種類_ANewRowAfterSortingAddsOneEmptyRowAndKeepsTheCodes()
        Dim db As New TestDatabase()
        db.Execute("INSERT INTO [訪問看護] (サービスコード, サービス内容略称, 算定項目) VALUES ('131111', '訪看I1', 'イ');")
        Dim form As 登録 = Open介護の種類("訪問看護")
        Try
            Dim grid As DataGridView = form.DataGridView1
            grid.Sort(grid.Columns("算定項目"), ComponentModel.ListSortDirection.Ascending)
            ' Column 2 of the new-row line; the grid is expected to keep the current cell in that
            ' column.
            grid.CurrentCell = grid(2, grid.NewRowIndex)
            Pump()
            Assert.Equal("131111", grid(0, 0).Value)
            ' One data row plus the new-row line: the row was neither lost nor doubled.
            Assert.Equal(2, grid.Rows.Count)
            Assert.Equal(2, grid.CurrentCell.ColumnIndex)
        Finally
            Close(form)
        End Try
    End Sub
End Class

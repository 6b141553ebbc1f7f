Public Class SmallJobsTests
    Private Shared Function WholeYears(ByVal birth As Date) As Integer
        Dim years As Integer = Date.Today.Year - birth.Year
        If Date.Today < birth.AddYears(years) Then years -= 1
        Return years
    End Function

    Private Shared Function Age(ByVal form As 登録, ByVal birthDate As String) As String
        form.txt受給者生年月日.Text = birthDate
        form.btnサービス受給者年齢変換.PerformClick()
        Return form.txt利用者年齢.Text
    End Function

    <Fact>
    Public Sub 年齢変換_GivesWholeYearsForEachEra()
        Dim db As New TestDatabase()
        Dim form As 登録 = Open登録()
        Try
            form.TabControl1.SelectedIndex = 1
            Pump()
            Assert.Equal(CStr(WholeYears(New Date(1874, 12, 25))), Age(form, "M7/12/25"))
            Assert.Equal(CStr(WholeYears(New Date(1918, 1, 25))), Age(form, "T7/1/25"))
            Assert.Equal(CStr(WholeYears(New Date(1970, 11, 3))), Age(form, "S45/11/03"))
            ' A birthday later in this month has not come yet this year.
            If Date.Today.Day < Date.DaysInMonth(Date.Today.Year, Date.Today.Month) Then
                Dim later As Date = New Date(1970, Date.Today.Month, Date.Today.Day + 1)
                Assert.Equal(CStr(Date.Today.Year - 1970 - 1), Age(form, "S45/" & later.Month & "/" & later.Day.ToString("00")))
            End If
            ' An empty box leaves the age as it was.
            form.txt利用者年齢.Text = "99"
            Assert.Equal("99", Age(form, ""))
        Finally
            Close(form)
        End Try
    End Sub

    <Fact>
    Public Sub 所在地_SetsTheAreaGrade()
        Dim db As New TestDatabase()
        Dim form As 登録 = Open登録()
        Try
            Dim grades As New Dictionary(Of String, String) From {
                {"東京都新宿区西新宿", "1級地"}, {"横浜市中区山下町", "2級地"}, {"さいたま市浦和区", "4級地"},
                {"札幌市中央区", "7級地"}, {"北海道上川郡美瑛町", "その他"}}
            For Each address In grades
                form.txt所在地.Text = address.Key
                Assert.Equal(address.Value, form.txt級地区分.Text)
            Next
        Finally
            Close(form)
        End Try
    End Sub

    <Fact>
    Public Sub Timer1_ShowsTheDateAndTime()
        Dim db As New TestDatabase()
        Dim form As 登録 = Open登録()
        Try
            Assert.True(PumpUntil(Function() form.ToolStripStatusLabel2.Text <> "ToolStripStatusLabel2"))
            Assert.Equal(Date.Today.ToLongDateString(), form.ToolStripStatusLabel2.Text)
            Assert.True(Math.Abs((Date.Parse(form.ToolStripStatusLabel3.Text) - Date.Now).TotalMinutes) < 1)
        Finally
            Close(form)
        End Try
    End Sub

    <Fact>
    Public Sub FormatFields_TurnTheImeOffOnEnter()
        Dim db As New TestDatabase()
        Dim form As 登録 = Open登録()
        Try
            form.TabControl1.SelectedIndex = 1
            Pump()
            For Each box In {form.txt受給者生年月日, form.txt時間帯開始, form.txt時間帯終了}
                Assert.NotEqual(ImeMode.Off, box.ImeMode)
                box.Focus()
                Pump()
                Assert.Equal(ImeMode.Off, box.ImeMode)
            Next
        Finally
            Close(form)
        End Try
    End Sub
End Class

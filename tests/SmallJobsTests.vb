''' <summary>
''' Covers small jobs of 登録: the age button for each era, the area grade that follows the address,
''' the date and time in the status bar, and turning the IME off in format boxes. Each expected
''' value is computed from today's date, so the tests hold on any day.
''' </summary>
Public Class SmallJobsTests
    ''' <summary>
    ''' Counts full years by subtracting the years and taking one off if this year's birthday is
    ''' still ahead. For example, someone born 1970-11-03 is 54 on 2025-06-01, since 2025-11-03 is
    ''' later.
    ''' </summary>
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
            ' M7, T7 and S45 are 1874, 1918 and 1970, since Meiji 1, Taisho 1 and Showa 1 are
            ' 1868, 1912 and 1926.
            Assert.Equal(CStr(WholeYears(New Date(1874, 12, 25))), Age(form, "M7/12/25"))
            Assert.Equal(CStr(WholeYears(New Date(1918, 1, 25))), Age(form, "T7/1/25"))
            Assert.Equal(CStr(WholeYears(New Date(1970, 11, 3))), Age(form, "S45/11/03"))
            ' A birthday later in this month has not come yet this year.
            If Date.Today.Day < Date.DaysInMonth(Date.Today.Year, Date.Today.Month) Then
                Dim later As Date = New Date(1970, Date.Today.Month, Date.Today.Day + 1)
                ' That birthday is still to come this year, so the age is one less than the
                ' difference of the years.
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
            ' Some addresses share a place name, such as 八千代市 and 八千代町, the two 栄町, the two 坂町 and
            ' 岬町, yet have different grades, so the grade must depend on more than a name found in
            ' the text.
            Dim grades As New Dictionary(Of String, String) From {
                {"東京都新宿区西新宿", "1級地"}, {"横浜市中区山下町", "2級地"}, {"さいたま市浦和区", "4級地"},
                {"札幌市中央区", "7級地"}, {"北海道上川郡美瑛町", "その他"},
                {"東大阪市荒本北", "5級地"}, {"北名古屋市熊之庄", "6級地"}, {"東広島市西条町", "7級地"},
                {"木更津市富士見", "7級地"}, {"三重県津市西丸之内", "6級地"}, {"大分県中津市豊田町", "その他"},
                {"泉大津市東雲町", "6級地"}, {"兵庫県西宮市六湛寺町", "3級地"}, {"愛知県一宮市本町", "7級地"},
                {"奈良県橿原市八木町", "7級地"}, {"広島県安芸郡坂町平成ヶ浜", "7級地"}, {"船橋市湊町", "4級地"},
                {"入間郡毛呂山町中央", "7級地"}, {"大田原市本町", "7級地"}, {"太宰府市観世音寺", "6級地"},
                {"下都賀郡野木町丸林", "6級地"}, {"八千代市大和田", "6級地"}, {"茨城県結城郡八千代町菅谷", "7級地"},
                {"袖ヶ浦市奈良輪", "6級地"}, {"筑紫郡那珂川町西畑", "6級地"}, {"ひたちなか市東石川", "7級地"},
                {"猿島郡境町旭町", "7級地"}, {"茂原市道表", "7級地"}, {"東金市東岩崎", "7級地"}, {"流山市平和台", "7級地"},
                {"清須市須ケ口", "7級地"}, {"青森県青森市栄町", "その他"}, {"千葉県印旛郡栄町安食", "6級地"},
                {"秋田県横手市大森町", "その他"}, {"新潟県村上市坂町", "その他"}, {"千葉県いすみ市岬町長者", "その他"},
                {"三重県桑名郡木曽岬町", "7級地"}, {"三重県三重郡朝日町", "7級地"}, {"新潟県長岡市白井町", "その他"}}
            For Each address In grades
                ' The grade is asserted right after the text is set, with no pump or focus change,
                ' so it must follow from the text change itself.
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
            ' The label holds its designer text until the form's timer first writes the date.
            Assert.True(PumpUntil(Function() form.ToolStripStatusLabel2.Text <> "ToolStripStatusLabel2"))
            Assert.Equal(Date.Today.ToLongDateString(), form.ToolStripStatusLabel2.Text)
            ' The time is allowed to differ from now by less than a minute.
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
                ' Each box starts with some IME mode other than Off, so the assertion after Focus
                ' shows that entering the box changed it.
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

''' <summary>
''' Checks the calendar that 登録 shows when the certification-period start box takes focus: how
''' changes of month and year treat the day, the arrows between months, and picking a day. A timer
''' polls the open forms and acts on the calendar from whatever message loop runs while it is shown.
''' The test then checks that the start and end boxes are filled and that 登録 saves both. Focusing
''' the box a second time must open a new calendar.
''' </summary>
Public Class CalendarTests
    ''' <summary>
    ''' Label has no PerformClick, so the protected OnClick is called by reflection to raise Click
    ''' as a user's click would.
    ''' </summary>
    Private Shared Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub DayClicked_WritesTheCertificationPeriod()
        Dim db As New TestDatabase()
        db.Execute("INSERT INTO サービス受給者 (整理番号, 氏名) VALUES (1, '佐藤 花子');")
        Dim form As 登録 = Open登録()
        ' Counts the ticks that found a visible calendar; the handler never stops the timer, so
        ' each later sighting adds one.
        Dim shown As Integer = 0
        Dim months As New List(Of String)
        Dim watcher As New Timer() With {.Interval = 50}
        AddHandler watcher.Tick,
            Sub()
                Dim calendar As Calendar1 = Application.OpenForms.OfType(Of Calendar1)().FirstOrDefault()
                If calendar Is Nothing OrElse Not calendar.Visible Then Return
                shown += 1
                ' On the 31st, a shorter month shows that month; on 29 February, another year shows February.
                Dim day As Reflection.FieldInfo = GetType(Calendar1).GetField("currentDay", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                calendar.cbo月.SelectedIndex = 0
                ' currentDay is set directly to stand for a chosen day, because clicking a day
                ' label ends the calendar, as the last step of this handler shows.
                day.SetValue(calendar, 31)
                calendar.cbo月.SelectedIndex = 1
                months.Add(calendar.cbo月.Text)
                calendar.cbo年.Text = "2028"
                day.SetValue(calendar, 29)
                calendar.cbo年.Text = CStr(Date.Today.Year)
                months.Add(calendar.cbo月.Text)
                ' Index 9 is October, so the next-month arrow gives "11" and the previous-month
                ' arrow brings back "10".
                calendar.cbo月.SelectedIndex = 9
                Click(calendar.lblNextMonth)
                months.Add(calendar.cbo月.Text)
                Click(calendar.lblPrevMonth)
                months.Add(calendar.cbo月.Text)
                ' Day labels are told from the calendar's other labels by their Tag; day 5 of
                ' October makes the start date.
                Click(calendar.Controls.OfType(Of Label)().First(Function(label) label.Visible AndAlso label.Tag IsNot Nothing AndAlso label.Text = "5"))
            End Sub
        Try
            form.TabControl1.SelectedTab = form.tab利用者
            Pump()
            watcher.Start()
            form.txt認定有効期間開始.Focus()
            PumpUntil(Function() shown > 1)
            ' PumpUntil waits the full two seconds for a second sighting and gives up, so a count
            ' of 1 shows that picking the day closed the calendar.
            Assert.Equal(1, shown)
            Assert.Equal({"2", "2", "11", "10"}, months)
            ' Reiwa years are the Western year minus 2018; 2025 gives R7.10.05.
            Assert.Equal("R" & (Date.Today.Year - 2018) & ".10.05", form.txt認定有効期間開始.Text)
            ' The end box is filled without a pick, with 31 March of the following year.
            Assert.Equal("R" & (Date.Today.Year + 1 - 2018) & ".03.31", form.txt認定有効期間終了.Text)
            form.cmdUpdate.PerformClick()
            Assert.Equal("R" & (Date.Today.Year - 2018) & ".10.05", db.Scalar("SELECT 認定有効期間開始 FROM サービス受給者"))
            Assert.Equal("R" & (Date.Today.Year + 1 - 2018) & ".03.31", db.Scalar("SELECT 認定有効期間終了 FROM サービス受給者"))
            ' The next entry opens a new calendar.
            form.txt受給者氏名.Focus()
            form.txt認定有効期間開始.Focus()
            ' A count of 2 needs a fresh visible calendar to appear after focus leaves the box and
            ' comes back.
            Assert.True(PumpUntil(Function() shown = 2))
        Finally
            ' The timer is stopped before the form closes so that it cannot act on a calendar in a
            ' later test.
            watcher.Stop()
            Close(form)
        End Try
    End Sub
End Class

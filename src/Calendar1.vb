''' <summary>
''' Pop-up month grid; picking a day writes the certification-period start and end dates into 登録 as
''' era dates ("H", or "R" from 1 May 2019), then closes.
''' </summary>
Public Class Calendar1
    ''' <summary>
    ''' Grid index (0 to 41) of the day cell that currently has the single-line border;
    ''' lblDays_Click clears that cell before it borders the new one.
    ''' </summary>
    Dim curPosCalendar As Integer
    Dim currentYear As Integer
    ''' <summary>
    ''' Together with currentYear, this is the month the grid shows. currentDay picks the bordered
    ''' cell and is carried through month and year changes.
    ''' </summary>
    Dim currentMonth As Integer
    Dim currentDay As Integer
    ''' <summary>
    ''' The loops fill and use only indexes 0 to 41: six weeks of seven days.
    ''' </summary>
    Dim lblDays(42) As Label

    ''' <summary>
    ''' The labels must exist before UpdateCalendar runs, because it writes text, colour and
    ''' visibility into every lblDays entry.
    ''' </summary>
    Private Sub Calendar1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '
        'lblにイベントを追加
        '
        AddCalendarControls()
        '
        '今日
        '
        currentYear = Now.Year : currentMonth = Now.Month : currentDay = Now.Day
        '
        'カレンダー
        '
        UpdateCalendar()
    End Sub
    '*****************************************************************************
    '*****************************************************************************
    '*****************************************************************************
    Private Sub AddCalendarControls()
        Dim lbl(7) As Label
        Dim days() As String = {"Sun", "Mon", "Tue", "Wed", "Thu", "Fri", "Sat"}
        Dim lblPosX As Integer
        Dim lblPosY As Integer
        Dim lblLeft As Integer = 20
        Dim lblTop As Integer = 10
        Dim lblWidth As Integer = 30
        Dim lblHeight As Integer = 20
        Dim fontBasicEB As New Font("Arial", 8)  'Arial
        Dim fontMediumEB As New Font("Arial", 12)  'Arial
        Dim colorWM As Color = Color.SteelBlue
        Dim colorBack As Color = Color.Gainsboro
        Dim colorSunday As Color = Color.MistyRose
        Dim colorSaturday As Color = Color.Lavender
        '
        'ラベルの追加
        '
        lblPrevMonth.Cursor = Cursors.PanWest
        ' The two arrow labels are wired here in code and not by Handles, so the handlers attach
        ' once, when the form loads.
        AddHandler lblPrevMonth.Click, AddressOf lblPrevMonth_Click
        lblNextMonth.Cursor = Cursors.PanEast
        AddHandler lblNextMonth.Click, AddressOf lblNextMonth_Click

        '
        '曜日
        '
        For i As Integer = 0 To 6
            lbl(i) = New Label
            With lbl(i)
                .Text = days(i)
                .Font = fontBasicEB
                .ForeColor = colorWM
                .Width = lblWidth : .Height = lblHeight
                .TextAlign = ContentAlignment.MiddleCenter
                ' The weekday header sits one label height down, at y = 10 + 20 = 30.
                .Location = New Point(lblLeft + (lblWidth * i), lblTop + lblHeight)
            End With
            Me.Controls.Add(lbl(i))
        Next i
        '
        '日付
        '
        For i As Integer = 0 To 41
            lblDays(i) = New Label
            With lblDays(i)
                .Font = fontMediumEB
                .ForeColor = colorWM
                .Width = lblWidth : .Height = lblHeight
                lblPosX = (lblWidth * (i Mod 7)) + lblLeft
                ' Two label heights down leaves room for the month arrows and the weekday header.
                ' For example, i = 9 is column 2, row 1, at x = 20 + 60 = 80 and y = 20 + 10 + 40
                ' = 70.
                lblPosY = (lblHeight * (i \ 7)) + lblTop + lblHeight * 2
                .Location = New Point(lblPosX, lblPosY)

                .BackColor = colorBack
                If i Mod 7 = 0 Then .BackColor = colorSunday
                If i Mod 7 = 6 Then .BackColor = colorSaturday
                ' The Tag keeps the cell's grid index as text. lblDays_Click uses it to track the
                ' bordered cell, and MouseLeave uses it to work out the weekday colour.
                .Tag = i.ToString
                .Cursor = Cursors.Hand
            End With
            Me.Controls.Add(lblDays(i))
            AddHandler lblDays(i).Click, AddressOf lblDays_Click
            'ラベルのマウスのイベント追加
            AddHandler lblDays(i).MouseEnter, AddressOf lblDays_MouseEnter
            AddHandler lblDays(i).MouseLeave, AddressOf lblDays_MouseLeave
        Next i

    End Sub
    '*****************************************************************************
    '*****************************************************************************
    '*****************************************************************************
    Private Sub UpdateCalendar()
        Dim Dtoday As DateTime = Date.Today
        Dim DfirstDay As New DateTime(currentYear, currentMonth, 1)
        ' DayOfWeek counts Sunday as 0, which matches the Sunday column at index 0. The value is
        ' therefore the number of blank cells before day 1.
        Dim firstWeekDay As Integer = DfirstDay.DayOfWeek
        Dim daysInMonth As Integer = Date.DaysInMonth(currentYear, currentMonth)
        Dim colorToday As Color = Color.Tomato
        Dim colorWM As Color = Color.SteelBlue
        Dim count As Integer = 0
        '
        '年月
        '
        cbo年.Text = currentYear.ToString
        cbo月.Text = currentMonth.ToString
        '
        'カレンダー
        '
        For i As Integer = 0 To 41
            Dim lbl As Label = lblDays(i)

            ' A cell shows a date from the first weekday until the month is used up. For a 30-day
            ' month that starts on a Wednesday (3), cells 3 to 32 show days 1 to 30, and cells 0
            ' to 2 and 33 to 41 are hidden.
            If i >= firstWeekDay And count < daysInMonth Then
                count = (i - firstWeekDay) + 1
                lbl.Text = count.ToString
                lbl.TextAlign = ContentAlignment.MiddleCenter
                lbl.ForeColor = colorWM     '通常の日付の色
                '今日の色・日付
                If count = Dtoday.Day And currentYear = Dtoday.Year And currentMonth = Dtoday.Month Then lbl.ForeColor = colorToday
                ' cbo年 was just set to currentYear, so the year test always matches. These fixed
                ' month and day pairs are coloured the same in every year.
                If count = 1 And currentYear = cbo年.Text And currentMonth = 1 Then lbl.ForeColor = colorToday    '元旦
                If count = 14 And currentYear = cbo年.Text And currentMonth = 1 Then lbl.ForeColor = colorToday    '成人の日
                If count = 11 And currentYear = cbo年.Text And currentMonth = 2 Then lbl.ForeColor = colorToday    '建国記念の日
                If count = 20 And currentYear = cbo年.Text And currentMonth = 3 Then lbl.ForeColor = colorToday  '春分の日
                If count = 29 And currentYear = cbo年.Text And currentMonth = 4 Then lbl.ForeColor = colorToday    '昭和の日
                If count = 3 And currentYear = cbo年.Text And currentMonth = 5 Then lbl.ForeColor = colorToday    '憲法記念日
                If count = 4 And currentYear = cbo年.Text And currentMonth = 5 Then lbl.ForeColor = colorToday    'みどりの日
                If count = 5 And currentYear = cbo年.Text And currentMonth = 5 Then lbl.ForeColor = colorToday    'こどもの日
                If count = 21 And currentYear = cbo年.Text And currentMonth = 7 Then lbl.ForeColor = colorToday    '海の日
                If count = 15 And currentYear = cbo年.Text And currentMonth = 9 Then lbl.ForeColor = colorToday    '敬老の日
                If count = 23 And currentYear = cbo年.Text And currentMonth = 9 Then lbl.ForeColor = colorToday    '秋分の日
                If count = 13 And currentYear = cbo年.Text And currentMonth = 10 Then lbl.ForeColor = colorToday    '体育の日
                If count = 3 And currentYear = cbo年.Text And currentMonth = 11 Then lbl.ForeColor = colorToday    '文化の日
                If count = 24 And currentYear = cbo年.Text And currentMonth = 11 Then lbl.ForeColor = colorToday '勤労感謝の日
                If count = 23 And currentYear = cbo年.Text And currentMonth = 12 Then lbl.ForeColor = colorToday    '天皇誕生日

                lbl.BorderStyle = BorderStyle.None
                lbl.Visible = True
            Else
                lbl.Visible = False
            End If
        Next i

        ' Day 15 in a month that starts on a Wednesday lands in cell 15 + 3 - 1 = 17.
        curPosCalendar = currentDay + firstWeekDay - 1
        lblDays(curPosCalendar).BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub lblPrevMonth_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim D As New DateTime(currentYear, currentMonth, currentDay)
        ' AddMonths keeps the day inside the target month, so 31 March goes back to 28 or 29
        ' February. The later border index then stays on a visible cell.
        D = D.AddMonths(-1)
        currentYear = D.Year : currentMonth = D.Month : currentDay = D.Day
        UpdateCalendar()
    End Sub

    Private Sub lblNextMonth_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim D As New DateTime(currentYear, currentMonth, currentDay)
        D = D.AddMonths(1)
        currentYear = D.Year : currentMonth = D.Month : currentDay = D.Day
        UpdateCalendar()
    End Sub

    Private Sub lblDays_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim regDate As String
        Dim wrk As String
        '
        currentDay = CType(sender, Label).Text
        lblDays(curPosCalendar).BorderStyle = BorderStyle.None
        CType(sender, Label).BorderStyle = BorderStyle.FixedSingle
        curPosCalendar = CType(sender, Label).Tag
        '
        '選択した日付を「H23.01.05」の形式で作成
        '
        '認定有効期間開始の作成
        regDate = IIf(DateSerial(currentYear, currentMonth, currentDay) < #5/1/2019#, "H" & currentYear - 1988, "R" & currentYear - 2018) & "." & currentMonth.ToString("00") & "." & currentDay.ToString("00")

        '6か月後の月の1日の前日を求める
        '認定有効期間終了の作成
        wrk = currentYear.ToString("0000") & "." & currentMonth.ToString("00") & "." & currentDay.ToString("00")
        Dim wrk2 As String
        ' DateSerial carries a month over 12 into the next year. One day before the first of the
        ' month six ahead is the last day of the fifth month after the chosen one. For example,
        ' October 2012 gives 2013-04-01, then 2013-03-31. The chosen day does not change the
        ' result.
        wrk2 = CStr(DateAdd("d", -1, DateSerial(Year(wrk), Month(wrk) + 6, 1)))

        Dim cn As New OleDb.OleDbConnection( _
        "Provider=Microsoft.Jet.OLEDB.4.0;" & _
        "Data Source=C:\わりあてくん体験版\わりあてくん体験版H24FYDB.mdb")
        Dim da As New OleDb.OleDbDataAdapter( _
        "SELECT * FROM サービス受給者 " & _
        " WHERE 整理番号 =" & (Val(登録.txt整理番号.Text)), cn)
        Dim dt As New DataTable()
        ' Fill opens the connection itself and closes it again once the rows are read.
        da.Fill(dt)
        登録.txt認定有効期間開始.Text = regDate
        登録.txt認定有効期間終了.Text = IIf(CDate(wrk2) < #5/1/2019#, "H" & Strings.Left(wrk2, 4) - 1988, "R" & Strings.Left(wrk2, 4) - 2018) & "." & Mid(wrk2, 6, 2) & "." & Strings.Right(wrk2, 2)

        For i As Integer = 0 To 41
            '
            'lblの削除
            '
            Me.Controls.Remove(lblDays(i))
        Next i
        Me.Close()
    End Sub

    Private Sub lblDays_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        CType(sender, Label).BackColor = Color.White
    End Sub

    Private Sub lblDays_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        ' Every cell is recoloured from its Tag, not only the sender. Any cell left white by a
        ' missed MouseEnter or MouseLeave pair returns to its weekday colour.
        Dim x As Integer
        Dim colorBack As Color = Color.Gainsboro    '日付背景色
        Dim colorSunday As Color = Color.MistyRose  '日付日曜日背景色
        Dim colorSaturday As Color = Color.Lavender '日付土曜日背景色

        For i As Integer = 0 To 41
            x = CType(lblDays(i).Tag, Integer) Mod 7 'MOD 7:曜日
            Select Case x
                Case 0              '日曜日
                    lblDays(i).BackColor = colorSunday
                Case 6              '土曜日
                    lblDays(i).BackColor = colorSaturday
                Case Else           '月～金
                    lblDays(i).BackColor = colorBack
            End Select
        Next i
    End Sub


    Private Sub Cancel_Button_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub OK_Button_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.Hand
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub cbo月_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo月.SelectedIndexChanged
        ' The day is kept within the chosen month, as AddMonths does: year 2013, month 2, day 31
        ' gives 28 February. UpdateCalendar then writes the month back to both combos.
        Dim D As Date = DateSerial(cbo年.Text, cbo月.Text, Math.Min(currentDay, Date.DaysInMonth(cbo年.Text, cbo月.Text)))
        currentYear = D.Year : currentMonth = D.Month : currentDay = D.Day
        UpdateCalendar()
    End Sub

    Private Sub cbo年_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo年.SelectedIndexChanged
        ' A year change keeps the month and clamps the day, so 29 February 2012 moved to 2013
        ' becomes 28 February.
        Dim D As Date = DateSerial(cbo年.Text, currentMonth, Math.Min(currentDay, Date.DaysInMonth(cbo年.Text, currentMonth)))
        currentYear = D.Year : currentMonth = D.Month : currentDay = D.Day
        UpdateCalendar()
    End Sub

End Class

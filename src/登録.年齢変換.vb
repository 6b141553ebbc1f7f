' Converts a birth date typed in the recipient birth-date box as a Japanese-era string into an
' age, and shows that age in the user-age box. The click handler reads the era letter M, T or S
' and works out whether the era year and the month have one or two digits from where the
' separators fall. It then builds a Western "yyyy/MM/dd" string and parses it with CDate. The age
' is the whole-year DateDiff, minus one when this year's birthday has not yet arrived.
Partial Public Class 登録
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Expected layout is the era letter, a one- or two-digit era year, a separator, a one- or
    ''' two-digit month, a separator, and a day that is always the last two characters. The day must
    ''' therefore be typed as two digits. If the first character is not M, T or S, no branch runs
    ''' and the age box keeps its old value. A string CDate cannot parse raises
    ''' InvalidCastException, which is not caught here.
    ''' </summary>
    Private Sub btnサービス受給者年齢変換_Click(sender As System.Object, e As System.EventArgs) Handles btnサービス受給者年齢変換.Click

        '生年月日を年齢へ変換
        Dim mybirthdate As Date     '生年月日

        ' The three era blocks are separate Ifs rather than ElseIf, but each tests the same first
        ' character, so at most one of them runs per click.
        If Strings.Left(txt受給者生年月日.Text, 1) = "M" Then               '明治

            ' A "/" in position 3 means a one-digit era year in position 2. Otherwise the year
            ' takes positions 2-3 and every later position shifts right by one.
            If Mid(txt受給者生年月日.Text, 3, 1) = "/" Then         'M 7/0 7/27(ex)

                ' In this Meiji branch, a "." in position 5 marks a one-digit month in position 4,
                ' which is padded with "0" so CDate sees a two-digit month.
                If Mid(txt受給者生年月日.Text, 5, 1) = "." Then     'M 7/1 7.25

                    ' Addition binds tighter than &, so the era year is summed before it is
                    ' concatenated. With the Meiji offset 1867, era year 1 is 1868. For example,
                    ' "M7/1.25" becomes 7+1867=1874, month "01", day "25".
                    mybirthdate = CDate(CDbl(Mid(Me.txt受給者生年月日.Text, 2, 1)) + 1867 & "/0" & Mid(txt受給者生年月日.Text, 4, 1) & "/" & Strings.Right(txt受給者生年月日.Text, 2))

                    ' DateDiff with "yyyy" counts only calendar-year boundaries, which is the
                    ' current year minus the birth year, ignoring month and day. When the current
                    ' month is still before the birth month, the birthday is still ahead, so one
                    ' is subtracted.
                    If Month(Now) < Val(Mid(txt受給者生年月日.Text, 4, 1)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　－　1
                        Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)

                    ElseIf Month(Now) >= Val(Mid(txt受給者生年月日.Text, 4, 1)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　

                        If Date.Today < mybirthdate.AddYears(Year(Now) - Year(mybirthdate)) Then
                            ' The ElseIf test is the exact opposite of the If, so it runs whenever
                            ' the first test fails. In the birth month itself, the day decides:
                            ' AddYears moves the birth date into the current year, and if today is
                            ' before it, the birthday has not come yet.
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)
                        Else
                            ' The birthday has passed or is today, so the full year difference is
                            ' the age. For a 29 February birth in a non-leap year, AddYears gives
                            ' 28 February, so the extra year counts from that day.
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now))
                        End If

                    End If

                Else
                    '   M　7/27(ex)
                    mybirthdate = CDate(CDbl(Mid(Me.txt受給者生年月日.Text, 2, 1)) + 1867 & "/" & Mid(txt受給者生年月日.Text, 4, 2) & "/" & Strings.Right(txt受給者生年月日.Text, 2))

                    ' The month has two digits in positions 4-5. For "M7/12/25", position 5 is
                    ' "2", not ".", so the month is 12, and Val turns it into a number for the
                    ' month comparison.
                    If Month(Now) < Val(Mid(txt受給者生年月日.Text, 4, 2)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　－　1
                        Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)

                    ElseIf Month(Now) >= Val(Mid(txt受給者生年月日.Text, 4, 2)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　

                        If Date.Today < mybirthdate.AddYears(Year(Now) - Year(mybirthdate)) Then
                            ' Same day-level check as the one-digit-month case, using this year's
                            ' birthday from AddYears.
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)
                        Else
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now))
                        End If

                    End If
                End If

            Else

                ' Two-digit era year, so the month starts at position 5. In the Meiji and Taisho
                ' blocks, a "." in position 6 marks a one-digit month.
                If Mid(txt受給者生年月日.Text, 6, 1) = "." Then             '明治102/1 2.25
                    'テキストボックスの内容を年月日に変換
                    mybirthdate = CDate(CDbl(Mid(txt受給者生年月日.Text, 2, 2)) + 1867 & "/0" & Mid(txt受給者生年月日.Text, 5, 1) & "/" & Strings.Right(txt受給者生年月日.Text, 2))

                    ' The month digit now sits in position 5 because the year took two characters.
                    If Month(Now) < Val(Mid(txt受給者生年月日.Text, 5, 1)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　－　1
                        Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)

                    ElseIf Month(Now) >= Val(Mid(txt受給者生年月日.Text, 5, 1)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　

                        If Date.Today < mybirthdate.AddYears(Year(Now) - Year(mybirthdate)) Then
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)
                        Else
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now))
                        End If

                    End If

                Else
                    '  明治10　02/01
                    'テキストボックスの内容を年月日に変換
                    mybirthdate = CDate(CDbl(Mid(txt受給者生年月日.Text, 2, 2)) + 1867 & "/" & Mid(txt受給者生年月日.Text, 5, 2) & "/" & Strings.Right(txt受給者生年月日.Text, 2))

                    ' Two-digit year and two-digit month. For "M10/02/01", position 6 is "2", so
                    ' the month is "02" and the year is 10+1867=1877. Val("02") gives 2 for the
                    ' comparison.
                    If Month(Now) < Val(Mid(txt受給者生年月日.Text, 5, 2)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　－　1
                        Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)

                    ElseIf Month(Now) >= Val(Mid(txt受給者生年月日.Text, 5, 2)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　

                        If Date.Today < mybirthdate.AddYears(Year(Now) - Year(mybirthdate)) Then
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)
                        Else
                            ' The same age rule as the other branches; only the character
                            ' positions differ.
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now))
                        End If

                    End If

                End If

            End If
        End If


        ' Taisho offset 1911: era year 1 is 1912. The branch layout matches the Meiji block except
        ' for the marker characters.
        If Strings.Left(txt受給者生年月日.Text, 1) = "T" Then               '大正

            If Mid(txt受給者生年月日.Text, 3, 1) = "/" Then         'T 7/0 7/27(ex)

                ' In this one-digit-year branch, the one-digit-month marker in position 5 is "/",
                ' not "."; a "." here leads to the two-digit month path.
                If Mid(txt受給者生年月日.Text, 5, 1) = "/" Then     'T 7/1 7.25
                    'テキストボックスの内容を年月日に変換
                    mybirthdate = CDate(CDbl(Mid(Me.txt受給者生年月日.Text, 2, 1)) + 1911 & "/0" & Mid(txt受給者生年月日.Text, 4, 1) & "/" & Strings.Right(txt受給者生年月日.Text, 2))

                    If Month(Now) < Val(Mid(txt受給者生年月日.Text, 4, 1)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　－　1
                        Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)

                    ElseIf Month(Now) >= Val(Mid(txt受給者生年月日.Text, 4, 1)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　

                        If Date.Today < mybirthdate.AddYears(Year(Now) - Year(mybirthdate)) Then
                            ' Birth month reached but birthday still ahead this year, so one is
                            ' taken off the year difference.
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)
                        Else
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now))
                        End If

                    End If

                Else
                    '   T　7/27(ex)
                    'テキストボックスの内容を年月日に変換
                    mybirthdate = CDate(CDbl(Mid(Me.txt受給者生年月日.Text, 2, 1)) + 1911 & "/" & Mid(txt受給者生年月日.Text, 4, 2) & "/" & Strings.Right(txt受給者生年月日.Text, 2))

                    ' Month read from positions 4-5, matching the padded-free string passed to
                    ' CDate just above.
                    If Month(Now) < Val(Mid(txt受給者生年月日.Text, 4, 2)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　－　1
                        Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)

                    ElseIf Month(Now) >= Val(Mid(txt受給者生年月日.Text, 4, 2)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　

                        If Date.Today < mybirthdate.AddYears(Year(Now) - Year(mybirthdate)) Then
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)
                        Else
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now))
                        End If

                    End If

                End If

            Else

                ' The Taisho two-digit-year branch uses "." in position 6 as its one-digit-month
                ' marker.
                If Mid(txt受給者生年月日.Text, 6, 1) = "." Then             '大正102/1 2.25
                    'テキストボックスの内容を年月日に変換
                    mybirthdate = CDate(CDbl(Mid(txt受給者生年月日.Text, 2, 2)) + 1911 & "/0" & Mid(txt受給者生年月日.Text, 5, 1) & "/" & Strings.Right(txt受給者生年月日.Text, 2))

                    If Month(Now) < Val(Mid(txt受給者生年月日.Text, 5, 1)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　－　1
                        Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)

                    ElseIf Month(Now) >= Val(Mid(txt受給者生年月日.Text, 5, 1)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　

                        If Date.Today < mybirthdate.AddYears(Year(Now) - Year(mybirthdate)) Then
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)
                        Else
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now))
                        End If

                    End If

                Else
                    '   大正10　02/01
                    'テキストボックスの内容を年月日に変換
                    mybirthdate = CDate(CDbl(Mid(txt受給者生年月日.Text, 2, 2)) + 1911 & "/" & Mid(txt受給者生年月日.Text, 5, 2) & "/" & Strings.Right(txt受給者生年月日.Text, 2))

                    ' The two-digit month in positions 5-6 is compared numerically, so "09" and
                    ' "9" both give 9.
                    If Month(Now) < Val(Mid(txt受給者生年月日.Text, 5, 2)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　－　1
                        Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)

                    ElseIf Month(Now) >= Val(Mid(txt受給者生年月日.Text, 5, 2)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　

                        If Date.Today < mybirthdate.AddYears(Year(Now) - Year(mybirthdate)) Then
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)
                        Else
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now))
                        End If

                    End If

                End If

            End If
        End If


        ' Showa offset 1925: era year 1 is 1926. For "S7/1/25", position 3 is "/" and position 5
        ' is "/", which gives 1932, month "01", day "25".
        If Strings.Left(txt受給者生年月日.Text, 1) = "S" Then               '昭和

            If Mid(txt受給者生年月日.Text, 3, 1) = "/" Then         'S7/0 7/27(ex)

                ' The Showa one-digit-year branch also uses "/" in position 5 for a one-digit
                ' month.
                If Mid(txt受給者生年月日.Text, 5, 1) = "/" Then     'S7/1 7.25
                    'テキストボックスの内容を年月日に変換
                    mybirthdate = CDate(CDbl(Mid(Me.txt受給者生年月日.Text, 2, 1)) + 1925 & "/0" & Mid(txt受給者生年月日.Text, 4, 1) & "/" & Strings.Right(txt受給者生年月日.Text, 2))

                    If Month(Now) < Val(Mid(txt受給者生年月日.Text, 4, 1)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　－　1
                        Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)

                    ElseIf Month(Now) >= Val(Mid(txt受給者生年月日.Text, 4, 1)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　

                        If Date.Today < mybirthdate.AddYears(Year(Now) - Year(mybirthdate)) Then
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)
                        Else
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now))
                        End If

                    End If

                Else
                    '   S　7/27(ex)
                    'テキストボックスの内容を年月日に変換
                    mybirthdate = CDate(CDbl(Mid(Me.txt受給者生年月日.Text, 2, 1)) + 1925 & "/" & Mid(txt受給者生年月日.Text, 4, 2) & "/" & Strings.Right(txt受給者生年月日.Text, 2))

                    ' Two-digit month with a one-digit era year. For "S7/12/25", position 5 is
                    ' "2", so the month is 12 and the year is 1932.
                    If Month(Now) < Val(Mid(txt受給者生年月日.Text, 4, 2)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　－　1
                        Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)

                    ElseIf Month(Now) >= Val(Mid(txt受給者生年月日.Text, 4, 2)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　

                        If Date.Today < mybirthdate.AddYears(Year(Now) - Year(mybirthdate)) Then
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)
                        Else
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now))
                        End If

                    End If

                End If

            Else

                ' In the Showa two-digit-year branch, the marker in position 6 is "/". For
                ' "S45/1/03", the year is 45+1925=1970, the month "0"&"1", and the day "03".
                If Mid(txt受給者生年月日.Text, 6, 1) = "/" Then             '昭和102/1 2.25
                    'テキストボックスの内容を年月日に変換
                    mybirthdate = CDate(CDbl(Mid(txt受給者生年月日.Text, 2, 2)) + 1925 & "/0" & Mid(txt受給者生年月日.Text, 5, 1) & "/" & Strings.Right(txt受給者生年月日.Text, 2))

                    If Month(Now) < Val(Mid(txt受給者生年月日.Text, 5, 1)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　－　1
                        Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)

                    ElseIf Month(Now) >= Val(Mid(txt受給者生年月日.Text, 5, 1)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　

                        If Date.Today < mybirthdate.AddYears(Year(Now) - Year(mybirthdate)) Then
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)
                        Else
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now))
                        End If

                    End If

                Else
                    '   昭和10　02/01
                    'テキストボックスの内容を年月日に変換
                    mybirthdate = CDate(CDbl(Mid(txt受給者生年月日.Text, 2, 2)) + 1925 & "/" & Mid(txt受給者生年月日.Text, 5, 2) & "/" & Strings.Right(txt受給者生年月日.Text, 2))

                    ' For "S45/10/03", position 6 is "0", so the month is 10. Checked in month 10
                    ' before day 3, the AddYears comparison below subtracts one.
                    If Month(Now) < Val(Mid(txt受給者生年月日.Text, 5, 2)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　－　1
                        Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)

                    ElseIf Month(Now) >= Val(Mid(txt受給者生年月日.Text, 5, 2)) Then
                        '　年齢　＝　DateDiff(”yyyy”, 生年月日, 今日日付)　

                        If Date.Today < mybirthdate.AddYears(Year(Now) - Year(mybirthdate)) Then
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now) - 1)
                        Else
                            ' Final assignment; every branch writes only the age box and leaves
                            ' the birth-date text unchanged.
                            Me.txt利用者年齢.Text = CStr(DateDiff("yyyy", mybirthdate, Now))
                        End If

                    End If

                End If

            End If
        End If

    End Sub

End Class

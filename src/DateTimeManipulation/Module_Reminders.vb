''' <summary>
''' Adds an amount of minutes, hours, days, weeks, months or years to a given time or date and
''' returns the result as a string. GetFutureTime wraps the hour past midnight and then sets the
''' shared DateUpdateNeeded flag to signal that the date moves forward too. GetFutureDate handles
''' calendar rollover by relying on DaysInMonth, which applies the Gregorian leap-year rule.
''' </summary>
Module Module_Reminders

    Public DateUpdateNeeded As Boolean

    Function GetFutureTime(ByRef sTime As Date, ByRef nValue As Object, ByRef pValue As String) As String

        Dim nMinute As Object, nHour As Short
        nMinute = DateAndTime.Minute(sTime)
        nHour = DateAndTime.Hour(sTime)

        ' Reset on every call so the flag reflects only this call's rollover.
        DateUpdateNeeded = False
        ' Any unit other than Minutes or Hours leaves the time unchanged.
        Select Case pValue
            Case "Minutes"
                nMinute = nMinute + nValue
                ' Example: 23:50 plus 20 minutes gives minute 70, so hour 24 and minute 10, then
                ' the hour wraps to 0 and the flag is set.
                If nMinute > 59 Then
                    nHour = nHour + nMinute \ 60
                    nMinute = nMinute Mod 60
                    If nHour > 23 Then
                        DateUpdateNeeded = True
                        nHour = nHour - 24
                    End If
                End If
            Case "Hours"
                nHour = nHour + nValue
                If nHour > 23 Then
                    DateUpdateNeeded = True
                    nHour = nHour - 24
                End If

        End Select

        GetFutureTime = CStr(DateAndTime.TimeSerial(nHour, nMinute, 0))

    End Function


    Function GetFutureDate(ByRef sDate As Date, ByRef nValue As Object, ByRef pValue As String) As String

        Dim nDay, nMonth, nYear
        Dim DaysInThisMonth As Object, DaysInNextMonth As Short

        nYear = DateAndTime.Year(sDate) : nDay = DateAndTime.Day(sDate)
        nMonth = DateAndTime.Month(sDate)
        DaysInThisMonth = DaysInMonth(nMonth, nYear)

        ' December is followed by January, which is looked up in the same year.
        If nMonth < 12 Then
            DaysInNextMonth = DaysInMonth(nMonth + 1, nYear)
        Else
            DaysInNextMonth = DaysInMonth(1, nYear)
        End If

        ' Because the parameters are ByRef, the caller's own pValue and nValue are rewritten to
        ' Days and the multiplied count.
        If pValue = "Weeks" Then
            pValue = "Days"
            nValue = nValue * 7
        End If

        Select Case pValue
            Case "Days"
                nDay = nDay + nValue
                ' Example: 25 January plus 40 days gives day 65, which exceeds 31+28 in a common
                ' year, so the result is day 6 of March.
                If nDay > (DaysInThisMonth + DaysInNextMonth) Then
                    nDay = nDay - DaysInThisMonth - DaysInNextMonth
                    nMonth = nMonth + 2
                    If nMonth > 12 Then
                        nMonth = nMonth - 12
                        nYear = nYear + 1
                    End If
                ElseIf nDay > DaysInThisMonth Then
                    nDay = nDay - DaysInThisMonth
                    nMonth = nMonth + 1
                    If nMonth > 12 Then
                        nMonth = nMonth - 12
                        nYear = nYear + 1
                    End If
                End If

            Case "Months"
                nMonth = nMonth + nValue
                Do While nMonth > 12
                    nMonth = nMonth - 12
                    nYear = nYear + 1
                Loop
                ' Clamp the day so that 31 January plus one month lands on the last day of
                ' February.
                If nDay > DaysInMonth(nMonth, nYear) Then nDay = DaysInMonth(nMonth, nYear)

            Case "Years"
                nYear = nYear + nValue
                If nDay > DaysInMonth(nMonth, nYear) Then nDay = DaysInMonth(nMonth, nYear)

        End Select

        GetFutureDate = CStr(DateAndTime.DateSerial(nYear, nMonth, nDay))

    End Function


    Function DaysInMonth(ByRef iMonth, ByRef iYear) As Short

        Select Case iMonth
            Case 2
                ' Divisible by 4 but not by 100, or divisible by 400: 2000 gets 29 days, while
                ' 1900 gets 28.
                If (iYear Mod 4 = 0 And iYear Mod 100 <> 0) Or iYear Mod 400 = 0 Then
                    DaysInMonth = 29
                Else
                    DaysInMonth = 28
                End If

            Case 4, 6, 9, 11
                DaysInMonth = 30
            Case Else
                DaysInMonth = 31
        End Select

    End Function


End Module

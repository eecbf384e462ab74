' DateUpdateNeeded is shared by every caller, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ModuleRemindersTests

    <Fact>
    Public Sub GetFutureTime_CarriesMinutesIntoNextHourAndDropsSeconds()
        ' 10:50:30 plus 15 minutes expects 11:05:00, so the result drops the seconds rather than
        ' keeping :30.
        Assert.Equal(#11:05:00 AM#, CDate(GetFutureTime(#10:50:30 AM#, 15, "Minutes")))
        Assert.False(DateUpdateNeeded)
    End Sub

    <Fact>
    Public Sub GetFutureTime_PassingMidnightSetsDateUpdateNeededUntilTheNextCall()
        Assert.Equal(#12:05:00 AM#, CDate(GetFutureTime(#11:50:00 PM#, 15, "Minutes")))
        Assert.True(DateUpdateNeeded)
        ' 22:00 plus 3 hours reaches 01:00, so an Hours step sets the flag too.
        Assert.Equal(#1:00:00 AM#, CDate(GetFutureTime(#10:00:00 PM#, 3, "Hours")))
        Assert.True(DateUpdateNeeded)
        ' A same-day result clears the flag, so each call overwrites it and callers must read it
        ' straight after.
        Assert.Equal(#11:00:00 AM#, CDate(GetFutureTime(#10:00:00 AM#, 1, "Hours")))
        Assert.False(DateUpdateNeeded)
    End Sub

    ''' <summary>
    ''' When the day does not exist in the target month, the result is the month's last day: 31
    ''' January plus 25 months gives 29 February 2028. An unknown unit such as Fortnights returns
    ''' the start date.
    ''' </summary>
    <Theory>
    <InlineData("2026-03-10", 5, "Days", "2026-03-15")>
    <InlineData("2026-01-30", 5, "Days", "2026-02-04")>
    <InlineData("2026-01-30", 35, "Days", "2026-03-06")>
    <InlineData("2026-12-30", 5, "Days", "2027-01-04")>
    <InlineData("2026-11-15", 3, "Months", "2027-02-15")>
    <InlineData("2026-01-31", 25, "Months", "2028-02-29")>
    <InlineData("2024-02-29", 1, "Years", "2025-02-28")>
    <InlineData("2026-05-01", 2, "Years", "2028-05-01")>
    <InlineData("2026-05-01", 2, "Fortnights", "2026-05-01")>
    Public Sub GetFutureDate_AddsTheUnitAndCarriesIntoLaterMonthsAndYears(start As String, amount As Integer, unit As String, expected As String)
        Assert.Equal(CDate(expected), CDate(GetFutureDate(CDate(start), amount, unit)))
    End Sub

    <Fact>
    Public Sub GetFutureDate_WeeksBecomeSevenTimesAsManyDaysForTheCaller()
        ' Passed ByRef, these locals show the conversion: 2 Weeks comes back as 14 Days.
        Dim nValue As Object = 2, pValue As String = "Weeks"
        Assert.Equal(#2/13/2026#, CDate(GetFutureDate(#1/30/2026#, nValue, pValue)))
        Assert.Equal("Days", pValue)
        Assert.Equal(14, nValue)
    End Sub

    <Theory>
    <InlineData(2, 2000, 29)>
    <InlineData(2, 1900, 28)>
    <InlineData(2, 2024, 29)>
    <InlineData(2, 2023, 28)>
    <InlineData(4, 2023, 30)>
    Public Sub DaysInMonth_FollowsTheLeapYearRule(month As Integer, year As Integer, expected As Short)
        ' 1900 divides by 100 but not 400, so it has 28 days, while 2000 divides by 400, so it has
        ' 29.
        Assert.Equal(expected, DaysInMonth(month, year))
    End Sub

End Class

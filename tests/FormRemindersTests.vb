''' <summary>
''' Drives the reminders form as a user would: shows it, sets the start, amount and unit, clicks
''' Calculate and checks both labels.
''' </summary>
Public Class FormRemindersTests

    <Theory>
    <InlineData("2026-03-31 23:50", 15, "Minutes", "2026-04-01", "00:05")>
    <InlineData("2026-03-31 22:45", 90, "Minutes", "2026-04-01", "00:15")>
    <InlineData("2026-01-31 09:00", 1, "Months", "2026-02-28", "09:00")>
    <InlineData("2026-01-30 10:30", 2, "Weeks", "2026-02-13", "10:30")>
    Public Sub Button_ShowsTheDueDateAndTime(start As String, amount As Integer, unit As String, dueDate As String, dueTime As String)
        Using form As New Form_Reminders()
            ' Under Mono a button's PerformClick does nothing until its form is shown.
            form.Show()
            form.DateTimePicker_Start.Value = CDate(start)
            form.NumericUpDown_Amount.Value = amount
            form.ComboBox_Unit.SelectedItem = unit
            form.Button_Calculate.PerformClick()
            ' Comparing through CDate keeps the check independent of the culture's date and time
            ' text.
            Assert.Equal(CDate(dueDate), CDate(form.Label_DueDate.Text))
            Assert.Equal(CDate(dueTime).TimeOfDay, CDate(form.Label_DueTime.Text).TimeOfDay)
            ' The controls must be unchanged after the click. Without the handler's local copies,
            ' 2 Weeks would come back as 14 Days.
            Assert.Equal(unit, form.ComboBox_Unit.Text)
            Assert.Equal(amount, form.NumericUpDown_Amount.Value)
        End Using
    End Sub

End Class

''' <summary>
''' Turns the start picker, amount and unit into due-date and due-time labels on Calculate. Minutes
''' and Hours go through GetFutureTime, and other units go through GetFutureDate, keeping the start
''' time.
''' </summary>
Public Class Form_Reminders

    Private Sub Button_Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Calculate.Click
        ' Local copies: the module's parameters are ByRef and would write back into the controls.
        Dim sStart As Date = DateTimePicker_Start.Value
        Dim nValue As Object = NumericUpDown_Amount.Value
        Dim pValue As String = ComboBox_Unit.Text

        If pValue = "Minutes" Or pValue = "Hours" Then
            Label_DueTime.Text = GetFutureTime(sStart, nValue, pValue)
            ' GetFutureTime above sets this shared flag when its result passes midnight, so 23:50
            ' plus 15 minutes shows 00:05 on the next day.
            If DateUpdateNeeded Then
                Label_DueDate.Text = GetFutureDate(sStart, 1, "Days")
            Else
                Label_DueDate.Text = FormatDateTime(sStart, DateFormat.ShortDate)
            End If
        Else
            Label_DueDate.Text = GetFutureDate(sStart, nValue, pValue)
            Label_DueTime.Text = FormatDateTime(sStart, DateFormat.LongTime)
        End If
    End Sub

End Class

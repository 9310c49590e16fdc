''' <summary>
''' Shows the parts of the picked date and a weekday number from GetWeekday next to the framework's
''' own DayOfWeek, then selects that weekday in the list.
''' </summary>
Public Class Form1
    Private Sub DateTimePicker1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        lbl_day.Text = DateTimePicker1.Value.Day
        lbl_month.Text = DateTimePicker1.Value.Month
        lbl_year.Text = DateTimePicker1.Value.Year
        lbl_shouldWeekday.Text = DateTimePicker1.Value.DayOfWeek
        lbl_weekdaynr.Text = GetWeekday(DateTimePicker1.Value.Day, DateTimePicker1.Value.Month, DateTimePicker1.Value.Year)

        ' The computed value is always 0 to 6, so it is a valid index only if the list holds seven
        ' items.
        weekday_lst.SelectedIndex = Int(lbl_weekdaynr.Text)
    End Sub

    Public Function GetWeekday(ByVal dayofmonth As Short, ByVal month As Short, ByVal year As Short) As Short
        Dim m, y As Short
        Dim weekday As Short
        ' January and February count as months 13 and 14 of the previous year, so the leap day
        ' falls at the end of the counted year.
        If month <= 2 Then
            m = month + 12
            y = year - 1
        Else
            m = month
            y = year
        End If
        ' For 2024-01-01, m=13 and y=2023, which gives 2549; 2549 Mod 7 is 1, Monday, matching
        ' DayOfWeek with Sunday as 0.
        weekday = dayofmonth + 2 * m + (3 * m + 3) \ 5 + y + y \ 4 - y \ 100 + y \ 400 + 1
        weekday = weekday Mod 7
        Return weekday
    End Function
End Class

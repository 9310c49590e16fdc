''' <summary>
''' Checks Form1 two ways: assigning a date to the picker must fill the day, month, year and weekday
''' labels and select the matching list entry, and GetWeekday must return known weekdays.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub PickingADateShowsItsPartsAndWeekday()
        Using form As New Form1()
            Dim controls = form.Controls
            CType(controls("DateTimePicker1"), DateTimePicker).Value = New Date(2026, 12, 16)

            Assert.Equal("16", controls("lbl_day").Text)
            Assert.Equal("12", controls("lbl_month").Text)
            Assert.Equal("2026", controls("lbl_year").Text)
            ' 16 Dec 2026 falls on a Wednesday, numbered 3.
            Assert.Equal("3", controls("lbl_shouldWeekday").Text)
            Assert.Equal("3", controls("lbl_weekdaynr").Text)
            Assert.Equal("3 = Mittwoch", CType(controls("weekday_lst"), ListBox).SelectedItem)
        End Using
    End Sub

    ''' <summary>
    ''' The expected values count Sunday as 0: 1 Jan 2000 was a Saturday (6), 1 Mar 1900 a Thursday
    ''' (4) and 29 Feb 2000 a Tuesday (2).
    ''' </summary>
    <Theory>
    <InlineData(1, 1, 2000, 6)>
    <InlineData(1, 3, 1900, 4)>
    <InlineData(29, 2, 2000, 2)>
    Public Sub GetWeekdayCountsJanuaryAndFebruaryAsMonthsOfTheYearBefore(day As Short, month As Short, year As Short, expected As Short)
        Using form As New Form1()
            Assert.Equal(expected, form.GetWeekday(day, month, year))
        End Using
    End Sub
End Class

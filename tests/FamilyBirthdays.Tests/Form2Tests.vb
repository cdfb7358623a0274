''' <summary>
''' Checks that Form2's ListView1 rows stand in month-and-day order.
''' </summary>
Public Class Form2Tests

    <Fact>
    Sub RowsStandInCalendarOrder()
        Dim previous As Date = Date.MinValue
        For Each row As ListViewItem In MyProject.Forms.Form2.ListView1.Items
            ' Year 2000 is a leap year, so a February 29 row parses.
            Dim day As Date = Date.ParseExact(row.Text & " 2000", "MMMM dd yyyy", Globalization.CultureInfo.InvariantCulture)
            Assert.True(day >= previous, row.Text & " stands after a later date")
            previous = day
        Next
        MyProject.Forms.Form2 = Nothing
    End Sub

End Class

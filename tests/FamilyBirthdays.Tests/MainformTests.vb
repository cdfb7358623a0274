''' <summary>
''' Drives a fresh default Mainform through its controls and checks the shown facts, the timer,
''' credits, closing, and the round trip to Form2. It also checks the shared date helpers at their
''' edge dates.
''' </summary>
Public Class MainformTests

    ' A new main window, as the program's default instance, shown.
    Private Function ShownMainform() As FamilyBirthdays.Mainform
        ' Setting the default instance to Nothing makes the next access build a new form, so state
        ' from earlier tests does not carry over.
        MyProject.Forms.Mainform = Nothing
        MyProject.Forms.Mainform.Show()
        Return MyProject.Forms.Mainform
    End Function

    <Fact>
    Sub ChoosingLivingMemberShowsBirthdayFacts()
        Dim main = ShownMainform()
        ' This order must match BirthDates, because the selected index picks the dates.
        Assert.Equal({"BribeBex", "Beth Jalvador", "Carol Dunmore", "Ellen Hartwick"}, main.NamesComboBox.Items.Cast(Of String)())
        main.NamesComboBox.SelectedItem = "BribeBex"
        Dim birthday As New Date(Today.Year, 9, 15)
        ' Mirrors NextBirthday: today counts as the birthday, and only a past date rolls to next
        ' year.
        If birthday < Today Then birthday = birthday.AddYears(1)
        Assert.Equal(CStr(#9/15/1960#), main.RichTextBox1.Text)
        Assert.Equal(CStr(Today.Year - 1960 - If(Today < New Date(Today.Year, 9, 15), 1, 0)), main.Label1.Text)
        Assert.Equal("Sapphire", main.Label2.Text)
        Assert.Equal("Aster", main.Label3.Text)
        ' Sep 15 is before the 23rd, so the sign stays Virgo.
        Assert.Equal("Virgo", main.Label4.Text)
        Assert.False(main.Label12.Visible)
        Assert.Equal(CStr((birthday - Today).Days), main.Lbldays.Text)
        ' The age on the next birthday is just its year minus the birth year.
        Assert.Equal(CStr(birthday.Year - 1960), main.LblAgeday.Text)
        main.Close()
    End Sub

    <Fact>
    Sub PassedMemberShowsDateOfPassingUntilLivingMemberIsChosen()
        Dim main = ShownMainform()
        main.NamesComboBox.SelectedItem = "Carol Dunmore"
        Assert.True(main.Label12.Visible)
        Assert.True(main.Label14.Visible)
        Assert.Equal(CStr(#3/2/2004#), main.Label14.Text)
        ' 5/21/1931 to 3/2/2004 gives 73 minus one, because May had not come: the age at passing,
        ' not today.
        Assert.Equal("72", main.Label1.Text)
        main.NamesComboBox.SelectedItem = "Ellen Hartwick"
        Assert.False(main.Label12.Visible)
        Assert.False(main.Label14.Visible)
        main.Close()
    End Sub

    <Fact>
    Sub TimerKeepsDateAndTimeCurrent()
        Dim main = ShownMainform()
        Dim waited = Stopwatch.StartNew()
        ' Pumps messages for up to five seconds while the label still reads "Time", giving the
        ' timer a chance to tick.
        Do While main.TimeLabel.Text = "Time" AndAlso waited.ElapsedMilliseconds < 5000
            Application.DoEvents()
        Loop
        Assert.Equal(CStr(Today), main.DateLabel.Text)
        Assert.True(IsDate(main.TimeLabel.Text), main.TimeLabel.Text)
        main.Close()
    End Sub

    <Fact>
    Sub CreditsShowsTheProgrammersPicture()
        Dim main = ShownMainform()
        main.CreditsButton.PerformClick()
        Assert.True(main.PictureBox2.Visible)
        Assert.NotNull(main.PictureBox2.Image)
        main.Close()
    End Sub

    <Fact>
    Sub EndClosesTheMainWindow()
        Dim main = ShownMainform()
        main.EndButton.PerformClick()
        ' Closing a shown, non-modal form disposes it.
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Sub SortedByDateAndBackReturnsTheSameMainWindow()
        Dim main = ShownMainform()
        main.Button1.PerformClick()
        Assert.False(main.Visible)
        Dim sorted = MyProject.Forms.Form2
        Assert.True(sorted.Visible)
        sorted.Button1.PerformClick()
        Assert.True(sorted.IsDisposed)
        Assert.True(main.Visible)
        ' The same instance returns because Mainform was hidden, not closed.
        Assert.Same(main, MyProject.Forms.Mainform)
        main.Close()
    End Sub

    <Fact>
    Sub AgeCountsOnlyBirthdaysReached()
        Assert.Equal(72, FamilyBirthdays.Mainform.Age(#5/21/1931#, #5/20/2004#))
        ' One day before the anniversary and on it.
        Assert.Equal(73, FamilyBirthdays.Mainform.Age(#5/21/1931#, #5/21/2004#))
    End Sub

    <Fact>
    Sub NextBirthdayIsTodayOnTheDayElseNextYearOnceItHasPassed()
        Assert.Equal(#12/22/2026#, FamilyBirthdays.Mainform.NextBirthday(#12/22/1988#, #12/22/2026#))
        ' The day after the birthday rolls to the next year.
        Assert.Equal(#12/22/2027#, FamilyBirthdays.Mainform.NextBirthday(#12/22/1988#, #12/23/2026#))
    End Sub

    <Fact>
    Sub SignChangesOnTheFirstDayOfTheNextSign()
        Assert.Equal("Capricorn", FamilyBirthdays.Mainform.Sign(#1/19/2000#))
        Assert.Equal("Aquarius", FamilyBirthdays.Mainform.Sign(#1/20/2000#))
        ' The December change wraps around to the year's first sign.
        Assert.Equal("Capricorn", FamilyBirthdays.Mainform.Sign(#12/22/2000#))
    End Sub

End Class

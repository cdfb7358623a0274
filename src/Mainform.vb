''' <summary>
''' Shows facts about the family member chosen in NamesComboBox: the birth date, age, birthstone,
''' flower, sign, days until the next birthday and the age reached on it. The names are indexed the
''' same way as the parallel BirthDates and PassingDates arrays, and the month tables are indexed by
''' month minus one. The selection handler feeds the shared helpers Age, NextBirthday and Sign. A
''' timer keeps the date and time labels current, and one button hides this window in favour of
''' Form2.
''' </summary>
Public Class Mainform

    ' The family members' dates, in the order of the names in NamesComboBox; a member who has passed has a date of passing.
    Private Shared BirthDates() As Date = {#9/15/1960#, #2/19/1963#, #5/21/1931#, #12/22/1988#}
    ''' <summary>
    ''' Nothing here is the default Date, Date.MinValue, which the selection handler reads as "has
    ''' not passed". Both arrays need an entry for every name in the combo.
    ''' </summary>
    Private Shared PassingDates() As Date = {Nothing, Nothing, #3/2/2004#, Nothing}

    ''' <summary>
    ''' Indexed by month minus one, January first.
    ''' </summary>
    Private Shared Birthstones() As String = {"Garnet", "Amethyst", "Aquamarine", "Diamond", "Emerald", "Pearl", "Ruby", "Peridot", "Sapphire", "Opal", "Topaz", "Turquoise"}
    Private Shared Birthflowers() As String = {"Carnation", "Violet", "Daffodil", "Daisy", "Hawthorn", "Rose", "Larkspur", "Gladiolus", "Aster", "Marigold", "Chrysanthemum", "Narcissus"}

    ' The sign at the start of each month, and the day of that month on which the next sign begins.
    Private Shared Signs() As String = {"Capricorn", "Aquarius", "Pisces", "Aries", "Taurus", "Gemini", "Cancer", "Leo", "Virgo", "Libra", "Scorpio", "Sagittarius"}
    ''' <summary>
    ''' Sign adds the next sign when the day is at least this value. Sep 15 gives 15 &lt; 23, so
    ''' Signs(8), Virgo. Jan 20 gives 20 &gt;= 20, so Signs(1), Aquarius.
    ''' </summary>
    Private Shared NextSignDays() As Integer = {20, 19, 21, 20, 21, 21, 23, 23, 23, 23, 22, 22}

    ''' <summary>
    ''' Takes the year difference and subtracts one if this year's anniversary is still ahead. For
    ''' 5/21/1931 on 5/20/2004, the difference is 73, but 5/21/2004 is later, so the result is 72.
    ''' </summary>
    Friend Shared Function Age(ByVal birth As Date, ByVal onDate As Date) As Integer
        Age = onDate.Year - birth.Year
        If birth.AddYears(Age) > onDate Then Age -= 1
    End Function

    ''' <summary>
    ''' The comparison is strict, so on the birthday itself onDate's date is returned rather than
    ''' next year's.
    ''' </summary>
    Friend Shared Function NextBirthday(ByVal birth As Date, ByVal onDate As Date) As Date
        NextBirthday = birth.AddYears(onDate.Year - birth.Year)
        If NextBirthday < onDate Then NextBirthday = birth.AddYears(onDate.Year - birth.Year + 1)
    End Function

    Friend Shared Function Sign(ByVal birth As Date) As String
        ' Mod 12 wraps December's change to index 0: Dec 22 gives Capricorn.
        If birth.Day >= NextSignDays(birth.Month - 1) Then Return Signs(birth.Month Mod 12)
        Return Signs(birth.Month - 1)
    End Function

    Private Sub Mainform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Items follow the order of AutoCompleteCustomSource, and that order must match the date
        ' arrays.
        For Each name As String In NamesComboBox.AutoCompleteCustomSource
            NamesComboBox.Items.Add(name)
        Next
        Timer1.Start()
    End Sub

    Private Sub NamesComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NamesComboBox.SelectedIndexChanged
        Dim birth As Date = BirthDates(NamesComboBox.SelectedIndex)
        Dim passing As Date = PassingDates(NamesComboBox.SelectedIndex)
        Dim passed As Boolean = passing <> Nothing
        Dim birthday As Date = NextBirthday(birth, Today)
        RichTextBox1.Text = birth
        ' For a member who has passed, the age stops at the date of passing.
        Label1.Text = Age(birth, If(passed, passing, Today))
        Label2.Text = Birthstones(birth.Month - 1)
        Label3.Text = Birthflowers(birth.Month - 1)
        Label4.Text = Sign(birth)
        Label12.Visible = passed
        Label14.Visible = passed
        Label14.Text = If(passed, CStr(passing), "")
        ' This is zero on the birthday, because NextBirthday then returns Today.
        Lbldays.Text = (birthday - Today).Days
        LblAgeday.Text = Age(birth, birthday)
    End Sub

    ''' <summary>
    ''' Also handles clicks on both labels, so a click refreshes them at once.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick, DateLabel.Click, TimeLabel.Click
        DateLabel.Text = Today
        TimeLabel.Text = TimeOfDay
    End Sub

    Private Sub EndButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndButton.Click
        Me.Close()
    End Sub

    Private Sub CreditsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditsButton.Click
        PictureBox2.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hides rather than closes, so the same instance can be shown again later.
        Me.Hide()
        Form2.Show()
    End Sub

End Class

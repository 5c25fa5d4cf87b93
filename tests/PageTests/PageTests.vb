Imports System.Text.RegularExpressions

''' <summary>
''' The page's jobs over HTTP through the real host, as the signed-in sample user demo\alice.
''' </summary>
<Collection("Site")>
Public Class PageTests
    ''' <summary>
    ''' Each test gets its own Visitor, and with it its own cookie container and session.
    ''' </summary>
    Private ReadOnly visitor As New Visitor()

    ''' <summary>
    ''' Puts the sample data back before each test, so the expected titles and counts below hold.
    ''' </summary>
    Public Sub New()
        Site.Reset()
    End Sub

    <Fact>
    Public Sub OpeningThePageShowsTheDocksAndTheUsersPasswords()
        ' Open fails the test unless the GET returns 200, and leaves the HTML in visitor.Html for
        ' the helpers below.
        Dim html As String = visitor.Open()
        For Each title As String In {"Search Passwords", "Recent Passwords", "Favorite Passwords", "Favorite Password Lists", "Password Statistics"}
            ' The statistics dock's title is rendered as a span, not an em. The Replace rewrites
            ' it into the em form, so one Contains check covers all five titles.
            Assert.Contains("<em class=""rdTitle"">" & title & "</em>", html.Replace("<span id=""StatisticsLabel"">Password Statistics</span>", "<em class=""rdTitle"">Password Statistics</em>"))
        Next
        ' Assert.Equal on sequences compares order too, so this checks that favorites come sorted
        ' by title.
        Assert.Equal({"Company Web Site", "Database Server"}, visitor.Titles("FavoritePasswordsGrid"))
        Assert.Equal({"Mail Server", "Payroll System", "Company Web Site"}, visitor.Titles("RecentPasswordsGrid"))
        Assert.Contains(">Servers<", visitor.Rows("FavoritePasswordListsGrid")(0))
        Assert.Contains(">Web Sites<", visitor.Rows("FavoritePasswordListsGrid")(1))
        Assert.Contains(">\Company\IT\Web Sites<", visitor.Row("FavoritePasswordsGrid", "Company Web Site"))
        Assert.Contains(">********<", visitor.Row("FavoritePasswordsGrid", "Company Web Site"))
        ' No sample password may appear in plain text anywhere in the first HTML; they are fetched
        ' only on demand.
        For Each password As String In {"W3b!Admin2024", "Db$erver#99", "Pay-r0ll!", "M@il2024srv"}
            Assert.DoesNotContain(password, html)
        Next
        ' A password belonging to another user must not be listed.
        Assert.DoesNotContain("Bob Bank Account", html)
    End Sub

    <Fact>
    Public Sub EachPasswordRowShowsTheOneStateItsDataGives()
        visitor.Open()
        ' Every sample title contains an "e", so this search lists all five passwords checked
        ' below.
        visitor.PostBack("SearchButton", "", "RadComboBox1", "e")
        Dim states As String() = {"PasswordsCanBeViewed", "PasswordToBeHidden", "PasswordCheckedOut", "PasswordRequiresCheckOut"}
        Dim expected As New Dictionary(Of String, String) From {
            {"Company Web Site", "PasswordsCanBeViewed"}, {"Payroll System", "PasswordsCanBeViewed"}, {"Root Certificate Key", "PasswordToBeHidden"},
            {"Database Server", "PasswordCheckedOut"}, {"Mail Server", "PasswordRequiresCheckOut"}}
        For Each password In expected
            Dim row As String = visitor.Row("SearchPasswordsGrid", password.Key)
            ' Collects each state marker found as "_state_" in the row. Comparing with a
            ' one-element array proves exactly one state is present; for example, the Database
            ' Server row must hold _PasswordCheckedOut_ and none of the other three.
            Assert.Equal({password.Value}, states.Where(Function(s) row.Contains("_" & s & "_")).ToArray())
        Next
        ' A checked-out row names who checked it out and since when.
        Assert.Contains("Checked out by demo\bob since", visitor.Row("SearchPasswordsGrid", "Database Server"))
        ' Only rows whose list asks for a reason carry the reason div that triggers the prompt.
        Assert.Contains("ProvideAccessReasonTrueDiv", visitor.Row("SearchPasswordsGrid", "Payroll System"))
        Assert.DoesNotContain("ProvideAccessReasonTrueDiv", visitor.Row("SearchPasswordsGrid", "Company Web Site"))
        ' notes, document, favorite, link and individual permission icons follow the row's data
        Dim website As String = visitor.Row("SearchPasswordsGrid", "Company Web Site")
        Assert.Contains("Renew the certificate in May", website)
        Assert.Contains("DocumentButton", website)
        Assert.Contains("IndividualPermissionsButton", website)
        Assert.DoesNotContain("LinkedPasswordButton", website)
        ' Of these two rows, only the linked password, Mail Server, shows the link icon.
        Assert.Contains("LinkedPasswordButton", visitor.Row("SearchPasswordsGrid", "Mail Server"))
    End Sub

    <Fact>
    Public Sub APasswordsStrengthIsTheShareOfItsListsRulesItMeets()
        ' Password 3 and password 5 get the same text, 'abcdefghijk1!', yet below score 3 and 1.
        ' So the score depends on each list's rules, which the updates to lists 2 and 4 change.
        Site.Sql("UPDATE Passwords SET Password = 'abc' WHERE PasswordID = 1; UPDATE Passwords SET Password = 'abcdefghijk1!' WHERE PasswordID = 3; " &
                 "UPDATE PasswordLists SET RequiresUpperAndLowerCase = 1 WHERE PasswordListID = 2; UPDATE Passwords SET Password = 'abcdefghijk1!' WHERE PasswordID = 5; " &
                 "UPDATE PasswordLists SET CalculationWeightings = '6;1;1;1;1' WHERE PasswordListID = 4; UPDATE Passwords SET Password = 'abcdefghijk1' WHERE PasswordID = 4")
        visitor.Open()
        visitor.PostBack("SearchButton", "", "RadComboBox1", "e")
        ' The numbers are the strength images expected in each row, from 0 for the three-letter
        ' 'abc' upward.
        Dim expected As New Dictionary(Of String, String) From {{"Company Web Site", "0"}, {"Payroll System", "3"}, {"Mail Server", "1"}, {"Root Certificate Key", "3"}}
        For Each password In expected
            Assert.Contains("images/strength" & password.Value & ".png", visitor.Row("SearchPasswordsGrid", password.Key))
        Next
        ' the word measures against twelve characters with one of each kind
        Assert.Contains("¿Very Weak¿", visitor.Row("SearchPasswordsGrid", "Company Web Site"))
        ' The strength word sits between ¿ separators in the row.
        Assert.Contains("¿Strong¿", visitor.Row("SearchPasswordsGrid", "Payroll System"))
    End Sub

    <Fact>
    Public Sub ChangingTheDatabaseChangesThePageOnReload()
        visitor.Open()
        ' The change is made between two loads, so the page must read the database on each
        ' request. The new title sorts after Database Server, which moves it to second place.
        Site.Sql("UPDATE Passwords SET Title = 'Public Web Site' WHERE PasswordID = 1")
        visitor.Open()
        Assert.Equal({"Database Server", "Public Web Site"}, visitor.Titles("FavoritePasswordsGrid"))
    End Sub

    <Fact>
    Public Sub SearchFindsTheUsersPasswordsThatContainTheText()
        visitor.Open()
        ' Targets the combo box itself, as its text-change postback does. The upper-case "SERVER"
        ' still finds both servers, so matching ignores case.
        visitor.PostBack("RadComboBox1", "", "RadComboBox1", "SERVER")
        Assert.Equal({"Database Server", "Mail Server"}, visitor.Titles("SearchPasswordsGrid"))
        ' notes, URL and user name count too; another user's passwords never show
        visitor.PostBack("SearchButton", "", "RadComboBox1", "certificate in")
        ' "certificate in" is not in any title; it matches Company Web Site's notes, "Renew the
        ' certificate in May".
        Assert.Equal({"Company Web Site"}, visitor.Titles("SearchPasswordsGrid"))
        visitor.PostBack("SearchButton", "", "RadComboBox1", "bank")
        ' "bank" matches only another user's password, so the grid is empty and the empty-grid
        ' message shows.
        Assert.Empty(visitor.Rows("SearchPasswordsGrid"))
        Assert.Contains("No records found or you must enter some search criteria.", visitor.Html)
    End Sub

    <Fact>
    Public Sub EraseEmptiesTheSearchBoxAndTheGrid()
        visitor.Open()
        visitor.PostBack("SearchButton", "", "RadComboBox1", "server")
        ' The Erase button is posted with the search text still in the form from the previous
        ' postback.
        visitor.PostBack("EraseButton", "")
        Assert.Empty(visitor.Rows("SearchPasswordsGrid"))
        ' Nothing means the rendered input has no value attribute at all.
        Assert.Null(visitor.InputValue("RadComboBox1"))
    End Sub

    <Fact>
    Public Sub AHeaderClickSortsByItsColumnAndASecondClickReversesIt()
        visitor.Open()
        ' The first click sorts ascending, which here is the same as the default order; only the
        ' second click shows a change.
        visitor.PostBack("FavoritePasswordsGrid", "Sort$Title")
        Assert.Equal({"Company Web Site", "Database Server"}, visitor.Titles("FavoritePasswordsGrid"))
        visitor.PostBack("FavoritePasswordsGrid", "Sort$Title")
        Assert.Equal({"Database Server", "Company Web Site"}, visitor.Titles("FavoritePasswordsGrid"))
        ' the sort is kept across other postbacks
        visitor.PostBack("SearchButton", "", "RadComboBox1", "x")
        Assert.Equal({"Database Server", "Company Web Site"}, visitor.Titles("FavoritePasswordsGrid"))
    End Sub

    <Fact>
    Public Sub AGridWithMoreRowsThanAPageShowsThemPageByPage()
        ' The recursive query counts from 10 to 20 and inserts 11 passwords in list 1, titled
        ' "Extra 10" to "Extra 20". At ten rows a page, the first page shows ten and a second page
        ' exists.
        Site.Sql("WITH RECURSIVE n(i) AS (SELECT 10 UNION ALL SELECT i + 1 FROM n WHERE i < 20) INSERT INTO Passwords (PasswordID, PasswordListID, Title) SELECT i, 1, 'Extra ' || i FROM n")
        visitor.Open()
        visitor.PostBack("SearchButton", "", "RadComboBox1", "extra")
        Assert.Equal(10, visitor.Rows("SearchPasswordsGrid").Count)
        Assert.Contains("Page$1", visitor.Html)
        ' Page$1 brings the page after the first. Sorted by title, it holds only the eleventh row,
        ' "Extra 20".
        visitor.PostBack("SearchPasswordsGrid", "Page$1")
        Assert.Equal({"Extra 20"}, visitor.Titles("SearchPasswordsGrid"))
    End Sub

    <Fact>
    Public Sub ToggleFavoriteStatusAddsThePasswordToFavoritesAndRemovesItAgain()
        visitor.Open()
        visitor.PostBack("SearchButton", "", "RadComboBox1", "payroll")
        ' ClickMenuItem finds the item's RadMenu_Click call in the row and posts back the target
        ' and argument it carries.
        visitor.ClickMenuItem("SearchPasswordsGrid", "Payroll System", "Toggle Favorite Status")
        ' Payroll System joins favorites and sorts after the other two titles.
        Assert.Equal({"Company Web Site", "Database Server", "Payroll System"}, visitor.Titles("FavoritePasswordsGrid"))
        visitor.ClickMenuItem("FavoritePasswordsGrid", "Payroll System", "Toggle Favorite Status")
        Assert.Equal({"Company Web Site", "Database Server"}, visitor.Titles("FavoritePasswordsGrid"))
    End Sub

    <Fact>
    Public Sub ToggleFavoriteStatusOfAListRemovesItFromFavoriteLists()
        visitor.Open()
        visitor.ClickMenuItem("FavoritePasswordListsGrid", "Servers", "Toggle Favorite Status")
        Assert.Equal(1, visitor.Rows("FavoritePasswordListsGrid").Count)
        Assert.Contains(">Web Sites<", visitor.Rows("FavoritePasswordListsGrid")(0))
        ' The database must hold one favorite list for the signed-in user, matching the single row
        ' shown.
        Assert.Equal("1", Site.Sql("SELECT COUNT(*) FROM FavoritePasswordLists WHERE UserID = 'demo\alice'"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesThePasswordEverywhere()
        visitor.Open()
        ' Deleting from the Recent grid must remove the title from every grid on the page.
        visitor.ClickMenuItem("RecentPasswordsGrid", "Company Web Site", "Delete")
        Assert.DoesNotContain(">Company Web Site<", visitor.Html)
        Assert.Equal("0", Site.Sql("SELECT COUNT(*) FROM Passwords WHERE PasswordID = 1"))
    End Sub

    <Fact>
    Public Sub ExpirePasswordNowSetsTodaysDate()
        visitor.Open()
        visitor.ClickMenuItem("FavoritePasswordsGrid", "Company Web Site", "Expire Password Now")
        ' Only password 1 gets today's date; password 2's expiry must stay as it was.
        Assert.StartsWith(Date.Today.ToString("yyyy-MM-dd"), Site.Sql("SELECT ExpiryDate FROM Passwords WHERE PasswordID = 1"))
        Assert.StartsWith("2027-01-31", Site.Sql("SELECT ExpiryDate FROM Passwords WHERE PasswordID = 2"))
    End Sub

    <Fact>
    Public Sub CheckInMakesACheckedOutPasswordViewable()
        visitor.Open()
        visitor.ClickMenuItem("FavoritePasswordsGrid", "Database Server", "Check-In Password")
        Dim row As String = visitor.Row("FavoritePasswordsGrid", "Database Server")
        ' The list still requires check-out, so the checked-in row moves to the "requires
        ' check-out" state rather than showing the password.
        Assert.Contains("_PasswordRequiresCheckOut_", row)
        Assert.DoesNotContain("_PasswordCheckedOut_", row)
        ' a list without check-out shows the password once it is checked in
        Site.Sql("UPDATE PasswordLists SET RequiresCheckOut = 0 WHERE PasswordListID = 2")
        visitor.Open()
        Assert.Contains("_PasswordsCanBeViewed_", visitor.Row("FavoritePasswordsGrid", "Database Server"))
    End Sub

    <Fact>
    Public Sub UnlinkPasswordRemovesTheLinkIcon()
        visitor.Open()
        visitor.ClickMenuItem("RecentPasswordsGrid", "Mail Server", "Unlink Password")
        Assert.DoesNotContain("LinkedPasswordButton", visitor.Row("RecentPasswordsGrid", "Mail Server"))
        ' sqlite3 prints a NULL as an empty line, so "" means the LinkID column is NULL or empty.
        Assert.Equal("", Site.Sql("SELECT LinkID FROM Passwords WHERE PasswordID = 5"))
    End Sub

    <Fact>
    Public Sub UnlinkAndDeleteRemovesTheLinkAndThePassword()
        visitor.Open()
        visitor.ClickMenuItem("RecentPasswordsGrid", "Mail Server", "Unlink & Delete Password")
        ' Row returns Nothing when no row holds the title.
        Assert.Null(visitor.Row("RecentPasswordsGrid", "Mail Server"))
        Assert.Equal("0", Site.Sql("SELECT COUNT(*) FROM Passwords WHERE PasswordID = 5"))
        ' Password 2 keeps LinkID 7, so removing the link clears only the deleted password's side.
        Assert.Equal("7", Site.Sql("SELECT LinkID FROM Passwords WHERE PasswordID = 2"))
    End Sub

    <Fact>
    Public Sub MenuItemsThatOpenOtherPagesChangeNothing()
        visitor.Open()
        ' A snapshot of every password row, compared after the click to prove nothing in that
        ' table changed.
        Dim before As String = Site.Sql("SELECT * FROM Passwords")
        visitor.ClickMenuItem("FavoritePasswordsGrid", "Company Web Site", "View Documents")
        Assert.Equal(before, Site.Sql("SELECT * FROM Passwords"))
        Assert.Equal({"Company Web Site", "Database Server"}, visitor.Titles("FavoritePasswordsGrid"))
    End Sub

    <Fact>
    Public Sub ACopyRecordsAnAuditRecordAndThePasswordShowsFirstUnderRecent()
        visitor.Open()
        ' Takes the commandargument attribute of the row's copy div; this is what the page's
        ' script posts when a copy happens.
        Dim copy As String = Regex.Match(visitor.Row("FavoritePasswordsGrid", "Database Server"), "class=""multiple"" [^>]*commandargument=""([^""]*)""").Groups(1).Value
        ' The argument starts with the field copied and the title, each followed by the ¿
        ' separator.
        Assert.StartsWith("UserName¿Database Server¿", copy)
        ' Posts the copy's audit as the page's script would, with the argument in
        ' hiddenPasswordField.
        visitor.PostBack("AddAuditLink", "", "hiddenPasswordField", copy)
        Assert.Equal("Database Server", visitor.Titles("RecentPasswordsGrid")(0))
        ' The newest audit for the user must name password 2, list 2 and the activity.
        Assert.Equal("2|2|UserName Copied to Clipboard", Site.Sql("SELECT PasswordID, PasswordListID, Activity FROM Auditing WHERE UserID = 'demo\alice' ORDER BY AuditingID DESC LIMIT 1"))
    End Sub

    <Fact>
    Public Sub AReasonIsRecordedAndThePasswordHandedBackEncoded()
        visitor.Open()
        ' Asks for password 3 with a reason in ObjectValue, as the reason prompt does.
        visitor.PostBack("GetValueButton", "", "PasswordID", "3", "ObjectValue", "Month end run", "ObjectID", "View|x")
        ' TheValue must hold the result of XOREncryption with these arguments, never the plain
        ' password.
        Assert.Equal(Passwordstate.Crypto.XOREncryption("9119", "Pay-r0ll!"), visitor.InputValue("TheValue"))
        Assert.Equal("3|Password Viewed|Month end run", Site.Sql("SELECT PasswordID, Activity, Reason FROM Auditing ORDER BY AuditingID DESC LIMIT 1"))
    End Sub

    <Fact>
    Public Sub NoPasswordWithoutAReasonNorFromAListTheUserCantSeeOrThatHidesIt()
        visitor.Open()
        Dim audits As String = Site.Sql("SELECT COUNT(*) FROM Auditing")
        ' Password 3 with a blank reason, then passwords 6 and 4, each with a reason given.
        For Each request As String() In {New String() {"3", " "}, New String() {"6", "Curious"}, New String() {"4", "Curious"}}
            visitor.PostBack("GetValueButton", "", "PasswordID", request(0), "ObjectValue", request(1), "ObjectID", "View|x")
            Assert.Null(visitor.InputValue("TheValue"))
        Next
        ' No refused request may add an audit record.
        Assert.Equal(audits, Site.Sql("SELECT COUNT(*) FROM Auditing"))
    End Sub

    <Fact>
    Public Sub TheChartGetsTheLast30DaysOfAuditRecordsCountedPerDay()
        ' Removes every record from exactly three days ago, so that day must count zero.
        Site.Sql("DELETE FROM Auditing WHERE date(AuditDate) = date('now', '-3 days')")
        Dim html As String = visitor.Open()
        ' The chart data is written into the page as a single-quoted JavaScript string.
        Dim webCharts As String = Regex.Match(html, "var WebCharts = '([^']*)'").Groups(1).Value
        Dim days As MatchCollection = Regex.Matches(webCharts, "\{""day"":""([\d-]+)"",""count"":(\d+)\}")
        Assert.Equal(30, days.Count)
        ' The first day is today minus 29, so the 30 days end today. Index 29 is today, index 26
        ' is three days ago and index 5 is 24 days ago.
        Assert.Equal(Date.Today.AddDays(-29).ToString("yyyy-MM-dd"), days(0).Groups(1).Value)
        Assert.Equal("0", days(26).Groups(2).Value)
        Assert.Equal("3", days(29).Groups(2).Value)
        Assert.Equal("1", days(5).Groups(2).Value)
    End Sub

    <Fact>
    Public Sub TheChartGetsNothingWithFewerThan30DaysOfAuditRecords()
        Site.Sql("DELETE FROM Auditing WHERE AuditDate < datetime('now', '-20 days')")
        ' With records covering at most 20 days, the page writes an empty string instead of data.
        Assert.Contains("var WebCharts = '';", visitor.Open())
    End Sub
End Class

Imports System.Web.Security.AntiXss
Imports System.Web.Script.Serialization
Imports Telerik.Web.UI
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Web.Mail
Imports AngleSharp.Parser.Html
Imports System.Net.Security
Imports System.Web.UI
Imports System.Configuration
Imports System.Data.Common

Partial Class passwords_shared_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState


#Region "Page Events"

    ''' <summary>
    ''' Comma-separated action keys with no spaces; splitting on commas yields seven names, such as
    ''' "copy_password".
    ''' </summary>
    Private displayConditions As String = "edit_password,delete_password,delete_multiple_passwords,copy_password,move_password,view_password_permissions,explore_password_list"

    ''' <summary>
    ''' Mono's System.Web has no Control.ValidateRequestMode, which the compiled page sets to
    ''' Disabled; request validation is turned off in web.config instead.
    ''' </summary>
    Public Shadows Property ValidateRequestMode As ValidateRequestMode

#End Region

#Region "Data"

    ''' <summary>
    ''' The columns of a password row, for the passwords in lists the signed-in user (@UserID) may access.
    ''' </summary>
    Private Const PasswordRows As String =
        "SELECT p.PasswordID, p.PasswordListID, pl.PasswordList, pl.TreePath, p.Title, p.UserName, p.Description, p.AccountType, " &
        "p.ImageFileName, pl.ImageFileName AS PL_ImageFileName, p.Password, p.URL, p.Notes, p.ExpiryDate, p.LinkID, " &
        "p.CheckOutUserID, p.CheckOutTime, pl.HidePasswords, pl.RequiresCheckOut, pl.ProvideAccessReason, acl.Permissions, " &
        "(SELECT MIN(d.DocumentID) FROM Documents d WHERE d.PasswordID = p.PasswordID) AS DocumentID, " &
        "(SELECT MIN(pa.PasswordACLID) FROM PasswordACL pa WHERE pa.PasswordID = p.PasswordID) AS PasswordACLID, " &
        "(SELECT MIN(f.FavoritePasswordID) FROM FavoritePasswords f WHERE f.PasswordID = p.PasswordID AND f.UserID = @UserID) AS FavoritePasswordID, " &
        "pl.MinimumLowerCaseCharacters, pl.MinimumNumericCharacters, pl.MinimumSymbolCharacters, pl.MinimumUpperCaseCharacters, " &
        "pl.PreferredPasswordLength, pl.RequiresUpperAndLowerCase, pl.CalculationWeightings " &
        "FROM Passwords p JOIN PasswordLists pl ON pl.PasswordListID = p.PasswordListID " &
        "JOIN PasswordListACL acl ON acl.PasswordListID = p.PasswordListID AND acl.UserID = @UserID "

    ''' <summary>
    ''' Runs SQL through PasswordManagerConnectionString's provider; parameters are given as name, value, name, value...
    ''' </summary>
    Private Function RunSql(ByVal sql As String, ByVal ParamArray parameters As Object()) As DataTable
        Dim setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("PasswordManagerConnectionString")
        Dim factory As DbProviderFactory = DbProviderFactories.GetFactory(setting.ProviderName)
        Using connection As DbConnection = factory.CreateConnection(), adapter As DbDataAdapter = factory.CreateDataAdapter()
            connection.ConnectionString = setting.ConnectionString
            adapter.SelectCommand = connection.CreateCommand()
            adapter.SelectCommand.CommandText = sql
            For i As Integer = 0 To parameters.Length - 1 Step 2
                Dim parameter As DbParameter = adapter.SelectCommand.CreateParameter()
                parameter.ParameterName = CStr(parameters(i))
                parameter.Value = parameters(i + 1)
                adapter.SelectCommand.Parameters.Add(parameter)
            Next
            Dim table As New DataTable()
            adapter.Fill(table)
            Return table
        End Using
    End Function

    Private Sub AddAuditRecord(ByVal passwordID As Object, ByVal passwordListID As Object, ByVal activity As String, ByVal reason As String)
        RunSql("INSERT INTO Auditing (UserID, PasswordID, PasswordListID, Activity, Reason, AuditDate) VALUES (@UserID, @PasswordID, @PasswordListID, @Activity, @Reason, @AuditDate)",
               "@UserID", Session("UserID"), "@PasswordID", passwordID, "@PasswordListID", passwordListID, "@Activity", activity, "@Reason", reason, "@AuditDate", DateTime.Now)
    End Sub

    Private Sub RebindGrids()
        SearchPasswordsGrid.Rebind()
        RecentPasswordsGrid.Rebind()
        FavoritePasswordsGrid.Rebind()
        FavoritePasswordListsGrid.Rebind()
    End Sub

    ''' <summary>
    ''' Each password grid shows a row's user name, account type, URL, password strength and expiry date too.
    ''' </summary>
    Protected Sub Page_Init(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Init
        For Each grid As RadGrid In {SearchPasswordsGrid, RecentPasswordsGrid, FavoritePasswordsGrid}
            For Each column As GridColumn In grid.MasterTableView.Columns
                If {"UserName", "AccountType", "URLColumn2", "PasswordStrength", "ExpiryDate"}.Contains(column.UniqueName) Then column.Visible = True
            Next
        Next
    End Sub

    Protected Sub FavoritePasswordsGrid_NeedDataSource(ByVal sender As Object, ByVal e As EventArgs) Handles FavoritePasswordsGrid.NeedDataSource
        FavoritePasswordsGrid.DataSource = RunSql(PasswordRows & "WHERE p.PasswordID IN (SELECT PasswordID FROM FavoritePasswords WHERE UserID = @UserID) ORDER BY p.Title", "@UserID", Session("UserID"))
    End Sub

    Protected Sub RecentPasswordsGrid_NeedDataSource(ByVal sender As Object, ByVal e As EventArgs) Handles RecentPasswordsGrid.NeedDataSource
        RecentPasswordsGrid.DataSource = RunSql(PasswordRows & "JOIN (SELECT PasswordID, MAX(AuditDate) AS LastUsed FROM Auditing WHERE UserID = @UserID GROUP BY PasswordID) r ON r.PasswordID = p.PasswordID ORDER BY r.LastUsed DESC", "@UserID", Session("UserID"))
    End Sub

    Protected Sub SearchPasswordsGrid_NeedDataSource(ByVal sender As Object, ByVal e As EventArgs) Handles SearchPasswordsGrid.NeedDataSource
        Dim search As String = RadComboBox1.Text.Trim()
        If search = "" Then
            SearchPasswordsGrid.DataSource = Nothing
        Else
            SearchPasswordsGrid.DataSource = RunSql(PasswordRows & "WHERE LOWER(p.Title) LIKE @Search OR LOWER(p.UserName) LIKE @Search OR LOWER(p.Description) LIKE @Search OR LOWER(p.URL) LIKE @Search OR LOWER(p.Notes) LIKE @Search ORDER BY p.Title",
                                                    "@UserID", Session("UserID"), "@Search", "%" & search.ToLowerInvariant() & "%")
        End If
    End Sub

    Protected Sub FavoritePasswordListsGrid_NeedDataSource(ByVal sender As Object, ByVal e As EventArgs) Handles FavoritePasswordListsGrid.NeedDataSource
        FavoritePasswordListsGrid.DataSource = RunSql("SELECT pl.PasswordListID, pl.PasswordList, pl.TreePath, pl.ImageFileName, acl.Permissions FROM FavoritePasswordLists f " &
                                                      "JOIN PasswordLists pl ON pl.PasswordListID = f.PasswordListID JOIN PasswordListACL acl ON acl.PasswordListID = pl.PasswordListID AND acl.UserID = @UserID " &
                                                      "WHERE f.UserID = @UserID ORDER BY pl.PasswordList", "@UserID", Session("UserID"))
    End Sub

    ''' <summary>
    ''' Shows the one state of a password row that applies: hidden from all users, checked out,
    ''' requires check-out, or viewable; the row's notes in its notes tool tip; and the menu items
    ''' for linked passwords where the password is linked.
    ''' </summary>
    Protected Sub PasswordsGrid_ItemDataBound(ByVal sender As Object, ByVal e As GridItemEventArgs) Handles FavoritePasswordsGrid.ItemDataBound, RecentPasswordsGrid.ItemDataBound, SearchPasswordsGrid.ItemDataBound
        Dim row As DataRowView = CType(e.Item.DataItem, DataRowView)
        Dim checkedOut As Boolean = Not IsDBNull(row("CheckOutUserID"))
        Dim state As String = If(CBool(row("HidePasswords")), "PasswordToBeHidden", If(checkedOut, "PasswordCheckedOut", If(CBool(row("RequiresCheckOut")), "PasswordRequiresCheckOut", "PasswordsCanBeViewed")))
        For Each part As String In {"PasswordsCanBeViewed", "PasswordToBeHidden", "PasswordCheckedOut", "PasswordRequiresCheckOut"}
            e.Item.FindControl(part).Visible = (part = state)
        Next
        CType(e.Item.FindControl("RadToolTip1"), RadToolTip).Text = CStr(row("Notes"))
        For Each item As RadMenuItem In CType(e.Item.FindControl(CType(sender, Control).ID.Replace("Grid", "RadMenu")), RadMenu).Items(0).Items
            If {"View Linked Passwords", "Unlink Password", "Unlink & Delete Password"}.Contains(item.Text) Then item.Visible = Not IsDBNull(row("LinkID"))
        Next
        If checkedOut Then CType(e.Item.FindControl("CheckedOutToolTip"), RadToolTip).Text = String.Format("Checked out by {0} since {1:g}", row("CheckOutUserID"), row("CheckOutTime"))
    End Sub

#End Region

#Region "Data Binding Helpers"

    ''' <summary>
    ''' The full path of a password list: the tree path of its folder followed by its own name.
    ''' </summary>
    Protected Function ReturnFullTreePath(ByVal treePath As Object, ByVal passwordList As Object) As String
        Return treePath.ToString().TrimEnd("\"c) & "\" & passwordList.ToString()
    End Function

    ''' <summary>
    ''' A mask of fixed length, so that neither the password's characters nor its length show.
    ''' </summary>
    Protected Function MaskPassword(ByVal password As Object) As String
        Return "********"
    End Function

    ''' <summary>
    ''' The password's strength as a word, measured against twelve characters with at least one
    ''' lower case, upper case, numeric and symbol character.
    ''' </summary>
    Protected Function GetPasswordStrengthText2(ByVal password As String) As String
        Dim words As String() = {"Very Weak", "Weak", "Medium", "Strong", "Very Strong"}
        Return words(PasswordStrength(password, 1, 1, 1, 1, 12, False, ""))
    End Function

    ''' <summary>
    ''' The URL of the strength image (strength0.png to strength4.png) for the password measured
    ''' against its password list's policy.
    ''' </summary>
    Protected Function GetPasswordStrengthImage(ByVal password As String, ByVal minimumLowerCase As String, ByVal minimumNumeric As String, ByVal minimumSymbol As String, ByVal minimumUpperCase As String, ByVal preferredLength As String, ByVal requiresUpperAndLowerCase As String, ByVal calculationWeightings As String) As String
        Dim level As Integer = PasswordStrength(password, CInt(minimumLowerCase), CInt(minimumNumeric), CInt(minimumSymbol), CInt(minimumUpperCase), CInt(preferredLength), CBool(requiresUpperAndLowerCase), calculationWeightings)
        Return "~/images/strength" & level & ".png"
    End Function

    ''' <summary>
    ''' 0 (very weak) to 4 (very strong): the weighted share of the policy's rules that the password
    ''' meets. The rules are its length, then its lower case, upper case, numeric and symbol
    ''' characters; calculationWeightings gives their weights separated by semicolons (equal where
    ''' empty). A policy that requires upper and lower case caps a password without both at weak.
    ''' </summary>
    Private Function PasswordStrength(ByVal password As String, ByVal minimumLowerCase As Integer, ByVal minimumNumeric As Integer, ByVal minimumSymbol As Integer, ByVal minimumUpperCase As Integer, ByVal preferredLength As Integer, ByVal requiresUpperAndLowerCase As Boolean, ByVal calculationWeightings As String) As Integer
        Dim lower As Integer = password.Count(Function(c) Char.IsLower(c))
        Dim upper As Integer = password.Count(Function(c) Char.IsUpper(c))
        Dim numeric As Integer = password.Count(Function(c) Char.IsDigit(c))
        Dim symbol As Integer = password.Length - lower - upper - numeric
        Dim met As Boolean() = {password.Length >= preferredLength, lower >= Math.Max(1, minimumLowerCase), upper >= Math.Max(1, minimumUpperCase), numeric >= Math.Max(1, minimumNumeric), symbol >= Math.Max(1, minimumSymbol)}
        Dim weights As Double() = {1, 1, 1, 1, 1}
        Dim given As String() = calculationWeightings.Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries)
        If given.Length = weights.Length Then weights = given.Select(Function(w) Double.Parse(w, Globalization.CultureInfo.InvariantCulture)).ToArray()
        Dim score As Double = Enumerable.Range(0, met.Length).Where(Function(i) met(i)).Sum(Function(i) weights(i)) / weights.Sum()
        Dim level As Integer = CInt(Math.Floor(score * 4))
        If requiresUpperAndLowerCase AndAlso (lower = 0 OrElse upper = 0) Then level = Math.Min(level, 1)
        Return level
    End Function

#End Region

#Region "Event Handlers"

    ''' <summary>
    ''' The chart's data (WebCharts): the signed-in user's audit records of the last 30 days counted
    ''' per day, oldest first, as JSON; empty while the user's auditing data covers fewer than 30 days.
    ''' </summary>
    Protected Sub Page_PreRender(ByVal sender As Object, ByVal e As EventArgs) Handles Me.PreRender
        Dim firstDay As Date = Date.Today.AddDays(-29)
        Dim records As DataTable = RunSql("SELECT AuditDate FROM Auditing WHERE UserID = @UserID", "@UserID", Session("UserID"))
        Dim dates As List(Of Date) = records.Rows.Cast(Of DataRow)().Select(Function(r) CDate(r("AuditDate")).Date).ToList()
        If dates.Count = 0 OrElse dates.Min() > firstDay Then
            Session("WebCharts") = ""
        Else
            Dim days = Enumerable.Range(0, 30).Select(Function(i) New With {.day = firstDay.AddDays(i).ToString("yyyy-MM-dd"), .count = dates.Where(Function(d) d = firstDay.AddDays(i)).Count()})
            Session("WebCharts") = New JavaScriptSerializer().Serialize(days)
        End If
    End Sub

    Protected Sub SearchButton_Click(ByVal sender As Object, ByVal e As ImageClickEventArgs) Handles SearchButton.Click
        SearchPasswordsGrid.Rebind()
    End Sub

    Protected Sub RadComboBox1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadComboBox1.TextChanged
        SearchPasswordsGrid.Rebind()
    End Sub

    Protected Sub EraseButton_Click(ByVal sender As Object, ByVal e As ImageClickEventArgs) Handles EraseButton.Click
        RadComboBox1.Text = ""
        SearchPasswordsGrid.Rebind()
    End Sub

    Protected Sub FavoritePasswordsRadMenu_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
        PasswordMenuItemClick(CType(sender, Control), e.Item.Text)
    End Sub

    ''' <summary>
    ''' Toggle Favorite Status in a favorite list's row menu: marks the list a favorite of the user, or unmarks it.
    ''' </summary>
    Protected Sub FavoritePasswordListsMenu_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
        Dim row As DataRowView = CType(CType(sender, Control).NamingContainer, GridItem).DataItem
        If e.Item.Text = "Toggle Favorite Status" Then
            ToggleFavorite("FavoritePasswordLists", "PasswordListID", row("PasswordListID"))
            RebindGrids()
        End If
    End Sub

    Protected Sub RecentPasswordsRadMenu_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
        PasswordMenuItemClick(CType(sender, Control), e.Item.Text)
    End Sub

    Protected Sub SearchPasswordsRadMenu_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
        PasswordMenuItemClick(CType(sender, Control), e.Item.Text)
    End Sub

    ''' <summary>
    ''' The actions of a password row's menu that change data, on the row the menu sits in; the
    ''' other items open pages of the product that this page doesn't hold.
    ''' </summary>
    Private Sub PasswordMenuItemClick(ByVal menu As Control, ByVal action As String)
        Dim passwordID As Object = CType(menu.NamingContainer, GridItem).DataItem("PasswordID")
        Select Case action
            Case "Toggle Favorite Status"
                ToggleFavorite("FavoritePasswords", "PasswordID", passwordID)
            Case "Delete", "Unlink & Delete Password"
                RunSql("DELETE FROM Passwords WHERE PasswordID = @PasswordID", "@PasswordID", passwordID)
            Case "Expire Password Now"
                RunSql("UPDATE Passwords SET ExpiryDate = @Today WHERE PasswordID = @PasswordID", "@Today", Date.Today, "@PasswordID", passwordID)
            Case "Check-In Password"
                RunSql("UPDATE Passwords SET CheckOutUserID = NULL, CheckOutTime = NULL WHERE PasswordID = @PasswordID", "@PasswordID", passwordID)
            Case "Unlink Password"
                RunSql("UPDATE Passwords SET LinkID = NULL WHERE PasswordID = @PasswordID", "@PasswordID", passwordID)
            Case Else
                Return
        End Select
        RebindGrids()
    End Sub

    ''' <summary>
    ''' Marks a password or list (keyColumn = key) a favorite of the user, or unmarks it.
    ''' </summary>
    Private Sub ToggleFavorite(ByVal table As String, ByVal keyColumn As String, ByVal key As Object)
        Dim where As String = " WHERE UserID = @UserID AND " & keyColumn & " = @Key"
        If RunSql("SELECT " & keyColumn & " FROM " & table & where, "@UserID", Session("UserID"), "@Key", key).Rows.Count > 0 Then
            RunSql("DELETE FROM " & table & where, "@UserID", Session("UserID"), "@Key", key)
        Else
            RunSql("INSERT INTO " & table & " (UserID, " & keyColumn & ") VALUES (@UserID, @Key)", "@UserID", Session("UserID"), "@Key", key)
        End If
    End Sub

    ''' <summary>
    ''' A copy element was clicked: hiddenPasswordField holds its commandargument (which value,
    ''' title, description, PasswordID, list, list ID, ...); records an audit record for it.
    ''' </summary>
    Protected Sub AddAuditEvent(ByVal sender As Object, ByVal e As EventArgs)
        Dim values As String() = hiddenPasswordField.Value.Split("¿"c)
        AddAuditRecord(values(3), values(5), values(0) & " Copied to Clipboard", "")
        RecentPasswordsGrid.Rebind()
    End Sub

    ''' <summary>
    ''' A list that requires a reason: records the reason (ObjectValue) for the password (PasswordID)
    ''' and hands the password back encoded in TheValue, to be viewed or copied (ObjectID).
    ''' </summary>
    Protected Sub GetValueButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GetValueButton.Click
        Dim rows As DataTable = RunSql(PasswordRows & "WHERE p.PasswordID = @PasswordID AND pl.HidePasswords = 0", "@UserID", Session("UserID"), "@PasswordID", PasswordID.Text)
        If rows.Rows.Count = 0 OrElse ObjectValue.Text.Trim() = "" Then Return
        Dim mode As String = ObjectID.Text.Split("|"c)(0)
        AddAuditRecord(rows.Rows(0)("PasswordID"), rows.Rows(0)("PasswordListID"), If(mode = "View", "Password Viewed", "Password Copied to Clipboard"), ObjectValue.Text.Trim())
        TheValue.Text = Passwordstate.Crypto.XOREncryption("9119", CStr(rows.Rows(0)("Password")))
        RecentPasswordsGrid.Rebind()
    End Sub

#End Region

End Class

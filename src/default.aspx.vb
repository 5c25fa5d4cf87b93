Imports System.Web.Security.AntiXss
Imports System.Web.Script.Serialization
Imports Telerik.Web.UI
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Web.Mail
Imports AngleSharp.Parser.Html
Imports System.Net.Security
Imports System.Web.UI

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

    Protected Sub FavoritePasswordsRadMenu_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
    End Sub

    Protected Sub FavoritePasswordListsMenu_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
    End Sub

    Protected Sub RecentPasswordsRadMenu_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
    End Sub

    Protected Sub SearchPasswordsRadMenu_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
    End Sub

    Protected Sub AddAuditEvent(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

#End Region

End Class

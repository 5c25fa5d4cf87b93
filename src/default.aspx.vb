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


#Region "Page Events"

    ''' <summary>
    ''' Comma-separated action keys with no spaces; splitting on commas yields seven names, such as
    ''' "copy_password".
    ''' </summary>
    Private displayConditions As String = "edit_password,delete_password,delete_multiple_passwords,copy_password,move_password,view_password_permissions,explore_password_list"

#End Region

End Class

' Stand-in for the sign-in service of the larger product: at session start it signs in the user
' named by the setting SignInUserID and fills the Session values the page reads from that user's
' row in the Users table.
Imports System.Configuration
Imports System.Data.Common
Imports System.Web.SessionState

Namespace SignIn
    Public Class SignInModule
        Implements IHttpModule

        Public Sub Init(ByVal application As HttpApplication) Implements IHttpModule.Init
            AddHandler application.PostAcquireRequestState, AddressOf SessionStart
        End Sub

        ' Runs once a request has its session; signs in on the session's first request.
        Private Sub SessionStart(ByVal sender As Object, ByVal e As EventArgs)
            Dim session As HttpSessionState = HttpContext.Current.Session
            If session Is Nothing OrElse session("UserID") IsNot Nothing Then Return
            Dim setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("PasswordManagerConnectionString")
            Using connection As DbConnection = DbProviderFactories.GetFactory(setting.ProviderName).CreateConnection()
                connection.ConnectionString = setting.ConnectionString
                connection.Open()
                Using command As DbCommand = connection.CreateCommand()
                    command.CommandText = "SELECT * FROM Users WHERE UserID = @UserID"
                    Dim parameter As DbParameter = command.CreateParameter()
                    parameter.ParameterName = "@UserID"
                    parameter.Value = ConfigurationManager.AppSettings("SignInUserID")
                    command.Parameters.Add(parameter)
                    Using reader As DbDataReader = command.ExecuteReader()
                        If Not reader.Read() Then Throw New InvalidOperationException("No user " & CStr(parameter.Value) & " to sign in.")
                        For i As Integer = 0 To reader.FieldCount - 1
                            session(reader.GetName(i)) = reader.GetValue(i)
                        Next
                    End Using
                End Using
            End Using
        End Sub

        Public Sub Dispose() Implements IHttpModule.Dispose
        End Sub
    End Class
End Namespace

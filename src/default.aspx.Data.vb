#Region "Namespace Imports"

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Data.SqlClient
Imports System.Web.Mail
Imports System.DirectoryServices
Imports System.DirectoryServices.Protocols
Imports System.Security.Cryptography
Imports System.Math
Imports System.Web.UI.Page
Imports System.Web.Script.Serialization
Imports System.DirectoryServices.AccountManagement

#End Region

Partial Class _default

    ''' <summary>
    ''' The number of the signed-in user's outstanding handshake requests, for the page's script.
    ''' </summary>
    Protected Function QueryHandshakeRequests() As Integer
        Using connection As DbConnection = OpenDatabase()
            Return Convert.ToInt32(CreateCommand(connection, "SELECT COUNT(*) FROM HandshakeRequests WHERE UserID = @UserID").ExecuteScalar())
        End Using
    End Function

    ''' <summary>
    ''' Removes the signed-in user's notification whose ID the page's script put into NotificationID,
    ''' or all of them for 0.
    ''' </summary>
    Private Sub ProcessClearNotificationsButton_Click(sender As Object, e As EventArgs) Handles ProcessClearNotificationsButton.Click
        Dim id As String = NotificationID.Text.Trim("'"c, """"c)
        Using connection As DbConnection = OpenDatabase()
            Dim command As DbCommand
            If id = "0" Then
                command = CreateCommand(connection, "DELETE FROM Notifications WHERE UserID = @UserID")
            Else
                command = CreateCommand(connection, "DELETE FROM Notifications WHERE UserID = @UserID AND NotificationID = @NotificationID")
                Dim notification As DbParameter = command.CreateParameter()
                notification.ParameterName = "@NotificationID"
                notification.Value = id
                command.Parameters.Add(notification)
            End If
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Lists the signed-in user's notifications and shows how many there are, once the postback's
    ''' events have run.
    ''' </summary>
    Private Sub Page_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        Dim notifications As New DataTable()
        Using connection As DbConnection = OpenDatabase()
            Using reader As DbDataReader = CreateCommand(connection, "SELECT NotificationID, NotificationImage, Notification, NotificationType FROM Notifications WHERE UserID = @UserID ORDER BY NotificationID").ExecuteReader()
                notifications.Load(reader)
            End Using
        End Using
        NotificationsListView.DataSource = notifications
        NotificationsListView.DataBind()
        NotificationCount.InnerText = notifications.Rows.Count.ToString()
    End Sub

    ''' <summary>
    ''' Opens the database that the connection string "Database" in web.config names, through the
    ''' provider it names.
    ''' </summary>
    Private Shared Function OpenDatabase() As DbConnection
        Dim settings As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("Database")
        Dim connection As DbConnection = DbProviderFactories.GetFactory(settings.ProviderName).CreateConnection()
        connection.ConnectionString = settings.ConnectionString
        connection.Open()
        Return connection
    End Function

    ''' <summary>
    ''' A command on the connection with the signed-in user's ID as its @UserID parameter.
    ''' </summary>
    Private Function CreateCommand(connection As DbConnection, sql As String) As DbCommand
        Dim command As DbCommand = connection.CreateCommand()
        command.CommandText = sql
        Dim userID As DbParameter = command.CreateParameter()
        userID.ParameterName = "@UserID"
        userID.Value = If(Session("UserID"), DBNull.Value)
        command.Parameters.Add(userID)
        Return command
    End Function

End Class

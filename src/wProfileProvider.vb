Imports System.Configuration
Imports System.Collections.Specialized
Imports System.Data.Common
Imports System.Web.Profile

'profile store of the site, in the Profiles and ProfileData tables of the membership store (App_Data/aspnetdb.sql);
'Mono's own SqliteProfileProvider writes a profile inside a transaction and then updates its dates on a
'second connection, which the store's lock refuses, so no profile could be saved through it
Public Class wProfileProvider
    Inherits ProfileProvider

    ''' <summary>
    ''' Looked up once in Initialize from the connectionStringName attribute; when that name is not
    ''' in Web.config this stays Nothing, and the first profile read or write fails in
    ''' OpenConnection.
    ''' </summary>
    Private ConnectionSettings As ConnectionStringSettings
    Public Overrides Property ApplicationName As String

    Public Overrides Sub Initialize(ByVal name As String, ByVal config As NameValueCollection)
        ConnectionSettings = ConfigurationManager.ConnectionStrings(config("connectionStringName"))
        ' Without an applicationName attribute, profiles are filed under "/". Every query matches
        ' Profiles rows on this name as well as the user name, so changing it hides profiles saved
        ' under the old name.
        ApplicationName = If(config("applicationName"), "/")
        config.Remove("connectionStringName")
        config.Remove("applicationName")
        MyBase.Initialize(name, config)
    End Sub

    Private Function NewCommand(ByVal connection As DbConnection, ByVal sql As String, ByVal username As String) As DbCommand
        Dim cmd As DbCommand = connection.CreateCommand()
        cmd.CommandText = sql
        AddParameter(cmd, "@Username", username)
        AddParameter(cmd, "@ApplicationName", ApplicationName)
        Return cmd
    End Function

    Private Shared Sub AddParameter(ByVal cmd As DbCommand, ByVal name As String, ByVal value As Object)
        Dim p As DbParameter = cmd.CreateParameter()
        p.ParameterName = name
        ' A Nothing value, such as a property whose serialized form is null, is bound as SQL NULL.
        p.Value = If(value, DBNull.Value)
        cmd.Parameters.Add(p)
    End Sub

    Private Function OpenConnection() As DbConnection
        ' Opens a new connection on each call and returns it open; the caller disposes it through
        ' Using.
        Dim connection As DbConnection = DbProviderFactories.GetFactory(ConnectionSettings.ProviderName).CreateConnection()
        connection.ConnectionString = ConnectionSettings.ConnectionString
        connection.Open()
        Return connection
    End Function

    Public Overrides Function GetPropertyValues(ByVal context As SettingsContext, ByVal collection As SettingsPropertyCollection) As SettingsPropertyValueCollection
        ' A value object is made for every requested property first. A property with no stored
        ' row, or a user with no Profiles row at all, therefore keeps its default value.
        Dim values As New SettingsPropertyValueCollection
        For Each prop As SettingsProperty In collection
            values.Add(New SettingsPropertyValue(prop))
        Next
        Using connection As DbConnection = OpenConnection()
            ' UserName comes from the SettingsContext that ProfileBase fills. The subquery finds
            ' nothing, so no rows come back, when the user has never saved a profile.
            Using reader As DbDataReader = NewCommand(connection, "SELECT Name, ValueString FROM ProfileData WHERE Profile = (SELECT pId FROM Profiles WHERE Username = @Username AND ApplicationName = @ApplicationName)", CStr(context("UserName"))).ExecuteReader()
                While reader.Read
                    Dim value As SettingsPropertyValue = values(reader.GetString(0))
                    ' Stored names that are not properties of this profile are skipped. So are
                    ' NULL values, which leave the default in place.
                    If value IsNot Nothing AndAlso Not reader.IsDBNull(1) Then
                        value.SerializedValue = reader.GetString(1)
                        ' With Deserialized left False, the value turns the stored string back
                        ' into the property's object the first time it is read. Here that object
                        ' is the XML-serialized ProfileInfo.
                        value.Deserialized = False
                    End If
                End While
            End Using
        End Using
        Return values
    End Function

    Public Overrides Sub SetPropertyValues(ByVal context As SettingsContext, ByVal collection As SettingsPropertyValueCollection)
        Dim username As String = CStr(context("UserName"))
        Using connection As DbConnection = OpenConnection()
            ' Everything below runs on this one connection and transaction. An exception before
            ' Commit disposes the transaction uncommitted, so a failed save leaves the stored
            ' profile as it was.
            Using transaction As DbTransaction = connection.BeginTransaction()
                ' Creates the user's Profiles row only on the first save. Later saves leave that
                ' row untouched, including its LastActivityDate and LastUpdatedDate.
                Dim cmd As DbCommand = NewCommand(connection, "INSERT INTO Profiles (pId, Username, ApplicationName, IsAnonymous, LastActivityDate, LastUpdatedDate) SELECT @pId, @Username, @ApplicationName, 0, @Now, @Now WHERE NOT EXISTS (SELECT pId FROM Profiles WHERE Username = @Username AND ApplicationName = @ApplicationName)", username)
                AddParameter(cmd, "@pId", Guid.NewGuid().ToString())
                AddParameter(cmd, "@Now", DateTime.Now)
                cmd.ExecuteNonQuery()
                For Each value As SettingsPropertyValue In collection
                    ' Properties that were read (Deserialized) are written even when not marked
                    ' dirty, which catches objects changed in place. Properties never touched keep
                    ' their stored rows.
                    If value.IsDirty OrElse value.Deserialized Then
                        ' The delete and then the insert replace the property's row. The insert
                        ' takes the profile key from Profiles by the same user and application, so
                        ' it depends on the row created above.
                        cmd = NewCommand(connection, "DELETE FROM ProfileData WHERE Name = @Name AND Profile = (SELECT pId FROM Profiles WHERE Username = @Username AND ApplicationName = @ApplicationName)", username)
                        AddParameter(cmd, "@Name", value.Name)
                        cmd.ExecuteNonQuery()
                        cmd = NewCommand(connection, "INSERT INTO ProfileData (pId, Profile, Name, ValueString) SELECT @pId, pId, @Name, @ValueString FROM Profiles WHERE Username = @Username AND ApplicationName = @ApplicationName", username)
                        AddParameter(cmd, "@pId", Guid.NewGuid().ToString())
                        AddParameter(cmd, "@Name", value.Name)
                        AddParameter(cmd, "@ValueString", value.SerializedValue)
                        cmd.ExecuteNonQuery()
                    End If
                Next
                transaction.Commit()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' This and every member below throw NotSupportedException, so ProfileManager calls to delete,
    ''' count, list or search profiles fail. Only loading and saving one profile work.
    ''' </summary>
    Public Overrides Function DeleteProfiles(ByVal profiles As ProfileInfoCollection) As Integer
        Throw New NotSupportedException()
    End Function

    Public Overrides Function DeleteProfiles(ByVal usernames() As String) As Integer
        Throw New NotSupportedException()
    End Function

    Public Overrides Function DeleteInactiveProfiles(ByVal authenticationOption As ProfileAuthenticationOption, ByVal userInactiveSinceDate As Date) As Integer
        Throw New NotSupportedException()
    End Function

    Public Overrides Function GetNumberOfInactiveProfiles(ByVal authenticationOption As ProfileAuthenticationOption, ByVal userInactiveSinceDate As Date) As Integer
        Throw New NotSupportedException()
    End Function

    Public Overrides Function GetAllProfiles(ByVal authenticationOption As ProfileAuthenticationOption, ByVal pageIndex As Integer, ByVal pageSize As Integer, ByRef totalRecords As Integer) As ProfileInfoCollection
        Throw New NotSupportedException()
    End Function

    Public Overrides Function GetAllInactiveProfiles(ByVal authenticationOption As ProfileAuthenticationOption, ByVal userInactiveSinceDate As Date, ByVal pageIndex As Integer, ByVal pageSize As Integer, ByRef totalRecords As Integer) As ProfileInfoCollection
        Throw New NotSupportedException()
    End Function

    Public Overrides Function FindProfilesByUserName(ByVal authenticationOption As ProfileAuthenticationOption, ByVal usernameToMatch As String, ByVal pageIndex As Integer, ByVal pageSize As Integer, ByRef totalRecords As Integer) As ProfileInfoCollection
        Throw New NotSupportedException()
    End Function

    Public Overrides Function FindInactiveProfilesByUserName(ByVal authenticationOption As ProfileAuthenticationOption, ByVal usernameToMatch As String, ByVal userInactiveSinceDate As Date, ByVal pageIndex As Integer, ByVal pageSize As Integer, ByRef totalRecords As Integer) As ProfileInfoCollection
        Throw New NotSupportedException()
    End Function

End Class

' Installs and removes a SQL Server database as part of an installutil run, by running SQL scripts
' stored as resources against the local SQLEXPRESS instance. Install writes the master connection
' string into the installer state dictionary, and Uninstall and Rollback read it back from there
' to run the drop script. The uninstalling flag is set by OnBeforeUninstall and lets Install hand
' over to Uninstall. ExecuteSql runs each script, and CheckDatabaseExists is a separate shared
' check by database name.
Imports System.ComponentModel
Imports System.Configuration.Install
Imports System.Data.SqlClient

<RunInstaller(True)> Public Class InstallerSource
    Inherits Installer

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ' Set when installutil /u starts. Mono's installutil then calls Install, not Uninstall, and
    ' passes no saved state, so Install does the uninstall itself.
    Private uninstalling As Boolean

    ''' <summary>
    ''' The base call raises the BeforeUninstall event first, and only then is the flag set that
    ''' Install checks.
    ''' </summary>
    Protected Overrides Sub OnBeforeUninstall(ByVal savedState As System.Collections.IDictionary)
        MyBase.OnBeforeUninstall(savedState)
        uninstalling = True
    End Sub

    Public Sub New()
        'This call is required by the Component Designer.
        InitializeComponent()
    End Sub

    'Installer overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

    ''' <summary>
    ''' Connects to master on the given server with Windows authentication and reports whether
    ''' sysdatabases holds a row whose name equals the parameter.
    ''' </summary>
    Public Shared Function CheckDatabaseExists(ByVal Server As String, ByVal Database As String) As Boolean
        Dim DatabaseExists As Boolean

        Dim conString As String = String.Format("Data Source={0};Initial Catalog=Master;Integrated Security=True;", Server)
        Dim commText As String = "SELECT * FROM master.dbo.sysdatabases WHERE NAME=@Database"

        DatabaseExists = False

        Using connection As New SqlConnection(conString)
            connection.Open()
            Using command As New SqlCommand(commText, connection)
                ' A Nothing name is sent as an empty string, so the parameter always has a value.
                command.Parameters.AddWithValue("@Database", If(Database, String.Empty))
                Using reader As SqlDataReader = command.ExecuteReader()
                    DatabaseExists = reader.HasRows
                End Using
            End Using
        End Using

        Return DatabaseExists
    End Function
    Public Overrides Sub Install(ByVal stateSaver As System.Collections.IDictionary)
        Try
            MyBase.Install(stateSaver)
            Dim SQlServerInstance As String = ".\SQLEXPRESS"
            ' The connection string is stored before the uninstall branch, so Uninstall finds the
            ' key in the same dictionary. It is also the value that a later Uninstall or Rollback
            ' reads from saved state.
            stateSaver("installDatabaseConnection") = String.Format("Persist Security Info=False;Integrated Security=SSPI;Initial Catalog=master;Data Source={0}", SQlServerInstance)
            If uninstalling Then
                Uninstall(stateSaver)
                Return
            End If
            ' Create the Database and populate database tablese through the table stored procecude from resource.
            ExecuteSql(My.Resources.ResourceFiles.DbScriptCreate.Replace("GO", ""), CStr(stateSaver("installDatabaseConnection")))
            ' Runs after the create script because the table script needs the database that script
            ' creates.
            ExecuteSql(My.Resources.ResourceFiles.DbScriptCreateTables.Replace("GO", ""), CStr(stateSaver("installDatabaseConnection")))
        Catch ex As NullReferenceException
            ' All three handlers wrap the message in an InstallException, which the installer
            ' framework treats as an install failure.
            Throw New Configuration.Install.InstallException("Error in Install " & ex.Message)
        Catch ex As ApplicationException
            Throw New Configuration.Install.InstallException("Error in Install " & ex.Message)
        Catch ex As Exception
            Throw New Configuration.Install.InstallException("Error in Install " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens a new connection from the given string for each call and runs the whole text through
    ''' one ExecuteNonQuery.
    ''' </summary>
    Private Sub ExecuteSql(ByVal SqlComm As String, ByVal connection As String)
        Dim Connect As New SqlConnection(connection)
        Try
            Using Comm As New SqlCommand(SqlComm, Connect)
                ' A freshly built connection is closed, so Open runs on every call.
                If Comm.Connection.State = ConnectionState.Closed Then
                    Comm.Connection.Open()
                End If
                Comm.ExecuteNonQuery()
            End Using
        Catch ex As NullReferenceException
            Throw (ex)
        Catch ex As ApplicationException
            Throw (ex)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Overrides Sub Uninstall(ByVal savedState As System.Collections.IDictionary)
        Try
            MyBase.Uninstall(savedState)
            ' The drop only runs when Install stored the connection key, so missing state skips it
            ' without raising an error.
            If savedState.Contains("installDatabaseConnection") = True Then
                ' drop the database.
                ExecuteSql(My.Resources.ResourceFiles.DbScriptDrop.Replace("GO", ""), CStr(savedState("installDatabaseConnection")))
            End If
        Catch ex As NullReferenceException
            Throw New Configuration.Install.InstallException("Error in Install " & ex.Message)
        Catch ex As ApplicationException
            Throw New Configuration.Install.InstallException("Error in Install " & ex.Message)
        Catch ex As Exception
            Throw New Configuration.Install.InstallException("Error in Install " & ex.Message)
        End Try
    End Sub
    Public Overrides Sub Rollback(ByVal savedState As System.Collections.IDictionary)
        Try
            MyBase.Rollback(savedState)
            ' The key is set only after MyBase.Install succeeds, so a rollback from a failure
            ' before that point drops nothing.
            If savedState.Contains("installDatabaseConnection") = True Then
                ' drop the database.
                ExecuteSql(My.Resources.ResourceFiles.DbScriptDrop.Replace("GO", ""), CStr(savedState("installDatabaseConnection")))
            End If
        Catch ex As NullReferenceException
            Throw New Configuration.Install.InstallException("Error in Install " & ex.Message)
        Catch ex As ApplicationException
            Throw New Configuration.Install.InstallException("Error in Install " & ex.Message)
        Catch ex As Exception
            Throw New Configuration.Install.InstallException("Error in Install " & ex.Message)
        End Try
    End Sub
End Class

' Stand-in for ADODB, the COM data library that can't be had here. It keeps only the members that
' the program calls and hands their SQL on to SQLite (Mono.Data.Sqlite). The connection string's
' Initial Catalog names the database file (OutReach gives OutReach.db) in the folder that the
' environment variable ADODB_DATA_DIR names, the working directory when it is unset. The server
' that the string names is never called.
Imports Mono.Data.Sqlite

Public Enum DataTypeEnum
    adVarChar = 200
End Enum

Public Enum ParameterDirectionEnum
    adParamInput = 1
End Enum

Public Enum CursorTypeEnum
    adOpenUnspecified = -1
    adOpenKeyset = 1
End Enum

Public Enum LockTypeEnum
    adLockUnspecified = -1
End Enum

Public Enum ObjectStateEnum
    adStateClosed = 0
    adStateOpen = 1
End Enum

Public Class Connection
    Friend Sqlite As SqliteConnection

    ''' <summary>Like ADODB, refuses to open a connection that is open already.</summary>
    Public Sub Open(ByVal ConnectionString As String)
        If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
        Dim settings As New Common.DbConnectionStringBuilder()
        settings.ConnectionString = ConnectionString
        Dim folder As String = Environment.GetEnvironmentVariable("ADODB_DATA_DIR")
        If String.IsNullOrEmpty(folder) Then folder = Directory.GetCurrentDirectory()
        Dim file As String = Path.Combine(folder, settings("Initial Catalog") & ".db")
        Sqlite = New SqliteConnection("Data Source=" & file & ";Version=3;FailIfMissing=True")
        Sqlite.Open()
    End Sub

    Public Sub Execute(ByVal CommandText As String)
        Using command As New SqliteCommand(CommandText, Sqlite)
            command.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Close()
        Sqlite.Close()
        Sqlite = Nothing
    End Sub

    Public ReadOnly Property State() As ObjectStateEnum
        Get
            Return If(Sqlite Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
        End Get
    End Property
End Class

Public Class Parameter
    Friend Value As Object
End Class

Public Class Parameters
    Friend ReadOnly Items As New List(Of Parameter)

    Public Sub Append(ByVal Item As Parameter)
        Items.Add(Item)
    End Sub
End Class

Public Class Command
    Public ActiveConnection As Connection
    Public CommandText As String
    Public ReadOnly Parameters As New Parameters

    Public Function CreateParameter(ByVal Name As String, ByVal Type As DataTypeEnum, ByVal Direction As ParameterDirectionEnum, ByVal Size As Integer, ByVal Value As Object) As Parameter
        Return New Parameter With {.Value = Value}
    End Function
End Class

Public Class Field
    Public ReadOnly Value As Object

    Friend Sub New(ByVal value As Object)
        Me.Value = value
    End Sub
End Class

Public Class Recordset
    Private row As Dictionary(Of String, Object)

    ''' <summary>Runs Source, SQL text on ActiveConnection or a Command, and keeps the first row it returns.</summary>
    Public Sub Open(ByVal Source As Object, Optional ByVal ActiveConnection As Connection = Nothing, Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenUnspecified, Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockUnspecified)
        Using command As New SqliteCommand()
            Dim sourceCommand As Command = TryCast(Source, Command)
            If sourceCommand IsNot Nothing Then
                command.Connection = sourceCommand.ActiveConnection.Sqlite
                command.CommandText = sourceCommand.CommandText
                For Each item As Parameter In sourceCommand.Parameters.Items
                    command.Parameters.Add(New SqliteParameter() With {.Value = item.Value})
                Next
            Else
                command.Connection = ActiveConnection.Sqlite
                command.CommandText = Source
            End If
            row = Nothing
            Using reader As SqliteDataReader = command.ExecuteReader()
                If reader.Read() Then
                    row = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                    For i As Integer = 0 To reader.FieldCount - 1
                        row(reader.GetName(i)) = reader.GetValue(i)
                    Next
                End If
            End Using
        End Using
    End Sub

    Public ReadOnly Property EOF() As Boolean
        Get
            Return row Is Nothing
        End Get
    End Property

    Public ReadOnly Property Fields(ByVal Name As String) As Field
        Get
            Return New Field(row(Name))
        End Get
    End Property

    Public Sub Close()
        row = Nothing
    End Sub
End Class

' Stand-in for Microsoft ActiveX Data Objects (ADODB, a COM library not to be had here): only the
' members that PmsGuidSourceNet4 calls, doing the work on SQLite through Mono.Data.Sqlite. The Jet
' "Data Source" file of the connection string is the SQLite database.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Public Enum CursorTypeEnum
    adOpenStatic = 3
End Enum

Public Enum LockTypeEnum
    adLockUnspecified = -1
End Enum

Public Enum ObjectStateEnum
    adStateClosed = 0
    adStateOpen = 1
End Enum

Public Enum DataTypeEnum
    adVarWChar = 202
End Enum

Public Enum ParameterDirectionEnum
    adParamInput = 1
End Enum

Public Class Connection

    Private ReadOnly settings As New DbConnectionStringBuilder
    Friend Database As SqliteConnection

    Public ReadOnly Property State As Integer
        Get
            If Database Is Nothing Then Return ObjectStateEnum.adStateClosed
            Return ObjectStateEnum.adStateOpen
        End Get
    End Property

    Public ReadOnly Property Properties As Properties
        Get
            Return New Properties(Me)
        End Get
    End Property

    ''' <summary>Opens the existing SQLite file named by the Data Source; backslashes are read as /.</summary>
    Public Sub Open(Optional ByVal ConnectionString As String = "", Optional ByVal UserID As String = "", Optional ByVal Password As String = "", Optional ByVal Options As Integer = -1)
        settings.ConnectionString = ConnectionString
        ' Only Data Source is used: UserID, Password, Options and any Jet OLEDB:Database Password
        ' in the string are ignored here, whereas ADO hands them to the provider, so a wrong
        ' password still opens the file in this stub.
        Dim db As New SqliteConnection("Data Source=" & Setting("Data Source").Replace("\", "/") & ";FailIfMissing=True")
        db.Open()
        Database = db
    End Sub

    Friend Function Setting(ByVal name As String) As String
        Dim value As Object = Nothing
        If settings.TryGetValue(name, value) Then Return CStr(value)
        Return ""
    End Function
End Class

''' <summary>The connection's provider properties, by Jet's numbers: 7 Data Source, 63 database password.</summary>
Public Class Properties
    Private ReadOnly owner As Connection

    Friend Sub New(ByVal owner As Connection)
        Me.owner = owner
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Object) As [Property]
        Get
            Select Case CInt(Index)
                Case 7 : Return New [Property](owner.Setting("Data Source"))
                Case 63 : Return New [Property](owner.Setting("Jet OLEDB:Database Password"))
            End Select
            Throw New ArgumentOutOfRangeException("Index")
        End Get
    End Property
End Class

Public Class [Property]
    Public ReadOnly Property Value As Object

    Friend Sub New(ByVal value As Object)
        Me.Value = value
    End Sub
End Class

Public Class Parameter
    Friend Value As Object
End Class

Public Class Parameters
    Friend ReadOnly List As New List(Of Parameter)

    Public Sub Append(ByVal param As Parameter)
        List.Add(param)
    End Sub
End Class

Public Class Command
    Public Property ActiveConnection As Connection
    Public Property CommandText As String
    Public ReadOnly Property Parameters As New Parameters

    Public Function CreateParameter(Optional ByVal Name As String = "", Optional ByVal Type As DataTypeEnum = 0, Optional ByVal Direction As ParameterDirectionEnum = ParameterDirectionEnum.adParamInput, Optional ByVal Size As Integer = 0, Optional ByVal Value As Object = Nothing) As Parameter
        ' Only Value is kept; Name, Type, Direction and Size are dropped, while ADO stores them on
        ' the Parameter, so values bind here by position alone.
        Return New Parameter With {.Value = Value}
    End Function
End Class

Public Class Field
    Public ReadOnly Property Value As Object

    Friend Sub New(ByVal value As Object)
        Me.Value = value
    End Sub
End Class

Public Class Fields
    Private ReadOnly owner As Recordset

    Friend Sub New(ByVal owner As Recordset)
        Me.owner = owner
    End Sub

    ''' <summary>A field of the current row by name (any case) or by index; NULL comes back as DBNull.</summary>
    Default Public ReadOnly Property Item(ByVal Index As Object) As Field
        Get
            Dim row As DataRow = owner.Rows.Rows(owner.Position)
            If TypeOf Index Is String Then Return New Field(row(CStr(Index)))
            Return New Field(row(CInt(Index)))
        End Get
    End Property
End Class

''' <summary>A static recordset: Open reads every row of the query at once.</summary>
Public Class Recordset
    Friend Rows As DataTable
    Friend Position As Integer

    Public Sub Open(ByVal Source As Object, Optional ByVal ActiveConnection As Object = Nothing, Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenStatic, Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockUnspecified, Optional ByVal Options As Integer = -1)
        Dim query As New SqliteCommand
        If TypeOf Source Is Command Then
            Dim cmd As Command = Source
            query.CommandText = cmd.CommandText
            If ActiveConnection Is Nothing Then ActiveConnection = cmd.ActiveConnection
            For Each p As Parameter In cmd.Parameters.List
                query.Parameters.Add(New SqliteParameter With {.Value = p.Value})
            Next
        Else
            query.CommandText = CStr(Source)
        End If
        query.Connection = CType(ActiveConnection, Connection).Database
        Dim table As New DataTable
        Using reader As DbDataReader = query.ExecuteReader()
            table.Load(reader)
        End Using
        Rows = table
        Position = 0
    End Sub

    Public ReadOnly Property RecordCount As Integer
        Get
            Return Rows.Rows.Count
        End Get
    End Property

    Public ReadOnly Property Fields As Fields
        Get
            Return New Fields(Me)
        End Get
    End Property

    Public Sub MoveFirst()
        Position = 0
    End Sub

    Public Sub Close()
        Rows = Nothing
    End Sub
End Class

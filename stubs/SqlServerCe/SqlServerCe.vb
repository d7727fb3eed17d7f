' Stand-in for SQL Server Compact's ADO.NET provider (System.Data.SqlServerCe), which needs Windows
' DLLs. It holds only the members that DAS51's table adapters call and hands the work on to SQLite
' through Microsoft.Data.Sqlite; the database file (*.sdf) is a SQLite file.
Imports System
Imports System.Data
Imports System.Data.Common
Imports System.IO
Imports Microsoft.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits SqliteConnection

        ' |DataDirectory| stands for the AppDomain's "DataDirectory" entry, or else the program's folder.
        Public Overrides Property ConnectionString As String
            Get
                Return MyBase.ConnectionString
            End Get
            Set(value As String)
                Dim folder = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                MyBase.ConnectionString = value?.Replace("|DataDirectory|", folder.TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar)
            End Set
        End Property
    End Class

    ' Nothing in DAS51 begins a transaction: the table adapters only hand this type on to their commands.
    Public Class SqlCeTransaction
    End Class

    Public Class SqlCeCommand
        Inherits SqliteCommand

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return DirectCast(MyBase.Connection, SqlCeConnection)
            End Get
            Set(value As SqlCeConnection)
                MyBase.Connection = value
            End Set
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
    End Class

    Public Class SqlCeParameter
        Inherits SqliteParameter

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                       isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                       sourceVersion As DataRowVersion, value As Object)
            MyBase.New(parameterName, value)
            Select Case dbType
                Case SqlDbType.BigInt : Me.DbType = Data.DbType.Int64
                Case SqlDbType.Bit : Me.DbType = Data.DbType.Boolean
                Case SqlDbType.DateTime : Me.DbType = Data.DbType.DateTime
                Case Else : Me.DbType = Data.DbType.String
            End Select
            ' Size 0 means the whole value, as in SQL Server Compact; SQLite would cut the value to 0 bytes.
            If size > 0 Then Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
        End Sub
    End Class

    ' Fill and Update are DbDataAdapter's own; the commands are typed as SqlCeCommand.
    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return DirectCast(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return DirectCast(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace

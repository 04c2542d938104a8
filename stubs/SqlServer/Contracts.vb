' SQL Server stand-in: the contract between the TDS front end (Tds*.vb) and the T-SQL engine (Engine*.vb).
' The front end decodes what Mono's SqlClient sends and encodes what comes back; the engine runs T-SQL on SQLite.
Imports System.Collections.Generic

Namespace SqlServerStandIn

    ''' <summary>A column of a result set, typed as SQL Server would type it.</summary>
    Public Class SqlColumn
        Public Name As String
        ''' <summary>SQL Server type name, lower case: int, bigint, smallint, tinyint, bit, decimal, numeric, money, float, real,
        ''' nvarchar, varchar, nchar, char, ntext, text, datetime, date, time, varbinary, image, uniqueidentifier.</summary>
        Public SqlType As String = "nvarchar"
        ''' <summary>Length in characters for (n)char/(n)varchar (-1 = max); bytes for varbinary (-1 = max).</summary>
        Public Length As Integer = -1
        Public Precision As Byte = 18
        Public Scale As Byte = 0
        Public Nullable As Boolean = True
        Public IsIdentity As Boolean
    End Class

    ''' <summary>Rows hold .NET values: Integer, Long, Short, Byte, Boolean, Decimal, Double, Single, String, DateTime,
    ''' TimeSpan, Byte(), Guid, or DBNull.Value.</summary>
    Public Class SqlResultSet
        Public Columns As New List(Of SqlColumn)
        Public Rows As New List(Of Object())
    End Class

    ''' <summary>One statement's outcome: a result set, or a row count (-1 when the statement counts no rows).</summary>
    Public Class StatementResult
        Public ResultSet As SqlResultSet
        Public RowCount As Integer = -1
    End Class

    Public Class SqlServerError
        Public Number As Integer
        Public Severity As Byte = 16
        Public State As Byte = 1
        Public Message As String
        Public LineNumber As Integer = 1
        Public ProcName As String = ""
    End Class

    ''' <summary>A parameter of sp_executesql or of a stored procedure call. Name keeps its "@".</summary>
    Public Class SqlParam
        Public Name As String
        Public SqlType As String = "nvarchar"
        Public Length As Integer = -1
        Public Precision As Byte = 18
        Public Scale As Byte = 0
        Public Value As Object = DBNull.Value
        Public IsOutput As Boolean
    End Class

    Public Class BatchOutcome
        Public Results As New List(Of StatementResult)
        ''' <summary>Errors raised; a batch stops at an error of severity 16 as SQL Server does for most errors.</summary>
        Public Errors As New List(Of SqlServerError)
        ''' <summary>Set for a stored procedure call (RETURN value, 0 by default).</summary>
        Public ReturnValue As Integer? = Nothing
        ''' <summary>Output parameters' values after a procedure call, by name.</summary>
        Public OutputParams As New List(Of SqlParam)
    End Class

    ''' <summary>One client connection's state on the engine.</summary>
    Public Interface ISqlSession
        Property Database As String
        ''' <summary>Runs a batch: several statements, results one after another. parameters is empty for a plain batch.</summary>
        Function ExecuteBatch(sql As String, parameters As IList(Of SqlParam)) As BatchOutcome
        ''' <summary>Runs a stored procedure by name (RPC).</summary>
        Function ExecuteProcedure(name As String, parameters As IList(Of SqlParam)) As BatchOutcome
        Sub BeginTransaction()
        Sub CommitTransaction()
        Sub RollbackTransaction()
        ReadOnly Property InTransaction As Boolean
        Sub Close()
    End Interface

    Public Interface ISqlEngine
        ''' <summary>Opens a session on a database (a missing one is created empty).</summary>
        Function OpenSession(database As String) As ISqlSession
    End Interface

End Namespace

' SQL Server stand-in (not SQL Server): the types the TDS layer (TdsServer) and the T-SQL engine (Engine) share.
Imports System.Collections.Generic

''' <summary>A parameter of an RPC call (sp_executesql), as declared by the client.</summary>
Public Class SqlParam
    Public Name As String          ' with the leading @
    Public TypeName As String      ' T-SQL type as declared, e.g. "int", "nvarchar(50)", "decimal(18,2)", "image"
    Public Value As Object         ' DBNull.Value for NULL; else Integer, Long, Boolean, Decimal, String, DateTime, TimeSpan, Byte()
End Class

''' <summary>A column of a result set, with its SQL Server type.</summary>
Public Class SqlColumn
    Public Name As String
    Public SqlType As String       ' int, bigint, smallint, tinyint, bit, decimal, float, real, money, nvarchar, nchar, varchar, char, ntext, date, datetime, datetime2, time, image, varbinary, uniqueidentifier
    Public Length As Integer       ' characters for n/var/char (-1 = max), bytes for varbinary (-1 = max)
    Public Precision As Byte
    Public Scale As Byte
    Public Nullable As Boolean = True
End Class

Public Enum ResultKind
    ResultSet      ' Columns + Rows (+ RowCount = Rows.Count)
    RowCount       ' DML done: RowCount rows affected
    Done           ' statement done, no count (DDL, SET, DECLARE...): TDS sends nothing or DONE without count
    [Error]        ' ErrorNumber, ErrorMessage, Severity, State
    DatabaseChanged ' USE: NewDatabase holds the current database now (TDS ENVCHANGE)
End Enum

Public Class SqlResult
    Public Kind As ResultKind
    Public Columns As New List(Of SqlColumn)
    Public Rows As New List(Of Object())   ' values as .NET objects, DBNull.Value for NULL
    Public RowCount As Long = -1
    Public ErrorNumber As Integer
    Public ErrorMessage As String
    Public Severity As Byte = 16
    Public State As Byte = 1
    Public NewDatabase As String
End Class

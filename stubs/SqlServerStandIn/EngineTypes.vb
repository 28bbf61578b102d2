' SQL Server stand-in (not SQL Server): T-SQL data types, variables and error mapping used by the T-SQL engine (Engine.vb).
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Microsoft.SqlServer.TransactSql.ScriptDom
Imports MySqlConnector

''' <summary>A T-SQL data type: name (lower case), length (-1 = max), precision and scale.</summary>
Friend Class TType
    Public Name As String
    Public Length As Integer
    Public Precision As Integer
    Public Scale As Integer

    Public Sub New(name As String, Optional length As Integer = 0, Optional precision As Integer = 0, Optional scale As Integer = 0)
        Me.Name = name.ToLowerInvariant()
        Me.Length = length
        Me.Precision = precision
        Me.Scale = scale
        Normalize()
    End Sub

    Private Sub Normalize()
        Select Case Name
            Case "integer" : Name = "int"
            Case "sysname" : Name = "nvarchar" : Length = 128
            Case "numeric", "dec" : Name = If(Name = "dec", "decimal", Name)
            Case "rowversion" : Name = "timestamp"
            ' "character" becomes nchar here, whereas in SQL Server it is a synonym of char.
            Case "national char", "character" : Name = "nchar"
        End Select
        Select Case Name
            Case "decimal", "numeric"
                If Precision = 0 Then Precision = 18
            Case "nvarchar", "varchar", "nchar", "char", "varbinary", "binary"
                ' Without a length, varchar, nvarchar and varbinary get 30 here even in
                ' declarations, whereas SQL Server uses 30 only in CAST and CONVERT and 1 in
                ' declarations and variable definitions.
                If Length = 0 Then Length = If(Name = "nvarchar" OrElse Name = "varchar" OrElse Name = "varbinary", 30, 1)
            Case "money" : Precision = 19 : Scale = 4
            Case "smallmoney" : Precision = 10 : Scale = 4
            Case "time", "datetime2", "datetimeoffset"
                If Precision = 0 AndAlso Scale = 0 Then Scale = 7
        End Select
    End Sub

    ''' <summary>Parses a type as written in a declaration, e.g. "nvarchar(50)", "decimal(18, 2)", "nvarchar(max)".</summary>
    Public Shared Function Parse(text As String) As TType
        Dim m = Regex.Match(text.Trim(), "^\[?([a-zA-Z_ ]+?)\]?\s*(\(\s*(\w+)\s*(,\s*(\d+)\s*)?\))?$")
        ' Text that does not match the pattern silently becomes nvarchar(max), where SQL Server
        ' would reject the malformed type.
        If Not m.Success Then Return New TType("nvarchar", -1)
        Dim n = m.Groups(1).Value.Trim().ToLowerInvariant()
        Dim t As New TType(n)
        If m.Groups(3).Success Then
            Dim a = m.Groups(3).Value
            Dim b = If(m.Groups(5).Success, Integer.Parse(m.Groups(5).Value), 0)
            t.ApplyArgs(If(a.Equals("max", StringComparison.OrdinalIgnoreCase), -1, Integer.Parse(a)), m.Groups(5).Success, b)
        End If
        Return t
    End Function

    Public Sub ApplyArgs(first As Integer, hasSecond As Boolean, second As Integer)
        Select Case Name
            Case "decimal", "numeric"
                Precision = first : Scale = If(hasSecond, second, 0)
            Case "time", "datetime2", "datetimeoffset"
                Scale = first
            Case "float"
                Precision = first
            Case Else
                Length = first
        End Select
    End Sub

    Public Shared Function FromReference(dt As DataTypeReference) As TType
        Dim name As String = ""
        If dt.Name IsNot Nothing AndAlso dt.Name.BaseIdentifier IsNot Nothing Then name = dt.Name.BaseIdentifier.Value
        Dim sdt = TryCast(dt, SqlDataTypeReference)
        If sdt IsNot Nothing AndAlso sdt.SqlDataTypeOption <> SqlDataTypeOption.None Then name = sdt.SqlDataTypeOption.ToString()
        Dim t As New TType(name)
        Dim p = TryCast(dt, ParameterizedDataTypeReference)
        If p IsNot Nothing AndAlso p.Parameters.Count > 0 Then
            Dim first = If(TypeOf p.Parameters(0) Is MaxLiteral, -1, Integer.Parse(p.Parameters(0).Value))
            Dim second = If(p.Parameters.Count > 1, Integer.Parse(p.Parameters(1).Value), 0)
            t.ApplyArgs(first, p.Parameters.Count > 1, second)
        End If
        Return t
    End Function

    Public Function Clone() As TType
        Return DirectCast(MemberwiseClone(), TType)
    End Function

    Public ReadOnly Property IsString As Boolean
        Get
            Return Name = "nvarchar" OrElse Name = "varchar" OrElse Name = "nchar" OrElse Name = "char" OrElse Name = "ntext" OrElse Name = "text" OrElse Name = "uniqueidentifier" OrElse Name = "xml"
        End Get
    End Property

    Public ReadOnly Property IsInteger As Boolean
        Get
            Return Name = "int" OrElse Name = "bigint" OrElse Name = "smallint" OrElse Name = "tinyint" OrElse Name = "bit"
        End Get
    End Property

    Public ReadOnly Property IsExact As Boolean
        Get
            Return Name = "decimal" OrElse Name = "numeric" OrElse Name = "money" OrElse Name = "smallmoney"
        End Get
    End Property

    Public ReadOnly Property IsDateLike As Boolean
        Get
            Return Name = "date" OrElse Name = "datetime" OrElse Name = "datetime2" OrElse Name = "smalldatetime" OrElse Name = "time" OrElse Name = "datetimeoffset"
        End Get
    End Property

    Public ReadOnly Property IsBinary As Boolean
        Get
            Return Name = "image" OrElse Name = "varbinary" OrElse Name = "binary" OrElse Name = "timestamp"
        End Get
    End Property

    ''' <summary>The type as T-SQL writes it, e.g. nvarchar(50), decimal(18,2), nvarchar(max).</summary>
    Public Overrides Function ToString() As String
        Select Case Name
            Case "nvarchar", "varchar", "nchar", "char", "varbinary", "binary"
                Return Name & "(" & If(Length = -1, "max", Length.ToString()) & ")"
            Case "decimal", "numeric"
                Return Name & "(" & Precision & "," & Scale & ")"
            Case "time", "datetime2", "datetimeoffset"
                Return Name & "(" & Scale & ")"
            Case Else
                Return Name
        End Select
    End Function

    ''' <summary>MariaDB column type for this T-SQL type (without character set).</summary>
    Public Function MariaColumnType() As String
        Select Case Name
            Case "int" : Return "INT"
            Case "bigint" : Return "BIGINT"
            Case "smallint" : Return "SMALLINT"
            Case "tinyint" : Return "TINYINT UNSIGNED"
            Case "bit" : Return "TINYINT(1)"
            Case "decimal", "numeric", "money", "smallmoney" : Return "DECIMAL(" & Precision & "," & Scale & ")"
            Case "float" : Return If(Precision > 0 AndAlso Precision <= 24, "FLOAT", "DOUBLE")
            Case "real" : Return "FLOAT"
            Case "nvarchar", "varchar"
                Return If(Length = -1, "LONGTEXT", "VARCHAR(" & Length & ")")
            Case "nchar", "char"
                Return If(Length > 255, "VARCHAR(" & Length & ")", "CHAR(" & Length & ")")
            Case "ntext", "text", "xml" : Return "LONGTEXT"
            Case "image" : Return "LONGBLOB"
            Case "varbinary" : Return If(Length = -1, "LONGBLOB", "VARBINARY(" & Length & ")")
            Case "binary" : Return "BINARY(" & Length & ")"
            Case "timestamp" : Return "BINARY(8)"
            Case "date" : Return "DATE"
            ' datetime is kept to whole milliseconds here, whereas SQL Server rounds datetime to
            ' steps of 1/300 second.
            Case "datetime" : Return "DATETIME(3)"
            Case "smalldatetime" : Return "DATETIME"
            ' Fractional seconds are capped at 6 digits, so datetime2(7), time(7) and
            ' datetimeoffset lose the seventh digit that SQL Server keeps.
            Case "datetime2", "datetimeoffset" : Return "DATETIME(" & Math.Min(Scale, 6) & ")"
            Case "time" : Return "TIME(" & Math.Min(Scale, 6) & ")"
            Case "uniqueidentifier" : Return "CHAR(36)"
            Case "sql_variant" : Return "LONGTEXT"
            Case Else
                Throw New TsqlException(2715, "Column, parameter, or variable #1: Cannot find data type " & Name & ".")
        End Select
    End Function

    ''' <summary>Bytes a value of this type can take in a MariaDB row (for the 65535-byte row limit).</summary>
    Public Function RowBytes() As Integer
        Select Case Name
            Case "nvarchar", "varchar" : Return If(Length = -1, 12, Length * 4 + 2)
            Case "nchar", "char" : Return Length * 4
            Case "varbinary" : Return If(Length = -1, 12, Length + 2)
            Case "binary" : Return Length
            Case "ntext", "text", "xml", "image", "sql_variant" : Return 12
            Case "uniqueidentifier" : Return 144
            Case Else : Return 9
        End Select
    End Function

    ''' <summary>MariaDB CAST target for this T-SQL type.</summary>
    Public Function MariaCastType() As String
        Select Case Name
            Case "int", "bigint", "smallint", "tinyint" : Return "SIGNED"
            Case "decimal", "numeric", "money", "smallmoney" : Return "DECIMAL(" & Precision & "," & Scale & ")"
            Case "float" : Return "DOUBLE"
            Case "real" : Return "FLOAT"
            Case "nvarchar", "varchar", "nchar", "char"
                Return If(Length = -1, "CHAR", "CHAR(" & Length & ")")
            Case "ntext", "text", "xml", "uniqueidentifier", "sql_variant" : Return "CHAR"
            Case "image", "varbinary", "timestamp" : Return If(Length > 0, "BINARY(" & Length & ")", "BINARY")
            Case "binary" : Return "BINARY(" & Length & ")"
            Case "date" : Return "DATE"
            Case "datetime" : Return "DATETIME(3)"
            Case "smalldatetime" : Return "DATETIME"
            Case "datetime2", "datetimeoffset" : Return "DATETIME(" & Math.Min(Scale, 6) & ")"
            Case "time" : Return "TIME(" & Math.Min(Scale, 6) & ")"
            Case Else : Return Nothing
        End Select
    End Function

    ''' <summary>Converts a value read from MariaDB (or given by the client) to the .NET type that goes with this T-SQL type.</summary>
    Public Function Coerce(v As Object) As Object
        If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
        Try
            Select Case Name
                Case "bit"
                    If TypeOf v Is Boolean Then Return v
                    If TypeOf v Is String Then
                        Dim s = DirectCast(v, String).Trim()
                        If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return True
                        If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return False
                        Return Decimal.Parse(s, CultureInfo.InvariantCulture) <> 0D
                    End If
                    Return Convert.ToDecimal(v, CultureInfo.InvariantCulture) <> 0D
                Case "int" : Return Convert.ToInt32(Whole(v), CultureInfo.InvariantCulture)
                Case "bigint" : Return Convert.ToInt64(Whole(v), CultureInfo.InvariantCulture)
                Case "smallint" : Return Convert.ToInt16(Whole(v), CultureInfo.InvariantCulture)
                Case "tinyint" : Return Convert.ToByte(Whole(v), CultureInfo.InvariantCulture)
                Case "decimal", "numeric", "money", "smallmoney"
                    Dim d = Convert.ToDecimal(AsNumber(v), CultureInfo.InvariantCulture)
                    Return Math.Round(d, Math.Min(Scale, 28), MidpointRounding.AwayFromZero)
                Case "float" : Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
                Case "real" : Return Convert.ToSingle(v, CultureInfo.InvariantCulture)
                Case "uniqueidentifier"
                    If TypeOf v Is Guid Then Return v
                    Return New Guid(AsText(v))
                Case "nvarchar", "varchar", "ntext", "text", "xml", "sql_variant"
                    Return AsText(v)
                Case "nchar", "char"
                    Return AsText(v).PadRight(Length)
                Case "image", "varbinary", "binary", "timestamp"
                    If TypeOf v Is Byte() Then Return v
                    If TypeOf v Is String Then Return System.Text.Encoding.UTF8.GetBytes(DirectCast(v, String))
                    Return v
                Case "date"
                    Return AsDate(v).Date
                Case "datetime", "datetime2", "smalldatetime", "datetimeoffset"
                    ' datetimeoffset values come back as a plain DateTime with the offset dropped,
                    ' unlike SQL Server, which keeps the offset with the value.
                    Return AsDate(v)
                Case "time"
                    If TypeOf v Is TimeSpan Then Return v
                    If TypeOf v Is DateTime Then Return DirectCast(v, DateTime).TimeOfDay
                    Return TimeSpan.Parse(v.ToString(), CultureInfo.InvariantCulture)
            End Select
        Catch ex As OverflowException
            Throw New TsqlException(8115, "Arithmetic overflow error converting expression to data type " & Name & ".")
        Catch ex As FormatException
            Throw New TsqlException(245, "Conversion failed when converting the value '" & v.ToString() & "' to data type " & Name & ".")
        End Try
        Return v
    End Function

    Private Shared Function AsNumber(v As Object) As Object
        If TypeOf v Is Boolean Then Return If(DirectCast(v, Boolean), 1, 0)
        If TypeOf v Is Decimal Then Return v
        If TypeOf v Is Double OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
        If TypeOf v Is String Then Return Decimal.Parse(DirectCast(v, String).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture)
        Return v
    End Function

    ''' <summary>A number cut to its whole part, as T-SQL converts to an integer type.</summary>
    Private Shared Function Whole(v As Object) As Object
        Dim n = AsNumber(v)
        If TypeOf n Is Decimal Then Return Decimal.Truncate(DirectCast(n, Decimal))
        If TypeOf n Is Double Then Return Math.Truncate(DirectCast(n, Double))
        Return n
    End Function

    Friend Shared Function AsText(v As Object) As String
        If TypeOf v Is String Then Return DirectCast(v, String)
        If TypeOf v Is Byte() Then Return System.Text.Encoding.UTF8.GetString(DirectCast(v, Byte()))
        If TypeOf v Is Boolean Then Return If(DirectCast(v, Boolean), "1", "0")
        If TypeOf v Is DateTime Then Return DirectCast(v, DateTime).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    Private Shared Function AsDate(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return DirectCast(v, DateTime)
        If TypeOf v Is DateTimeOffset Then Return DirectCast(v, DateTimeOffset).DateTime
        If TypeOf v Is MySqlDateTime Then Return DirectCast(v, MySqlDateTime).GetDateTime()
        Return DateTime.Parse(v.ToString(), CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The T-SQL type of a value the client sent without a declaration.</summary>
    Public Shared Function OfValue(v As Object) As TType
        If v Is Nothing OrElse v Is DBNull.Value Then Return New TType("int")
        If TypeOf v Is Integer Then Return New TType("int")
        If TypeOf v Is Long Then Return New TType("bigint")
        If TypeOf v Is Short Then Return New TType("smallint")
        If TypeOf v Is Byte Then Return New TType("tinyint")
        If TypeOf v Is Boolean Then Return New TType("bit")
        If TypeOf v Is Decimal Then Return New TType("decimal", 0, 38, Math.Min(DecimalScale(DirectCast(v, Decimal)), 38))
        If TypeOf v Is Double Then Return New TType("float")
        If TypeOf v Is Single Then Return New TType("real")
        If TypeOf v Is DateTime Then Return New TType("datetime")
        If TypeOf v Is TimeSpan Then Return New TType("time")
        If TypeOf v Is Byte() Then Return New TType("varbinary", -1)
        Return New TType("nvarchar", Math.Max(1, Math.Min(4000, v.ToString().Length)))
    End Function

    Friend Shared Function DecimalScale(d As Decimal) As Integer
        Return (Decimal.GetBits(d)(3) >> 16) And &HFF
    End Function
End Class

''' <summary>A T-SQL variable or parameter of the running batch.</summary>
Friend Class TVar
    Public Type As TType
    Public Value As Object = DBNull.Value
End Class

''' <summary>An error with SQL Server's number, raised while a statement runs.</summary>
Friend Class TsqlException
    Inherits Exception
    Public Number As Integer
    Public Severity As Byte = 16
    Public Sub New(number As Integer, message As String, Optional severity As Byte = 16)
        MyBase.New(message)
        Me.Number = number
        Me.Severity = severity
    End Sub

    ''' <summary>Maps a MariaDB error to SQL Server's number and wording.</summary>
    Public Shared Function FromMaria(ex As MySqlException) As TsqlException
        Dim msg = ex.Message
        Dim q = Regex.Match(msg, "'([^']*)'")
        Dim name = If(q.Success, q.Groups(1).Value, "")
        If name.Contains(".") Then name = name.Substring(name.LastIndexOf("."c) + 1)
        Select Case ex.Number
            Case 1050 : Return New TsqlException(2714, "There is already an object named '" & name & "' in the database.")
            Case 1060 : Return New TsqlException(2705, "Column names in each table must be unique. Column name '" & name & "' is specified more than once.")
            Case 1146 : Return New TsqlException(208, "Invalid object name '" & name & "'.")
            Case 1054 : Return New TsqlException(207, "Invalid column name '" & name & "'.")
            Case 1049 : Return New TsqlException(911, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
            Case 1007 : Return New TsqlException(1801, "Database '" & name & "' already exists. Choose a different database name.")
            Case 1008 : Return New TsqlException(3701, "Cannot drop the database '" & name & "', because it does not exist or you do not have permission.")
            Case 1051 : Return New TsqlException(3701, "Cannot drop the table '" & name & "', because it does not exist or you do not have permission.")
            Case 1406 : Return New TsqlException(8152, "String or binary data would be truncated.")
            Case 1264, 1690 : Return New TsqlException(8115, "Arithmetic overflow error converting numeric to data type numeric.")
            Case 1048, 1364 : Return New TsqlException(515, "Cannot insert the value NULL into column '" & name & "'; column does not allow nulls. INSERT fails.")
            Case 1366, 1292, 1411 : Return New TsqlException(245, "Conversion failed: " & msg)
            Case 1365 : Return New TsqlException(8134, "Divide by zero error encountered.")
            Case 1136 : Return New TsqlException(213, "Column name or number of supplied values does not match table definition.")
            Case 1062 : Return New TsqlException(2627, "Violation of PRIMARY KEY or UNIQUE KEY constraint. Cannot insert duplicate key. " & msg)
            Case 1052 : Return New TsqlException(209, "Ambiguous column name '" & name & "'.")
            Case 1305 : Return New TsqlException(195, "'" & name & "' is not a recognized built-in function name.", 15)
            Case 1064, 1149 : Return New TsqlException(102, "Incorrect syntax near '" & name & "'.")
            Case 1242 : Return New TsqlException(512, "Subquery returned more than 1 value. This is not permitted when the subquery follows =, !=, <, <= , >, >= or when the subquery is used as an expression.")
            Case 1118 : Return New TsqlException(1701, "Creating or altering table failed because the minimum row size would exceed the maximum allowable table row size. " & msg)
            Case 1091 : Return New TsqlException(4924, msg)
            Case 1451, 1452 : Return New TsqlException(547, msg)
            ' Errors with no mapping get 50000, the number SQL Server gives RAISERROR with message
            ' text, and keep MariaDB's wording instead of a SQL Server number and message.
            Case Else : Return New TsqlException(50000, msg)
        End Select
    End Function

    ''' <summary>SQL Server ends only the statement (not the batch) on these errors.</summary>
    Public ReadOnly Property EndsStatementOnly As Boolean
        Get
            Select Case Number
                Case 515, 547, 2627, 2601, 8152, 2628, 2714, 2705, 1801, 3701, 8134
                    Return True
            End Select
            Return False
        End Get
    End Property
End Class

' Stand-in for Oracle's client (Oracle.DataAccess.Client): Oracle's client and server cannot be had
' here, so these classes hand each call on to PostgreSQL through Npgsql. Only the members that the
' program calls are here. The Oracle-style connection string of the settings is turned into
' Npgsql's, column names come back in upper case as Oracle gives them, and only "name.NEXTVAL" and
' SYSDATE are rewritten; DUAL and NVL come from compat.sql beside this file.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Npgsql

Namespace Global.Oracle.DataAccess.Client

    Public Class OracleConnection
        Implements IDisposable

        Friend mNpgsql As NpgsqlConnection
        Private mstrConnectionString As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>Oracle form: "User Id=u;Password=p;Data Source=host:port/database".</summary>
        Public Property ConnectionString As String
            Get
                Return mstrConnectionString
            End Get
            Set(ByVal value As String)
                ' The value is read only when the first Open creates the Npgsql connection. Close
                ' keeps that connection, so a string set later takes effect only after Dispose,
                ' whereas ODP.NET applies a new string at the next Open of a closed connection.
                mstrConnectionString = value
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                If mNpgsql Is Nothing Then Return ConnectionState.Closed
                Return mNpgsql.State
            End Get
        End Property

        Public Sub Open()
            If mNpgsql Is Nothing Then mNpgsql = New NpgsqlConnection(ToNpgsql(mstrConnectionString))
            mNpgsql.Open()
        End Sub

        Public Sub Close()
            If mNpgsql IsNot Nothing Then mNpgsql.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If mNpgsql IsNot Nothing Then mNpgsql.Dispose()
            mNpgsql = Nothing
        End Sub

        Public Function BeginTransaction() As OracleTransaction
            ' Called before any Open, this throws NullReferenceException, where ODP.NET throws
            ' InvalidOperationException.
            Return New OracleTransaction(mNpgsql.BeginTransaction())
        End Function

        Private Shared Function ToNpgsql(ByVal strOracle As String) As String
            Dim builder As New NpgsqlConnectionStringBuilder()
            For Each strPart As String In strOracle.Split(";"c)
                Dim intEq As Integer = strPart.IndexOf("="c)
                If intEq < 0 Then Continue For
                Dim strKey As String = strPart.Substring(0, intEq).Trim().ToUpperInvariant().Replace(" ", "")
                Dim strValue As String = strPart.Substring(intEq + 1).Trim()
                ' Keys other than User Id, Password and Data Source are ignored, and Data Source
                ' must be host[:port]/database or an ArgumentException is thrown; ODP.NET also
                ' accepts TNS aliases and keys such as Pooling.
                Select Case strKey
                    Case "USERID", "USER"
                        builder.Username = strValue
                    Case "PASSWORD"
                        builder.Password = strValue
                    Case "DATASOURCE"
                        ' host[:port]/database
                        Dim m As Match = Regex.Match(strValue, "^([^:/]+)(?::(\d+))?/(.+)$")
                        If Not m.Success Then Throw New ArgumentException("Data Source must be host:port/database")
                        builder.Host = m.Groups(1).Value
                        If m.Groups(2).Success Then builder.Port = CInt(m.Groups(2).Value)
                        builder.Database = m.Groups(3).Value
                End Select
            Next
            Return builder.ConnectionString
        End Function
    End Class

    Public Class OracleTransaction
        Implements IDisposable

        Friend ReadOnly mNpgsql As NpgsqlTransaction

        Friend Sub New(ByVal trn As NpgsqlTransaction)
            mNpgsql = trn
        End Sub

        Public Sub Commit()
            mNpgsql.Commit()
        End Sub

        Public Sub Rollback()
            mNpgsql.Rollback()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            mNpgsql.Dispose()
        End Sub
    End Class

    Public Class OracleParameter
        Public Property ParameterName As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub
    End Class

    Public Class OracleParameterCollection
        Inherits System.Collections.ObjectModel.Collection(Of OracleParameter)

        Public Overloads Function Add(ByVal name As String, ByVal value As Object) As OracleParameter
            Dim prm As New OracleParameter(name, value)
            MyBase.Add(prm)
            Return prm
        End Function
    End Class

    Public Class OracleCommand
        Implements IDisposable

        Public Property CommandText As String = ""
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As OracleConnection
        Public Property Transaction As OracleTransaction
        Public ReadOnly Property Parameters As New OracleParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal strSQL As String, ByVal cnn As OracleConnection)
            CommandText = strSQL
            Connection = cnn
        End Sub

        Public Function ExecuteReader() As OracleDataReader
            Return New OracleDataReader(MakeCommand().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd As NpgsqlCommand = MakeCommand()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>
        ''' Empty body: nothing is released, unlike ODP.NET's OracleCommand.Dispose, which frees the
        ''' command's resources.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Private Function MakeCommand() As NpgsqlCommand
            Dim cmd As New NpgsqlCommand(Rewrite(CommandText), Connection.mNpgsql)
            If Transaction IsNot Nothing AndAlso Transaction.mNpgsql.Connection IsNot Nothing Then
                cmd.Transaction = Transaction.mNpgsql
            End If
            For Each prm As OracleParameter In Parameters
                ' Parameters are always bound by name, with a leading colon removed; ODP.NET binds
                ' by position unless BindByName is set to True.
                cmd.Parameters.AddWithValue(prm.ParameterName.TrimStart(":"c), If(prm.Value, DBNull.Value))
            Next
            Return cmd
        End Function

        ''' <summary>What PostgreSQL lacks: SEQ.NEXTVAL and SYSDATE.</summary>
        Friend Shared Function Rewrite(ByVal strSQL As String) As String
            strSQL = Regex.Replace(strSQL, "\b(\w+)\.NEXTVAL\b", "nextval('$1')", RegexOptions.IgnoreCase)
            Return Regex.Replace(strSQL, "\bSYSDATE\b", "LOCALTIMESTAMP(0)", RegexOptions.IgnoreCase)
        End Function
    End Class

    ''' <summary>Hands on to Npgsql's reader; column names in upper case as Oracle reports them.</summary>
    Public Class OracleDataReader
        Inherits DbDataReader

        Private ReadOnly mReader As NpgsqlDataReader

        Friend Sub New(ByVal reader As NpgsqlDataReader)
            mReader = reader
        End Sub

        Public Overrides Function GetName(ordinal As Integer) As String
            Return mReader.GetName(ordinal).ToUpperInvariant()
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return mReader.GetOrdinal(name.ToLowerInvariant())
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Dim dtb As DataTable = mReader.GetSchemaTable()
            If dtb IsNot Nothing Then
                For Each row As DataRow In dtb.Rows
                    row("ColumnName") = CStr(row("ColumnName")).ToUpperInvariant()
                Next
            End If
            Return dtb
        End Function

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return mReader(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return mReader(GetOrdinal(name))
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return mReader.HasRows
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return mReader.Read()
        End Function

        Public Overrides Sub Close()
            mReader.Close()
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return mReader.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return mReader.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return mReader.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return mReader.RecordsAffected
            End Get
        End Property

        Public Overrides Function NextResult() As Boolean
            Return mReader.NextResult()
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return mReader.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return mReader.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return mReader.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return mReader.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return mReader.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return mReader.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return mReader.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return mReader.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return mReader.GetDouble(ordinal)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return mReader.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return mReader.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return mReader.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return mReader.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return mReader.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return mReader.GetInt64(ordinal)
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return mReader.GetString(ordinal)
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return mReader.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Return mReader.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return mReader.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function
    End Class

End Namespace

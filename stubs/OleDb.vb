' Stand-in for System.Data.OleDb and the Access engine (Microsoft.ACE.OLEDB.12.0), which Mono
' cannot provide. Each .accdb file is an SQLite file; the work is handed to Mono.Data.Sqlite.
' Only the members the program calls are declared. What the program sends keeps Access's
' meaning: parameters bind by position (? and @name alike), #date# literals are read with the
' current culture, Month() and Year() work on dates, dates are stored as yyyy-MM-dd text and
' read back as Date, Month()/Year() compare equal to quoted digits, and a number written with
' thousands separators is stored as a number.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Date] = 7
        VarChar = 200
    End Enum

    Public Class OleDbConnection
        Inherits Component

        Public Property ConnectionString As String
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("La conexión ya está abierta.")
            Dim ruta As String = Nothing
            For Each parte As String In ConnectionString.Split(";"c)
                Dim par() As String = parte.Split(New Char() {"="c}, 2)
                If par.Length = 2 AndAlso par(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then ruta = par(1).Trim()
            Next
            ' A missing file or a connection string without Data Source throws
            ' InvalidOperationException here, and every other key, Provider included, is ignored;
            ' the real provider reports a missing file as an OleDbException.
            If String.IsNullOrEmpty(ruta) OrElse Not IO.File.Exists(ruta) Then
                Throw New InvalidOperationException("No se encuentra el archivo '" & ruta & "'.")
            End If
            Sqlite = New SqliteConnection("Data Source=" & ruta & ";Version=3;FailIfMissing=True")
            Sqlite.Open()
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            ' On a closed connection Sqlite is Nothing and this throws NullReferenceException,
            ' where OleDbConnection throws InvalidOperationException.
            Return New OleDbTransaction With {.Sqlite = Sqlite.BeginTransaction()}
        End Function

        ' Closing with a transaction not committed rolls it back, as Access does.
        Public Sub Close()
            If Sqlite IsNot Nothing Then
                Sqlite.Dispose()
                Sqlite = Nothing
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbTransaction
        Friend Sqlite As SqliteTransaction

        Public Sub Commit()
            Sqlite.Commit()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property OleDbType As OleDbType = OleDbType.VarChar
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Overloads Function Add(name As String, tipo As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = name, .OleDbType = tipo}
            MyBase.Add(p)
            Return p
        End Function

        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = name, .Value = value}
            MyBase.Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Inherits Component

        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(sql As String, cn As OleDbConnection)
            CommandText = sql
            Connection = cn
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using c = Preparar()
                Return c.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using c = Preparar()
                Return c.ExecuteScalar()
            End Using
        End Function

        ' Builds the SQLite command on an open connection.
        Friend Function Preparar() As SqliteCommand
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("La conexión no está abierta.")
            End If
            Dim c As New SqliteCommand(Traducir(CommandText), Connection.Sqlite)
            If Transaction IsNot Nothing Then c.Transaction = Transaction.Sqlite
            For Each p As OleDbParameter In Parameters
                c.Parameters.Add(New SqliteParameter With {.Value = Valor(p)})
            Next
            Return c
        End Function

        Private Shared Function Fecha(d As Date) As String
            Return d.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
        End Function

        Private Shared Function Valor(p As OleDbParameter) As Object
            Dim v As Object = p.Value
            If v Is Nothing Then Return DBNull.Value
            If TypeOf v Is Date Then Return Fecha(CDate(v))
            If TypeOf v Is String Then
                Dim d As Date
                Dim cultura = CultureInfo.CurrentCulture
                ' Un número con separadores de miles ("1.234.567") entra como número, como en Access.
                If Regex.IsMatch(CStr(v), "^-?\d{1,3}(" & Regex.Escape(cultura.NumberFormat.NumberGroupSeparator) & "\d{3})+$") Then
                    Return Long.Parse(CStr(v), NumberStyles.AllowThousands Or NumberStyles.AllowLeadingSign, cultura)
                End If
                ' A string in the culture's short date pattern is stored as yyyy-MM-dd text even
                ' for a VarChar parameter, so a text column gets the reordered date, while OleDb
                ' would pass the string unchanged.
                If Date.TryParseExact(CStr(v), cultura.DateTimeFormat.ShortDatePattern, cultura, DateTimeStyles.None, d) OrElse
                   (p.OleDbType = OleDbType.Date AndAlso Date.TryParse(CStr(v), cultura, DateTimeStyles.None, d)) Then Return Fecha(d)
            End If
            Return v
        End Function

        ' Access SQL to SQLite: #date# literals, @name markers, Month() and Year().
        Friend Shared Function Traducir(sql As String) As String
            Dim sb As New StringBuilder
            Dim i As Integer = 0
            While i < sql.Length
                Dim ch As Char = sql(i)
                If ch = "'"c Then
                    Dim fin As Integer = sql.IndexOf("'"c, i + 1)
                    If fin < 0 Then fin = sql.Length - 1
                    sb.Append(sql, i, fin - i + 1)
                    i = fin + 1
                ElseIf ch = "#"c Then
                    Dim fin As Integer = sql.IndexOf("#"c, i + 1)
                    Dim texto As String = sql.Substring(i + 1, fin - i - 1)
                    ' Access reads a #...# literal month first whatever the locale, so under a
                    ' day-first culture the same literal can name a different day here than in
                    ' Access.
                    sb.Append("'" & Fecha(Date.Parse(texto, CultureInfo.CurrentCulture)) & "'")
                    i = fin + 1
                ElseIf ch = "@"c Then
                    sb.Append("?"c)
                    i += 1
                    While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c)
                        i += 1
                    End While
                Else
                    sb.Append(ch)
                    i += 1
                End If
            End While
            Dim r As String = Regex.Replace(sb.ToString(), "\b(MONTH|YEAR)\s*\(([^()]*)\)\s*=\s*'(\d+)'", "$1($2) = $3", RegexOptions.IgnoreCase)
            r = Regex.Replace(r, "\bMONTH\s*\(([^()]*)\)", "CAST(strftime('%m',$1) AS INTEGER)", RegexOptions.IgnoreCase)
            r = Regex.Replace(r, "\bYEAR\s*\(([^()]*)\)", "CAST(strftime('%Y',$1) AS INTEGER)", RegexOptions.IgnoreCase)
            Return r
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits Component

        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(sql As String, cn As OleDbConnection)
            SelectCommand = New OleDbCommand(sql, cn)
        End Sub

        Public Function Fill(tabla As DataTable) As Integer
            Return Ejecutar(Function(a) a.Fill(tabla))
        End Function

        Public Function Fill(ds As DataSet, nombre As String) As Integer
            Return Ejecutar(Function(a) a.Fill(ds, nombre))
        End Function

        ' Fill opens a closed connection and closes it again, as an adapter does.
        Private Function Ejecutar(llenar As Func(Of SqliteDataAdapter, Integer)) As Integer
            Dim cn As OleDbConnection = SelectCommand.Connection
            Dim abrio As Boolean = cn.State <> ConnectionState.Open
            If abrio Then cn.Open()
            Try
                Using c = SelectCommand.Preparar(), a As New SqliteDataAdapter(c)
                    Return llenar(a)
                End Using
            Finally
                If abrio Then cn.Close()
            End Try
        End Function
    End Class

End Namespace

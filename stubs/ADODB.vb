' Stand-in for classic ADO (ADODB: Connection, Recordset, Fields, Command and Parameters, the enums)
' as the three parts use it against the Jet file Dati2016.mdb. It hands on to SQLite through
' Mono.Data.Sqlite: the file comes from "Data Source=" of the Jet connection string, recordsets
' are client-side (every row read at Open), rows added or edited are written back on Update, and
' the few Access SQL forms the code sends are translated.
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports Microsoft.VisualBasic.CompilerServices
Imports Mono.Data.Sqlite

' CU2016.OleDbDataAdapter.Fill reads a recordset's rows, as .NET's Fill read ADO's OLE DB rowset.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("CU2016")>

Namespace ADODB

    Public Enum CursorTypeEnum
        adOpenUnspecified = -1
        adOpenForwardOnly = 0
        adOpenKeyset = 1
        adOpenDynamic = 2
    End Enum

    Public Enum LockTypeEnum
        adLockReadOnly = 1
        adLockPessimistic = 2
        adLockOptimistic = 3
    End Enum

    Public Enum CursorLocationEnum
        adUseClient = 3
    End Enum

    Public Enum CommandTypeEnum
        adCmdText = 1
    End Enum

    Public Enum DataTypeEnum
        adInteger = 3
        adVarWChar = 202
    End Enum

    Public Enum ParameterDirectionEnum
        adParamInput = 1
    End Enum

    Public Enum ObjectStateEnum
        adStateClosed = 0
        adStateOpen = 1
    End Enum

    ' ADO's enum members, bare as VB6 saw them (frmSceltaModello names them so). A project import
    ' of this module gives them without the shared members of System.Enum (Format, Parse, ...)
    ' that an import of the enum types would bring in.
    Public Module AdoConstants
        Public Const adOpenDynamic As CursorTypeEnum = CursorTypeEnum.adOpenDynamic
        Public Const adLockOptimistic As LockTypeEnum = LockTypeEnum.adLockOptimistic
    End Module

    Public Class Connection
        Public Property ConnectionString As String = ""
        ''' <summary>
        ''' The default here is adUseClient, the only member its enum has, whereas ADO's Connection
        ''' defaults to adUseServer; nothing in this class reads the value, since every recordset is
        ''' client-side anyway.
        ''' </summary>
        Public Property CursorLocation As CursorLocationEnum = CursorLocationEnum.adUseClient
        Public Property CommandTimeout As Integer = 30
        Friend Db As SqliteConnection

        ''' <summary>
        ''' Takes no arguments, unlike ADO's Open, which also accepts a connection string, user and
        ''' password; only Data Source is read from ConnectionString, so a Provider or a Jet
        ''' password in it is ignored.
        ''' </summary>
        Public Sub Open()
            If Db IsNot Nothing Then Throw AdoError(3705, "Operation is not allowed when the object is open.")
            Dim file As String = ""
            For Each part As String In ConnectionString.Split(";"c)
                Dim kv() As String = part.Split(New Char() {"="c}, 2)
                If kv.Length = 2 AndAlso kv(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then file = kv(1).Trim()
            Next
            If IO.Path.DirectorySeparatorChar = "/"c Then file = file.Replace("\"c, "/"c)
            ' Every Update is a transaction of its own: WAL with normal sync keeps those commits cheap.
            Db = New SqliteConnection("Data Source=" & file & ";Version=3;FailIfMissing=True;Journal Mode=WAL;Synchronous=Normal")
            Try
                Db.Open()
            Catch
                Db = Nothing
                Throw
            End Try
        End Sub

        Public Sub Close()
            If Db Is Nothing Then Throw AdoError(3704, "Operation is not allowed when the object is closed.")
            Db.Close()
            Db = Nothing
        End Sub

        Public ReadOnly Property State As ObjectStateEnum
            Get
                Return If(Db Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
            End Get
        End Property

        ' Only statements without results go through Execute in the code.
        Public Sub Execute(ByVal CommandText As String)
            ' SQLite has no ALTER COLUMN; its columns take any type, and the schema declares the
            ' types those conversions set.
            If Regex.IsMatch(CommandText, "^\s*ALTER\s+TABLE\s+\S+\s+ALTER\s+COLUMN\b", RegexOptions.IgnoreCase) Then Return
            ' ADO's Execute returns a Recordset and can report the rows affected; here the
            ' statement runs through ExecuteNonQuery and nothing comes back, so a SELECT sent this
            ' way yields no rows.
            Using cmd As SqliteCommand = Command(Sqlite(CommandText))
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ' The Access forms the code sends, in SQLite's words: DELETE * FROM, SELECT TOP n and
        ' #m/d/yyyy# date literals (stored dates are text yyyy-MM-dd HH:mm:ss).
        Friend Shared Function Sqlite(ByVal sql As String) As String
            sql = sql.Trim().TrimEnd(";"c)
            sql = Regex.Replace(sql, "^DELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "^SELECT\s+TOP\s+(\d+)\s+(.*)$", "SELECT $2 LIMIT $1", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Return Regex.Replace(sql, "#(\d{1,2})/(\d{1,2})/(\d{4})#", Function(d) "'" & New Date(CInt(d.Groups(3).Value), CInt(d.Groups(1).Value), CInt(d.Groups(2).Value)).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "'")
        End Function

        ' values: a Command's parameters, for its unnamed ? placeholders in order.
        Friend Function Command(ByVal sql As String, Optional ByVal values As List(Of Parameter) = Nothing) As SqliteCommand
            If Db Is Nothing Then Throw AdoError(3709, "The connection cannot be used to perform this operation. It is either closed or invalid in this context.")
            Dim cmd As SqliteCommand = Db.CreateCommand()
            cmd.CommandText = sql
            cmd.CommandTimeout = CommandTimeout
            If values IsNot Nothing Then
                For Each p As Parameter In values
                    ' Only each parameter's Value is bound, by position; Name, Type, Direction and
                    ' Size are ignored, whereas ADO converts the value to the parameter's declared
                    ' type.
                    cmd.Parameters.Add(New SqliteParameter With {.Value = p.Value})
                Next
            End If
            Return cmd
        End Function

        Friend Shared Function AdoError(ByVal code As Integer, ByVal text As String) As Exception
            Return New COMException(text, &H800A0000 Or code)
        End Function
    End Class

    Public Class Recordset
        Friend Data As DataTable
        Private ReadOnly RowIds As New List(Of Long)
        Private Conn As Connection
        Private Table As String
        Private AutoId As String
        Private Pos As Integer
        Private IsNew As Boolean
        Private ReadOnly Changed As New List(Of Integer)
        Private Sizes As List(Of Integer)
        Private FieldList As Fields

        ' Source is SQL text or a Command, whose ? placeholders take its parameters' values in order.
        Public Sub Open(ByVal Source As Object, Optional ByVal ActiveConnection As Connection = Nothing, Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenUnspecified, Optional ByVal LockType As LockTypeEnum = -1, Optional ByVal Options As Integer = -1)
            ' CursorType, LockType and Options are accepted but ignored: a single-table query is
            ' always writable, even with adLockReadOnly, which makes ADO refuse AddNew and Update.
            If Data IsNot Nothing Then Throw Connection.AdoError(3705, "Operation is not allowed when the object is open.")
            RowIds.Clear()
            Dim adoCommand As Command = TryCast(Source, Command)
            If adoCommand IsNot Nothing Then
                If ActiveConnection Is Nothing Then ActiveConnection = adoCommand.ActiveConnection
                Source = adoCommand.CommandText
            End If
            Dim sql As String = Connection.Sqlite(CStr(Source))
            If sql.StartsWith("[") Then sql = "SELECT * FROM " & sql
            ' A one-table query without grouping can be written back: its rows carry their rowid.
            Dim m As Match = Regex.Match(sql, "^SELECT\s+[^(]+?\s+FROM\s+\[?(\w+)\]?(\s+(WHERE|ORDER)\b.*)?$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Table = Nothing
            If m.Success AndAlso Not Regex.IsMatch(sql, "\b(JOIN|GROUP|DISTINCT)\b", RegexOptions.IgnoreCase) Then
                Table = m.Groups(1).Value
                sql = "SELECT rowid AS __rowid__, " & sql.Substring(7)
            End If
            Dim first As Integer = If(Table Is Nothing, 0, 1)
            Dim t As New DataTable()
            Dim sz As New List(Of Integer)
            Using cmd As SqliteCommand = ActiveConnection.Command(sql, adoCommand?.Parameters.List), r As SqliteDataReader = cmd.ExecuteReader()
                For i As Integer = first To r.FieldCount - 1
                    Dim name As String = r.GetName(i), n As Integer = 1
                    While t.Columns.Contains(name)
                        name = r.GetName(i) & n : n += 1
                    End While
                    t.Columns.Add(name, r.GetFieldType(i))
                    ' The size comes from a number in parentheses in the SQLite declared type, so
                    ' a column declared without one, such as plain TEXT, reports 0, where ADO
                    ' gives the column's defined size.
                    Dim size As Match = Regex.Match(r.GetDataTypeName(i), "\((\d+)\)")
                    sz.Add(If(size.Success, CInt(size.Groups(1).Value), 0))
                Next
                Dim values(r.FieldCount - 1) As Object
                t.BeginLoadData()
                While r.Read()
                    r.GetValues(values)
                    If first = 1 Then RowIds.Add(CLng(values(0)))
                    t.Rows.Add(values.Skip(first).ToArray())
                End While
                t.EndLoadData()
            End Using
            AutoId = Nothing
            If Table IsNot Nothing Then
                ' An INTEGER PRIMARY KEY is SQLite's AutoNumber; AddNew hands out its next value.
                Using cmd As SqliteCommand = ActiveConnection.Command("PRAGMA table_info([" & Table & "])"), r As SqliteDataReader = cmd.ExecuteReader()
                    While r.Read()
                        If CInt(r("pk")) = 1 AndAlso CStr(r("type")).ToUpperInvariant() = "INTEGER" AndAlso t.Columns.Contains(CStr(r("name"))) Then AutoId = CStr(r("name"))
                    End While
                End Using
            End If
            Conn = ActiveConnection
            Data = t
            Sizes = sz
            FieldList = New Fields(Me)
            Pos = 0
            IsNew = False
            Changed.Clear()
        End Sub

        ''' <summary>
        ''' Unsaved field changes and a pending AddNew are dropped here without being written and
        ''' without an error, while ADO raises an error when Close is called during an edit.
        ''' </summary>
        Public Sub Close()
            Current()
            Data = Nothing
            RowIds.Clear()
            Changed.Clear()
        End Sub

        Public ReadOnly Property State As ObjectStateEnum
            Get
                Return If(Data Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
            End Get
        End Property

        Public ReadOnly Property EOF As Boolean
            Get
                Return Pos >= Current().Rows.Count
            End Get
        End Property

        Public ReadOnly Property RecordCount As Integer
            Get
                Return Current().Rows.Count
            End Get
        End Property

        Public Sub MoveNext()
            If EOF Then Throw NoRecord()
            Update()
            Pos += 1
        End Sub

        Public Sub MoveFirst()
            Current()
            Update()
            Pos = 0
        End Sub

        Public Sub MoveLast()
            Current()
            Update()
            ' On an empty recordset this only sets the position to 0, as MoveFirst does, where ADO
            ' raises error 3021 for MoveFirst or MoveLast on an empty Recordset.
            Pos = Math.Max(Data.Rows.Count - 1, 0)
        End Sub

        Public ReadOnly Property Fields As Fields
            Get
                Current()
                Return FieldList
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                Return Fields(Index)
            End Get
        End Property

        Public Sub AddNew()
            Update()
            If Table Is Nothing Then Throw Connection.AdoError(3251, "Current Recordset does not support updating.")
            Data.Rows.Add()
            RowIds.Add(0)
            Pos = Data.Rows.Count - 1
            IsNew = True
            If AutoId IsNot Nothing Then
                Using cmd As SqliteCommand = Conn.Command("SELECT MAX(IFNULL((SELECT seq FROM sqlite_sequence WHERE name=@t), 0), IFNULL((SELECT MAX(rowid) FROM [" & Table & "]), 0)) + 1")
                    cmd.Parameters.Add(New SqliteParameter("@t", Table))
                    SetValue(Data.Columns.IndexOf(AutoId), cmd.ExecuteScalar())
                End Using
            End If
        End Sub

        ' Writes the row being added or edited: an INSERT of the fields set, or an UPDATE by rowid.
        Public Sub Update()
            If Data Is Nothing OrElse (Changed.Count = 0 AndAlso Not IsNew) Then Return
            If Table Is Nothing Then Throw Connection.AdoError(3251, "Current Recordset does not support updating.")
            Dim names As New List(Of String)
            Using cmd As SqliteCommand = Conn.Command("")
                For Each i As Integer In Changed
                    names.Add("[" & Data.Columns(i).ColumnName & "]")
                    cmd.Parameters.Add(New SqliteParameter("@p" & cmd.Parameters.Count, Data.Rows(Pos)(i)))
                Next
                If IsNew Then
                    cmd.CommandText = "INSERT INTO [" & Table & "] " & If(names.Count = 0, "DEFAULT VALUES", "(" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", cmd.Parameters.Cast(Of SqliteParameter).Select(Function(p) p.ParameterName)) & ")")
                Else
                    cmd.CommandText = "UPDATE [" & Table & "] SET " & String.Join(", ", names.Select(Function(n, k) n & "=@p" & k)) & " WHERE rowid=@id"
                    cmd.Parameters.Add(New SqliteParameter("@id", RowIds(Pos)))
                End If
                cmd.ExecuteNonQuery()
            End Using
            If IsNew Then
                Using cmd As SqliteCommand = Conn.Command("SELECT last_insert_rowid()")
                    RowIds(Pos) = CLng(cmd.ExecuteScalar())
                End Using
            End If
            IsNew = False
            Changed.Clear()
        End Sub

        Private Function Current() As DataTable
            If Data Is Nothing Then Throw Connection.AdoError(3704, "Operation is not allowed when the object is closed.")
            Return Data
        End Function

        Private Shared Function NoRecord() As Exception
            Return Connection.AdoError(3021, "Either BOF or EOF is True, or the current record has been deleted. Requested operation requires a current record.")
        End Function

        Friend Function GetValue(ByVal i As Integer) As Object
            If EOF Then Throw NoRecord()
            Return Data.Rows(Pos)(i)
        End Function

        ' A written value takes the column's type, as Jet converted it; Null or "" in a Yes/No
        ' column is False.
        Friend Sub SetValue(ByVal i As Integer, ByVal value As Object)
            If EOF Then Throw NoRecord()
            Dim type As Type = Data.Columns(i).DataType
            If value Is Nothing OrElse TypeOf value Is DBNull OrElse (type Is GetType(Boolean) AndAlso TypeOf value Is String AndAlso CStr(value) = "") Then
                value = If(type Is GetType(Boolean), CObj(False), DBNull.Value)
            Else
                value = Conversions.ChangeType(value, type)
            End If
            Data.Rows(Pos)(i) = value
            If Not Changed.Contains(i) Then Changed.Add(i)
        End Sub

        Friend Function DefinedSize(ByVal i As Integer) As Integer
            Return Sizes(i)
        End Function
    End Class

    Public Class Command
        Public Property ActiveConnection As Connection
        Public Property CommandText As String = ""
        Public ReadOnly Property Parameters As New Parameters

        Public Function CreateParameter(ByVal Name As String, ByVal Type As DataTypeEnum, ByVal Direction As ParameterDirectionEnum, ByVal Size As Integer, ByVal Value As Object) As Parameter
            Return New Parameter With {.Name = Name, .Type = Type, .Direction = Direction, .Size = Size, .Value = Value}
        End Function
    End Class

    Public Class Parameters
        Friend ReadOnly List As New List(Of Parameter)

        Public Sub Append(ByVal [Object] As Parameter)
            List.Add([Object])
        End Sub
    End Class

    Public Class Parameter
        Public Property Name As String
        Public Property Type As DataTypeEnum
        Public Property Direction As ParameterDirectionEnum
        Public Property Size As Integer
        Public Property Value As Object
    End Class

    Public Class Fields
        Implements IEnumerable
        Private ReadOnly List As New List(Of Field)
        Private ReadOnly ByName As New Dictionary(Of String, Field)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal rs As Recordset)
            For i As Integer = 0 To rs.Data.Columns.Count - 1
                Dim f As New Field(rs, i)
                List.Add(f)
                If Not ByName.ContainsKey(f.Name) Then ByName.Add(f.Name, f)
            Next
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                If TypeOf Index Is String Then
                    If ByName.ContainsKey(CStr(Index)) Then Return ByName(CStr(Index))
                ElseIf CInt(Index) >= 0 AndAlso CInt(Index) < List.Count Then
                    Return List(CInt(Index))
                End If
                Throw Connection.AdoError(3265, "Item cannot be found in the collection corresponding to the requested name or ordinal.")
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List.GetEnumerator()
        End Function
    End Class

    Public Class Field
        Private ReadOnly Rs As Recordset
        Private ReadOnly Index As Integer

        Friend Sub New(ByVal rs As Recordset, ByVal index As Integer)
            Me.Rs = rs
            Me.Index = index
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return Rs.Data.Columns(Index).ColumnName
            End Get
        End Property

        Public ReadOnly Property DefinedSize As Integer
            Get
                Return Rs.DefinedSize(Index)
            End Get
        End Property

        Public Property Value As Object
            Get
                Return Rs.GetValue(Index)
            End Get
            Set(ByVal v As Object)
                Rs.SetValue(Index, v)
            End Set
        End Property
    End Class

End Namespace

' Stand-in for ADODB, the ADO library that opens the program's Jet databases (.mdb). The Jet
' engine is not to be had here, so each "Data Source" file is an SQLite database, opened through
' Mono.Data.Sqlite; the SQL runs as written. Only the members that the program calls are here.
Imports System.Data
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace ADODB

    Public Enum CursorTypeEnum
        adOpenForwardOnly = 0
        adOpenDynamic = 2
    End Enum

    Public Enum LockTypeEnum
        adLockReadOnly = 1
        adLockOptimistic = 3
    End Enum

    Public Enum PersistFormatEnum
        adPersistADTG = 0
    End Enum

    Public Enum DataTypeEnum
        adVarWChar = 202
    End Enum

    Public Enum ParameterDirectionEnum
        adParamInput = 1
    End Enum

    ''' <summary>
    ''' A named value, as in Connection.Properties("Data Source").Value.
    ''' </summary>
    Public Class [Property]
        Public Property Value As Object
    End Class

    Public Class Properties
        Private ReadOnly mItems As New Dictionary(Of String, [Property])(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal name As String) As [Property]
            Get
                If Not mItems.ContainsKey(name) Then mItems(name) = New [Property]
                Return mItems(name)
            End Get
        End Property
    End Class

    Public Class Connection
        Public Property Provider As String
        Public ReadOnly Property Properties As New Properties
        Friend Db As SqliteConnection

        ''' <summary>
        ''' Opens the "Data Source" file; a file that does not exist is an error, as with Jet.
        ''' </summary>
        Public Sub Open()
            Dim path As String = CStr(Properties("Data Source").Value).Replace("\"c, "/"c)
            If Not File.Exists(path) Then
                Throw New FileNotFoundException("Could not find file '" & path & "'.", path)
            End If
            Db = New SqliteConnection("Data Source=" & path)
            Db.Open()
        End Sub

        Public Function Execute(ByVal commandText As String) As Recordset
            Dim rs As New Recordset
            rs.Open(commandText, Me)
            Return rs
        End Function

        Public Sub Close()
            If Db IsNot Nothing Then Db.Dispose()
            Db = Nothing
        End Sub
    End Class

    Public Class Field
        Private ReadOnly mOwner As Recordset
        Private ReadOnly mName As String

        Friend Sub New(ByVal owner As Recordset, ByVal name As String)
            mOwner = owner
            mName = name
        End Sub

        Public Property Value As Object
            Get
                Return mOwner.CurrentRow()(mName)
            End Get
            Set(ByVal v As Object)
                mOwner.CurrentRow()(mName) = If(v, DBNull.Value)
            End Set
        End Property
    End Class

    Public Class Fields
        Private ReadOnly mOwner As Recordset

        Friend Sub New(ByVal owner As Recordset)
            mOwner = owner
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Field
            Get
                If Not mOwner.Table.Columns.Contains(name) Then
                    Throw New ArgumentException("Item cannot be found in the collection: " & name)
                End If
                Return New Field(mOwner, name)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The rows of a query, or of a file that Save wrote, with a current position.
    ''' </summary>
    Public Class Recordset
        Public Property CursorType As CursorTypeEnum = CursorTypeEnum.adOpenForwardOnly
        Public Property LockType As LockTypeEnum = LockTypeEnum.adLockReadOnly
        Friend Table As New DataTable("Recordset")
        Private mPosition As Integer
        Private mConnection As Connection
        Private mSource As String = ""

        ''' <summary>
        ''' Open(sql, connection) runs the query; Open(file) reads back what Save wrote.
        ''' </summary>
        Public Sub Open(ByVal Source As Object, Optional ByVal ActiveConnection As Object = Nothing)
            Table = New DataTable("Recordset")
            mPosition = 0
            mSource = CStr(Source)
            mConnection = TryCast(ActiveConnection, Connection)
            If mConnection Is Nothing Then
                Table.ReadXml(mSource.Replace("\"c, "/"c))
                Exit Sub
            End If
            Using cmd As New SqliteCommand(mSource, mConnection.Db)
                Load(cmd)
            End Using
        End Sub

        Friend Sub Load(ByVal cmd As SqliteCommand)
            Using reader As SqliteDataReader = cmd.ExecuteReader()
                For c As Integer = 0 To reader.FieldCount - 1
                    Table.Columns.Add(reader.GetName(c), GetType(Object))
                Next
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    reader.GetValues(values)
                    Table.Rows.Add(values)
                End While
            End Using
            Table.AcceptChanges()
        End Sub

        Public ReadOnly Property Fields As New Fields(Me)

        Public ReadOnly Property EOF As Boolean
            Get
                Return mPosition >= Table.Rows.Count
            End Get
        End Property

        Public ReadOnly Property RecordCount As Integer
            Get
                Return Table.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The current row; at EOF there is none, and reading a field there is an error, as in ADO.
        ''' </summary>
        Friend Function CurrentRow() As DataRow
            If EOF Then
                Throw New InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
            End If
            Return Table.Rows(mPosition)
        End Function

        Public Sub MoveNext()
            mPosition += 1
        End Sub

        ''' <summary>
        ''' Writes the changed fields of the current row back to the row of the table that the
        ''' query read from, found by the values that it had when it was read.
        ''' </summary>
        Public Sub Update()
            Dim row As DataRow = CurrentRow()
            If row.RowState <> DataRowState.Modified Then Exit Sub
            Dim tableName As String = Regex.Match(mSource, "\bfrom\s+\[?(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim sets As New List(Of String)
            Dim keys As New List(Of String)
            Using cmd As New SqliteCommand(mConnection.Db)
                For Each col As DataColumn In Table.Columns
                    Dim i As Integer = col.Ordinal
                    If Not Equals(row(i, DataRowVersion.Original), row(i, DataRowVersion.Current)) Then
                        sets.Add("[" & col.ColumnName & "] = @v" & i)
                        cmd.Parameters.AddWithValue("@v" & i, row(i, DataRowVersion.Current))
                    End If
                    keys.Add("[" & col.ColumnName & "] IS @o" & i)
                    cmd.Parameters.AddWithValue("@o" & i, row(i, DataRowVersion.Original))
                Next
                If sets.Count = 0 Then
                    row.AcceptChanges()
                    Exit Sub
                End If
                cmd.CommandText = "UPDATE [" & tableName & "] SET " & String.Join(", ", sets) &
                    " WHERE rowid = (SELECT rowid FROM [" & tableName & "] WHERE " & String.Join(" AND ", keys) & " LIMIT 1)"
                cmd.ExecuteNonQuery()
            End Using
            row.AcceptChanges()
        End Sub

        ''' <summary>
        ''' Writes the rows to a file in a form of this stand-in's own (a DataSet XML file), which
        ''' Open(file) reads back.
        ''' </summary>
        Public Sub Save(ByVal Destination As String, Optional ByVal PersistFormat As PersistFormatEnum = PersistFormatEnum.adPersistADTG)
            Table.WriteXml(Destination.Replace("\"c, "/"c), XmlWriteMode.WriteSchema)
        End Sub

        Public Sub Close()
            Table = New DataTable("Recordset")
            mPosition = 0
            mConnection = Nothing
        End Sub
    End Class

    Public Class Parameter
        Public Property Value As Object
    End Class

    Public Class Parameters
        Friend ReadOnly Items As New List(Of Parameter)

        Public Sub Append(ByVal p As Parameter)
            Items.Add(p)
        End Sub
    End Class

    ''' <summary>
    ''' A query whose values are passed as parameters (? in CommandText, in the order appended).
    ''' </summary>
    Public Class Command
        Public Property ActiveConnection As Connection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New Parameters

        Public Function CreateParameter(ByVal Name As String, ByVal Type As DataTypeEnum, ByVal Direction As ParameterDirectionEnum,
                                        ByVal Size As Integer, ByVal Value As Object) As Parameter
            Return New Parameter With {.Value = Value}
        End Function

        Public Function Execute() As Recordset
            Dim rs As New Recordset
            Using cmd As New SqliteCommand(CommandText, ActiveConnection.Db)
                For Each p As Parameter In Parameters.Items
                    cmd.Parameters.Add(New SqliteParameter With {.Value = p.Value})
                Next
                rs.Load(cmd)
            End Using
            Return rs
        End Function
    End Class

End Namespace

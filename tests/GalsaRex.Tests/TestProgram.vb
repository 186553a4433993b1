Imports System.Configuration
Imports System.IO
Imports System.Windows.Forms
Imports Mono.Data.Sqlite

''' <summary>
''' The program's folders as the tests see them, and the program's shared state that they set.
''' The test folder (bin/tests, or a copy of it in bin/ for a scenario) is the program folder of the
''' forms that a test opens: My.Application.Info.DirectoryPath.
''' </summary>
Public Module TestProgram

    Public ReadOnly Folder As String = Path.GetDirectoryName(GetType(TestProgram).Assembly.Location)
    Public ReadOnly BinFolder As String = Path.GetDirectoryName(Folder)
    Public ReadOnly ProgramFolder As String = Path.Combine(BinFolder, "GalsaRex")
    Public ReadOnly HostFolder As String = Path.Combine(BinFolder, "solmetix")

    ''' <summary>
    ''' Points GalsaRex's SolmetixPath setting at a folder: the tests' configuration has none.
    ''' </summary>
    Public Sub UseHost(ByVal folder As String)
        UseHost(folder, GetType(GalsaRex.JB2_BeginForm000))
    End Sub

    ''' <summary>
    ''' The same for the program of the form given; a scenario of jb2pro3 must not load GalsaRex.exe,
    ''' which the update replaces.
    ''' </summary>
    Public Sub UseHost(ByVal folder As String, ByVal program As Type)
        Dim settings As ApplicationSettingsBase = CType(program.Assembly.GetType(program.Namespace & ".My.MySettings").GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
        settings("SolmetixPath") = folder
    End Sub

    Public Function GalsaRexType(ByVal name As String) As Type
        Return GetType(GalsaRex.JB2_BeginForm000).Assembly.GetType("GalsaRex." & name, True)
    End Function

    ''' <summary>
    ''' A variable of one of GalsaRex's modules, such as 変数_特殊.CV.
    ''' </summary>
    Public Function Shared_(ByVal moduleName As String, ByVal name As String) As Object
        Return GalsaRexType(moduleName).GetField(name).GetValue(Nothing)
    End Function

    Public Sub SetShared(ByVal moduleName As String, ByVal name As String, ByVal value As Object)
        GalsaRexType(moduleName).GetField(name).SetValue(Nothing, value)
    End Sub

    Public Sub CallShared(ByVal moduleName As String, ByVal name As String)
        GalsaRexType(moduleName).GetMethod(name).Invoke(Nothing, Nothing)
    End Sub

    Public Function Find(Of T As Control)(ByVal form As Control, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Puts back a file of the test folder as the build made it.
    ''' </summary>
    Public Sub Restore(ByVal relative As String)
        File.Copy(Path.Combine(ProgramFolder, relative), Path.Combine(Folder, relative), True)
    End Sub

    ''' <summary>
    ''' The rows of a query on one of the SQLite files that stand for the .mdb databases.
    ''' </summary>
    Public Function Rows(ByVal database As String, ByVal sql As String) As List(Of String())
        Dim result As New List(Of String())
        Using cn As New SqliteConnection("Data Source=" & database)
            cn.Open()
            Using cmd As New SqliteCommand(sql, cn), reader As SqliteDataReader = cmd.ExecuteReader()
                While reader.Read()
                    Dim row(reader.FieldCount - 1) As String
                    For c As Integer = 0 To reader.FieldCount - 1
                        row(c) = Convert.ToString(reader.GetValue(c))
                    Next
                    result.Add(row)
                End While
            End Using
        End Using
        Return result
    End Function

    Public Sub Execute(ByVal database As String, ByVal sql As String)
        Using cn As New SqliteConnection("Data Source=" & database)
            cn.Open()
            Using cmd As New SqliteCommand(sql, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Module

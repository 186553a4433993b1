Imports System.Windows.Forms

''' <summary>
''' The entry of the tests' assembly when ProgramRun.Scenario runs a job that ends the program in
''' a process of its own: args(0) names a Shared Sub as "Class.Method". What the scenario shows
''' comes out on standard output; "returned" means that the program did not end.
''' </summary>
Public Module Scenarios

    Public Sub Main(ByVal args() As String)
        MessageBoxes.Echo = True
        Dim dot As Integer = args(0).LastIndexOf("."c)
        Dim scenario = GetType(Scenarios).Assembly.GetType("GalsaRex.Tests." & args(0).Substring(0, dot), True).GetMethod(args(0).Substring(dot + 1))
        scenario.Invoke(Nothing, Nothing)
        Console.WriteLine("returned, open forms: " & Application.OpenForms.Count)
    End Sub
End Module

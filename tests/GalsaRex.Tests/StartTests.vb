Imports Xunit

''' <summary>
''' Each program starts as the user starts it and shows its first window.
''' </summary>
<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub GalsaRexStartsOnTheRegistrationScreenWhileUnregistered()
        Using run As New ProgramRun("GalsaRex.exe")
            Assert.True(run.WaitForWindow("登録画面"))
            run.WaitForExit(3)
            Assert.False(run.HasExited)
            Assert.True(run.HasWindow("登録画面"))
            Assert.False(run.HasWindow("^BeginJB2_Form$"))
            Assert.False(run.HasWindow("^J-ばいぶるGREEK$"))
        End Using
    End Sub

    <Fact>
    Public Sub Jb2pro3StartsOnForm1()
        Using run As New ProgramRun("jb2pro3.exe")
            Assert.True(run.WaitForWindow("^自動更新 J-ばいぶるGREEK$"))
        End Using
    End Sub
End Class

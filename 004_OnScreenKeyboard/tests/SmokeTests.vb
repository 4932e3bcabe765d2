Public Class SmokeTests
    <Fact>
    Public Sub Runs()
        Assert.True(GetType(OnScreenKeyboard.frmMain) IsNot Nothing)
    End Sub
End Class

Imports Xunit

Public Class LoginTests

    <Fact>
    Public Sub EmptyFieldGetsAMessage()
        Dim shown = Ui.Run(Sub()
                               Dim f As New fmLogin
                               f.Show()
                               f.btnLogin.PerformClick()
                               f.Close()
                           End Sub)
        Assert.Equal({"โปรดกรอก username"}, shown)
    End Sub

End Class

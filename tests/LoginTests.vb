''' <summary>
''' Checks that the menu's buttons stay disabled until login, that a wrong password fails and leaves
''' Log_In open for another try, and that the right password then enables all three buttons.
''' </summary>
Public Class LoginTests
    <Fact>
    Sub RightLoginEnablesTheMenuWrongOneFails()
        Dim uzenetek = Run(Sub()
                               Start()
                               Dim menu = App.vetelkedo
                               Assert.False(menu.kerdesekBn.Enabled Or menu.jatekBn.Enabled Or menu.csopFelBn.Enabled)
                               Belep("rossz")
                               Assert.False(menu.con.tryConnection())
                               Assert.True(App.Log_In.Visible)
                               App.Log_In.pwdText.Text = Login
                               App.Log_In.okBn.PerformClick()
                               Assert.True(menu.Visible And menu.kerdesekBn.Enabled And menu.jatekBn.Enabled And menu.csopFelBn.Enabled)
                           End Sub)
        ' Exactly one failure message, then one success message.
        Assert.Equal({"Probléma lépett fel, próbálja újra!", "Sikerült kapcsolódni"}, uzenetek)
    End Sub
End Class

<Collection("env")>
Public Class LoginTests
    Private Shared Sub AddUser(name As String, password As String)
        Env.Local("INSERT INTO user (user_name, password2, stockpile_id) VALUES (@p0, @p1, 1)", name, password)
        Env.Local("INSERT INTO user_stockpile (user_id, stockpile_id) SELECT user_id, 1 FROM user WHERE user_name = @p0", name)
    End Sub

    <Fact>
    Public Sub GoodPasswordShowsHome()
        AddUser("budi", "rahasia")
        Ui.Run(Sub()
                   Dim login = Ui.Forms.Login
                   login.Show()
                   login.txtusername.Text = "budi"
                   login.txtpassword.Text = "rahasia"
                   Ui.Click(login, "Button1_Click")
                   Assert.Contains("login sukses", Ui.Messages)
                   Assert.True(Ui.Forms.Home.Visible)
                   Assert.False(login.Visible)
                   Assert.Equal(1, login.SyririaDataSet.user_stockpile.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordKeepsLogin()
        AddUser("sari", "benar")
        Ui.Run(Sub()
                   Dim login = Ui.Forms.Login
                   login.Show()
                   login.txtusername.Text = "sari"
                   login.txtpassword.Text = "salah"
                   Ui.Click(login, "Button1_Click")
                   Assert.Equal({"Login gagal"}, Ui.Messages)
                   Assert.True(login.Visible)
               End Sub)
    End Sub
End Class

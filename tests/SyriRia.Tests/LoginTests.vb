''' <summary>
''' Drives the Login form against the local database. Each password test first inserts its own user
''' tied to stockpile 1, then fills the name and password boxes and clicks the login handler. The
''' checks cover the message shown, which forms end up visible, the user's single stockpile row in
''' the login dataset, the scale row that the PC 2 box selects, and that Exit leaves no form open.
''' </summary>
<Collection("env")>
Public Class LoginTests
    Private Shared Sub AddUser(name As String, password As String)
        Env.Local("INSERT INTO user (user_name, password2, stockpile_id) VALUES (@p0, @p1, 1)", name, password)
        ' The new user_id is looked up by name, so a repeated name would add a user_stockpile row
        ' for every match; each test uses its own name for that reason.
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

    ''' <summary>
    ''' "PC 2" makes the weighing forms take their scale from option_timbangan row 2.
    ''' </summary>
    <Fact>
    Public Sub Pc2TakesScaleRow2()
        AddUser("dedi", "dua")
        ' Row 2 gets the test's port and a 4800 baud rate, so the BaudRate check below can only
        ' pass if Timbang took its settings from row 2.
        Env.Local("UPDATE option_timbangan SET com = @p0, br = 4800 WHERE id_opt = 2", Env.ScalePort)
        Ui.Run(Sub()
                   Dim login = Ui.Forms.Login
                   login.Show()
                   login.txtusername.Text = "dedi"
                   login.txtpassword.Text = "dua"
                   login.role_checkbox.Checked = True
                   Ui.Click(login, "Button1_Click")
                   Ui.Forms.Timbang.Show()
                   Assert.Equal(4800, Ui.Forms.Timbang.SerialPort1.BaudRate)
                   Ui.Forms.Timbang.Close()
                   ' Unchecked again so the box is not left set for later logins on the same form.
                   login.role_checkbox.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        Ui.Run(Sub()
                   Ui.Forms.Login.Show()
                   Ui.Click(Ui.Forms.Login, "Button2_Click")
                   ' DoEvents lets the pending close messages run before OpenForms is checked.
                   Application.DoEvents()
                   Assert.Empty(Application.OpenForms)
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

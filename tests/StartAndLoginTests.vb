' Part A: the start stops at the licence gate; behind it a user made in the program logs in.
Public Class StartAndLoginTests

    <Fact>
    Public Sub Start_WithoutLicenceKey_EndsAtRenewalScreen()
        Forms.Frm_Login.Hide()
        Dim shown = Ui.Run(Sub() Forms.Frm_LOGO.Show())
        Assert.Contains(shown, Function(m) m.Contains("License is not valid"))
        Assert.True(Forms.Frm_License_Renewal.Visible)
        Assert.False(Forms.Frm_License_Renewal.B_Proceed.Visible)
        Assert.False(Forms.Frm_Login.Visible)
        Forms.Frm_License_Renewal.Hide()
        Forms.Frm_LOGO.Hide()
    End Sub

    <Fact>
    Public Sub HotFix57_OnWarehousesWithoutTheUsdAccount_AddsItAtZero_AndLogsTheStepOk()
        ' Setup_Warehouses as it was before hot fix 57: no Account_USD.
        Exec("alter table Setup_Warehouses drop column Account_USD")
        Dim name = Unique("WH")
        Exec("insert into Setup_Warehouses (Warehouse,Account,Account_Secondary,Delete_Flag) values (@p0,0,0,'0')", name)
        Exec("delete from HF_LOG where HF_ID=57")
        Ui.Run(Sub() Forms.Frm_LOGO.Show())
        Forms.Frm_License_Renewal.Hide()

        ' On a machine whose dates read day first (en-GB), the step is still logged, dated today.
        InCulture("en-GB", Function()
                               Forms.Frm_LOGO.Execute_HF_57()
                               Return 0
                           End Function)
        ' Closed, so the next start runs its checks again.
        Ui.Run(Sub() Forms.Frm_LOGO.Close())

        Assert.Equal(0D, CDec(Db.Scalar("select Account_USD from Setup_Warehouses where Warehouse=@p0", name)))
        Assert.Equal("Ok", Db.Scalar("select Status from HF_LOG where HF_ID=57 and HF_SUB_ID=2").ToString())
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from HF_LOG where HF_ID=57 and (Entry_Date<@p0 or Entry_Date>=@p1)", Today, Today.AddDays(1))))
    End Sub

    <Fact>
    Public Sub NewUser_LogsIn_AndMainShowsTheMenusOfItsRole()
        Dim name = Unique("MGR")
        CreateUser(name, "secret1", "Manager")
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from users where User_Name=@p0 and Access_Right='1'", name)))

        Ui.CloseMain()
        Dim login = Forms.Frm_Login
        Ui.Run(Sub()
                   login.Show()
                   login.T_USER.Text = name
                   login.t_password.Text = "secret1"
                   login.B_OK.PerformClick()
               End Sub)
        Dim main = Forms.Frm_Main
        Assert.True(main.Visible)
        Assert.Equal("1", login.T_Access_Right.Text)
        Assert.False(main.MI_New_User.Available)
        Assert.False(main.MI_User_Maintenance.Available)
        Assert.True(main.MI_Reports.Available)
        Ui.CloseMain()
    End Sub

    <Fact>
    Public Sub WrongPassword_IsRefused()
        Dim name = Unique("CSH")
        CreateUser(name, "right", "Cashier")
        Dim login = Forms.Frm_Login
        Dim mainWasVisible = Forms.Frm_Main.Visible
        Ui.Run(Sub()
                   login.Show()
                   login.T_USER.Text = name
                   login.t_password.Text = "wrong"
                   login.B_OK.PerformClick()
               End Sub)
        Assert.Equal("", login.t_password.Text)
        Assert.Equal(mainWasVisible, Forms.Frm_Main.Visible)
    End Sub

    ''' <summary>Creates a user through Frm_New_User opened as File > New User opens it.</summary>
    Friend Shared Sub CreateUser(name As String, password As String, role As String)
        Dim f = Forms.Frm_New_User
        Dim shown = Ui.Run(Sub()
                               f.Receiver = "New"
                               f.Show()
                               f.T_User.Text = name
                               f.T_Password.Text = password
                               f.CB_Access_Right.Text = role
                               f.B_Save.PerformClick()
                           End Sub)
        f.Close()
        Assert.True(CInt(Db.Scalar("select count(*) from users where User_Name=@p0", name)) = 1, "user not saved: " & String.Join(" | ", shown))
    End Sub
End Class

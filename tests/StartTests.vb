''' <summary>The start: the new database, its seed and settings, the login and Get_Authority.</summary>
Public Class StartTests

    Public Sub New()
        ' Each start test runs on a fresh seeded database.
        Open_Fresh_Database()
    End Sub

    <Fact>
    Public Sub New_Database_Is_Seeded_As_Initialize_Tables_Says()
        ' The seed counts of the tables that Initialize_Tables fills.
        Assert.Equal(388L, Rows("SELECT COUNT(*) AS n FROM ms_additive")(0)("n"))
        Assert.Equal(38L, Rows("SELECT COUNT(*) AS n FROM ms_range")(0)("n"))
        Assert.Equal(38L, Rows("SELECT COUNT(*) AS n FROM ms_range_soft")(0)("n"))
        Assert.Equal(11L, Rows("SELECT COUNT(*) AS n FROM ms_module")(0)("n"))
        Assert.Equal(12L, Rows("SELECT COUNT(*) AS n FROM ms_ingredient")(0)("n"))
        ' The mg 4 row carries these seeded limits.
        Dim r As DataRow = Rows("SELECT min_sugar, max_sugar, min_solid_total FROM ms_range WHERE mg = 4")(0)
        Assert.Equal({17.6D, 19.4D, 32.45D}, {CDec(r(0)), CDec(r(1)), CDec(r(2))})
        ' Every ingredient of the sample recipes exists.
        Assert.Equal(0L, Rows("SELECT COUNT(*) AS n FROM tr_recipe_d d LEFT JOIN ms_ingredient i ON i.ingredient_id = d.ingredient_id WHERE i.ingredient_id IS NULL")(0)("n"))
        ' Load_Setting read the defaults of the setting row.
        Assert.Equal(500, iPage_Size)
        ' Security is off by default, and the company name and logo start empty.
        Assert.False(bSecurity)
        Assert.Equal("", sCompany_Name)
        Assert.Equal("", sLogo)
    End Sub

    <Fact>
    Public Sub Login_Refuses_A_Wrong_Password_And_Takes_The_Right_One()
        ' The login globals are cleared so that the test sees the login set them.
        bAdmin = False : sUser_ID = ""
        Dim f As New frmLogin
        f.Show()
        f.txtUser_Code.Text = "admin"
        ' A wrong password shows a message, and the dialog result stays None so the form stays
        ' open and no user is set.
        f.txtPassword.Text = "124"
        Dim message = Answer_MsgBox(DialogResult.OK)
        f.btnOK.PerformClick()
        Assert.NotNull(message())
        Assert.Equal(DialogResult.None, f.DialogResult)
        Assert.Equal("", sUser_ID)

        ' The right password closes with OK and sets the user's id, code and admin flag.
        f.txtPassword.Text = "123"
        f.btnOK.PerformClick()
        Assert.Equal(DialogResult.OK, f.DialogResult)
        Assert.Equal("1", sUser_ID)
        Assert.Equal("admin", sUser_Code)
        Assert.True(bAdmin)
        ' The form was shown without a modal loop, so it is disposed here.
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Get_Authority_Grants_All_Without_Security_Or_To_Admin_And_Else_What_Is_Saved()
        Dim a, e, d As Boolean
        bSecurity = False : bAdmin = False : sUser_ID = "2"
        ' With security off every right is granted, whatever the user.
        Assert.True(Get_Authority(8, False, a, e, d))
        Assert.True(a And e And d)

        ' With security on, an admin still gets every right.
        bSecurity = True : bAdmin = True
        a = False : e = False : d = False
        Assert.True(Get_Authority(8, False, a, e, d))
        Assert.True(a And e And d)

        ' A user with no access row is refused and the flags stay as they were.
        bAdmin = False
        ' The flags are set beforehand to show that a refusal leaves them as they were.
        a = True : e = False : d = True
        Assert.False(Get_Authority(8, False, a, e, d))
        Assert.Equal({True, False, True}, {a, e, d})

        ' User 2 gets add and delete on module 8, but not edit; Get_Authority copies exactly these
        ' into the flags.
        Execute_Non_Query("INSERT INTO tr_access (user_id, module_id, badd, bedit, bdelete) VALUES (2, 8, 1, 0, 1)")
        a = False : e = True : d = False
        Assert.True(Get_Authority(8, False, a, e, d))
        Assert.Equal({True, False, True}, {a, e, d})
    End Sub

End Class

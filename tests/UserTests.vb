''' <summary>Users (frmUser, frmUser_New) and their access rights (frmAccess_Authority, Get_Authority).</summary>
Public Class UserTests

    ''' <summary>
    ''' Each user test runs on a fresh seeded database.
    ''' </summary>
    Public Sub New()
        Open_Fresh_Database()
    End Sub

    Private Function Open_Users() As frmUser
        Dim f As frmUser = Forms.frmUser
        ' Every right is set by hand, so all the list's buttons work.
        f.bAdd = True : f.bEdit = True : f.bDelete = True
        f.Show()
        Return f
    End Function

    ''' <summary>Fills frmUser_New once it is shown and presses Save.</summary>
    Private Sub Fill_User_Dialog(ByVal sCode As String, ByVal sPassword As String)
        ' Scheduled before New or Edit is pressed, because frmUser_New is modal.
        When_Ready(Function() Forms.frmUser_New.Visible,
                   Sub()
                       Forms.frmUser_New.txtUser_Code.Text = sCode
                       ' Passing Nothing leaves the password box as the dialog filled it.
                       If sPassword IsNot Nothing Then Forms.frmUser_New.txtPassword.Text = sPassword
                       Forms.frmUser_New.btnSave.PerformClick()
                   End Sub)
    End Sub

    Private Function Grid_Codes(ByVal f As frmUser) As String()
        Return Enumerable.Range(0, f.Grid.RowCount).Select(Function(i) CStr(f.Grid("user_code", i).Value)).ToArray
    End Function

    ''' <summary>
    ''' Logs in through the login form without a modal loop; True means the form closed with OK.
    ''' </summary>
    Private Function Log_In(ByVal sCode As String, ByVal sPassword As String) As Boolean
        Dim l As New frmLogin
        l.Show()
        l.txtUser_Code.Text = sCode
        l.txtPassword.Text = sPassword
        l.btnOK.PerformClick()
        Log_In = l.DialogResult = DialogResult.OK
        l.Dispose()
    End Function

    <Fact>
    Public Sub New_User_Is_Listed_Selected_And_Logs_In()
        Dim f = Open_Users()
        ' The dialog is filled before New is pressed and opens it.
        Fill_User_Dialog("mario", "pw1")
        f.btnNew.PerformClick()
        Assert.Equal({"admin", "mario"}, Grid_Codes(f))
        ' The new user is added to the list and is the current row.
        Assert.Equal("mario", f.Grid("user_code", f.CurrentRowIndex()).Value)
        f.Close()
        Assert.True(Log_In("mario", "pw1"))
        ' A user added this way is not an admin.
        Assert.False(bAdmin)
    End Sub

    <Fact>
    Public Sub Edit_Changes_The_Code()
        ' The inserted user comes after admin, at row 1.
        Execute_Non_Query("INSERT INTO ms_user (user_code, sandi, admin) VALUES ('luca', 'x', 0)")
        Dim f = Open_Users()
        f.Grid.CurrentCell = f.Grid(1, 1)
        ' No password is typed, so the edit changes only the code.
        Fill_User_Dialog("luigi", Nothing)
        f.btnEdit.PerformClick()
        Assert.Equal({"admin", "luigi"}, Grid_Codes(f))
        f.Close()
        ' The old password still works under the new code.
        Assert.True(Log_In("luigi", "x"))
    End Sub

    <Fact>
    Public Sub An_Empty_Or_Taken_Code_Is_Refused()
        Dim f = Open_Users()
        For Each sCode As String In {"", "admin"}
            Fill_User_Dialog(sCode, "pw")
            Dim message = Answer_MsgBox(DialogResult.OK)
            ' Three timers chain here: the dialog is filled and saved, the refusal is answered,
            ' then Cancel closes the dialog so that New returns.
            When_Ready(Function() message() IsNot Nothing, Sub() Forms.frmUser_New.btnCancel.PerformClick())
            f.btnNew.PerformClick()
            Assert.NotNull(message())
        Next
        ' Neither refused code was stored; only the seeded admin remains.
        Assert.Equal(1L, Rows("SELECT COUNT(*) AS n FROM ms_user")(0)("n"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Delete_Asks_Then_Removes_A_User_And_Refuses_The_Admin()
        Execute_Non_Query("INSERT INTO ms_user (user_code, sandi, admin) VALUES ('luca', 'x', 0)")
        Dim f = Open_Users()
        ' Row 0 is the admin, and deleting it is refused with a message.
        f.Grid.CurrentCell = f.Grid(1, 0)
        Dim refusal = Answer_MsgBox(DialogResult.OK)
        f.btnDelete.PerformClick()
        Assert.Contains("Administrator", refusal())

        f.Grid.CurrentCell = f.Grid(1, 1)
        ' Answering No keeps the row, and the question names the user.
        Dim question = Answer_MsgBox(DialogResult.No)
        f.btnDelete.PerformClick()
        Assert.Contains("luca", question())
        Assert.Equal(2, f.Grid.RowCount)

        ' Answering Yes removes the user from both the grid and the table.
        question = Answer_MsgBox(DialogResult.Yes)
        f.btnDelete.PerformClick()
        Assert.Equal(1, f.Grid.RowCount)
        Assert.Equal(0, Rows("SELECT user_id FROM ms_user WHERE user_code = 'luca'").Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub A_New_User_Does_Not_Take_The_Id_Of_A_Deleted_One()
        Execute_Non_Query("INSERT INTO ms_user (user_code, sandi, admin) VALUES ('luigi', 'x', 0)")
        Dim f = Open_Users()
        f.Grid.CurrentCell = f.Grid(1, 1)
        Answer_MsgBox(DialogResult.Yes)
        f.btnDelete.PerformClick()
        Fill_User_Dialog("anna", "pw")
        f.btnNew.PerformClick()
        ' The deleted user had id 2, and the next user gets 3, so ids are not reused.
        Assert.Equal(3L, CLng(Rows("SELECT user_id FROM ms_user WHERE user_code = 'anna'")(0)(0)))
        f.Close()
    End Sub

    <Fact>
    Public Sub Saved_Rights_Show_Again_And_Get_Authority_Applies_Them()
        Execute_Non_Query("INSERT INTO ms_user (user_code, sandi, admin) VALUES ('luca', 'x', 0)")
        Dim f = Open_Users()
        ' The Access button of luca's row; Recipes (module 8): read and edit, no add or delete.
        When_Ready(Function() Forms.frmAccess_Authority.Visible,
                   Sub()
                       Dim a = Forms.frmAccess_Authority
                       ' Row 7 of the rights grid holds module 8; read and edit are ticked there
                       ' by mouse.
                       Click_Cell(a.Grid, "bread", 7)
                       Click_Cell(a.Grid, "bedit", 7)
                       Click(a.btnOK)
                   End Sub)
        ' The Access button in the grid row of the inserted user opens the rights dialog.
        Click_Cell(f.Grid, "Access", 1)
        Dim rs = Rows("SELECT module_id, badd, bedit, bdelete FROM tr_access WHERE user_id = 2")
        ' One access row is stored, for the one module with ticks, with add off, edit on and
        ' delete off.
        Assert.Equal(1, rs.Count)
        Assert.Equal(8L, CLng(rs(0)(0)))
        Assert.Equal({False, True, False}, {CBool(rs(0)(1)), CBool(rs(0)(2)), CBool(rs(0)(3))})

        ' A reopen shows the same rights.
        Dim bShown() As Object = Nothing
        When_Ready(Function() Forms.frmAccess_Authority.Visible,
                   Sub()
                       Dim a = Forms.frmAccess_Authority
                       ' Row 1 is another module with no saved rights; its read cell reads back as
                       ' Nothing.
                       bShown = {a.Grid("bread", 7).Value, a.Grid("badd", 7).Value, a.Grid("bedit", 7).Value, a.Grid("bread", 1).Value}
                       a.btnCancel.PerformClick()
                   End Sub)
        Click_Cell(f.Grid, "Access", 1)
        ' Nothing passes through unchanged and every other value becomes a Boolean, so an empty
        ' cell is told apart from an unticked one.
        Assert.Equal({True, False, True, Nothing}, bShown.Select(Function(v) If(IsNothing(v), Nothing, CType(CBool(v), Object))).ToArray)
        f.Close()

        ' Security on, logged in as luca: Recipes opens with edit only, Users says so and stays shut.
        Execute_Non_Query("UPDATE ms_setting SET security_active = 1")
        ' The setting is read again so that security is on for the login and the rights checks
        ' that follow.
        Load_Setting()
        Assert.True(Log_In("luca", "x"))
        ' The main form is never shown; its menu items still open forms with the rights
        ' Get_Authority gives.
        Dim m As New frmMain
        m.mnuRecipe.PerformClick()
        Assert.True(Forms.Stampe1.Visible)
        Assert.Equal({False, True, False}, {Forms.Stampe1.bAdd, Forms.Stampe1.bEdit, Forms.Stampe1.bDelete})
        Forms.Stampe1.Close()
        ' The user has no right on the Users module, so the menu shows a message and the form
        ' stays closed.
        Dim message = Answer_MsgBox(DialogResult.OK)
        m.mnuUser.PerformClick()
        Assert.NotNull(message())
        Assert.False(Forms.frmUser.Visible)
    End Sub

End Class

''' <summary>
''' Lets the tests read the current row index of frmUser's grid as a call on the form.
''' </summary>
Module GridExtensions
    <Runtime.CompilerServices.Extension>
    Function CurrentRowIndex(ByVal f As frmUser) As Integer
        Return f.Grid.CurrentRow.Index
    End Function
End Module

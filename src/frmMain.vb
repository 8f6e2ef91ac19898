''' <summary>
''' The main window: one menu item for each module of ms_module that has a screen. Each item asks
''' Get_Authority first and hands its flags to the screen; closing the window ends the program.
''' </summary>
Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title shows the code of the user who logged in.
        Me.Text = Application.ProductName & " - " & sUser_Code
    End Sub

    Private Sub mnuUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUser.Click
        ' When Get_Authority returns False the screen is not opened. Otherwise the three shared
        ' flags are copied onto the screen before Show.
        If Not Get_Authority(2, True, bAdd, bEdit, bDelete) Then Exit Sub
        frmUser.bAdd = bAdd : frmUser.bEdit = bEdit : frmUser.bDelete = bDelete
        ' Show is modeless, so the main menu stays usable while the screen is open.
        frmUser.Show()
    End Sub

    Private Sub mnuRecipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRecipe.Click
        If Not Get_Authority(8, True, bAdd, bEdit, bDelete) Then Exit Sub
        Stampe1.bAdd = bAdd : Stampe1.bEdit = bEdit : Stampe1.bDelete = bDelete
        Stampe1.Show()
    End Sub

    Private Sub mnuAdditive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAdditive.Click
        If Not Get_Authority(9, True, bAdd, bEdit, bDelete) Then Exit Sub
        ' This screen receives no flags.
        frmAdditive.Show()
    End Sub

    Private Sub mnuRecipe_Soft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRecipe_Soft.Click
        If Not Get_Authority(10, True, bAdd, bEdit, bDelete) Then Exit Sub
        ' Only the add and edit flags are passed here. The delete flag is not.
        frmRecipe_Soft.bAdd = bAdd : frmRecipe_Soft.bEdit = bEdit
        frmRecipe_Soft.Show()
    End Sub

    Private Sub mnuPercentage_Soft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPercentage_Soft.Click
        If Not Get_Authority(11, True, bAdd, bEdit, bDelete) Then Exit Sub
        ' Only the edit flag is passed, under the name bEdit_Data.
        frmPercentage_Soft_New.bEdit_Data = bEdit
        frmPercentage_Soft_New.Show()
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Whether the window is closed by mnuExit or by its own close box, this handler runs and
        ' ends the program.
        Exit_Program()
    End Sub

End Class

''' <summary>
''' Dialog that adds a user (strUser_ID "") or edits one, and hands the saved user's id back to
''' frmUser.strID. bSuccess tells the caller whether it saved.
''' </summary>
Public Class frmUser_New
    Friend strUser_ID As String
    Friend bEdit_Data As Boolean
    Friend bSuccess As Boolean
    Private rs As DataTable

    Private Sub frmUser_New_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - User"
        bSuccess = False

        If bEdit_Data Then
            rs = Get_DataSource_Param("SELECT user_id, user_code, sandi, admin FROM ms_user WHERE user_id = @p0", Val(strUser_ID))
            If rs.Rows.Count > 0 Then
                txtUser_Code.Text = rs.Rows(0)("user_code").ToString
                txtPassword.Text = rs.Rows(0)("sandi").ToString
                chkAdmin.Checked = rs.Rows(0)("admin")
            End If
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim strCode As String = Check_Text(txtUser_Code.Text)

        If strCode = "" Then
            MsgBox("Insert User Code.", MsgBoxStyle.Information, "Info")
            txtUser_Code.Focus()
            Exit Sub
        End If

        ' A code that another user already has is refused.
        rs = Get_DataSource_Param("SELECT user_id FROM ms_user WHERE user_code = @p0 AND user_id <> @p1", strCode, If(bEdit_Data, Val(strUser_ID), -1))
        If rs.Rows.Count <> 0 Then
            MsgBox("Utente esistente!.", MsgBoxStyle.Information, "Info")
            txtUser_Code.Focus()
            Exit Sub
        End If

        ' The statements run through the shared command with their values as parameters.
        If bEdit_Data Then
            Get_DataSource_Param("UPDATE ms_user SET user_code = @p0, sandi = @p1, admin = @p2 WHERE user_id = @p3", strCode, txtPassword.Text, chkAdmin.Checked, Val(strUser_ID))
        Else
            Get_DataSource_Param("INSERT INTO ms_user (user_code, sandi, admin) VALUES (@p0, @p1, @p2)", strCode, txtPassword.Text, chkAdmin.Checked)
        End If

        rs = Get_DataSource_Param("SELECT user_id FROM ms_user WHERE user_code = @p0", strCode)
        strUser_ID = rs.Rows(0)("user_id").ToString
        frmUser.strID = strUser_ID

        bSuccess = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        bSuccess = False
        Me.Close()
    End Sub

End Class

''' <summary>
''' Asks for a user code and password and checks them against ms_user. A right pair sets
''' sUser_ID, sUser_Code and bAdmin and closes with OK; a wrong pair is refused.
''' </summary>
Public Class frmLogin

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim rs As DataTable = Get_DataSource_Param("SELECT user_id, user_code, admin FROM ms_user WHERE user_code = @p0 AND sandi = @p1", txtUser_Code.Text, txtPassword.Text)
        If rs.Rows.Count = 0 Then
            MsgBox("Codice utente o password errati.", MsgBoxStyle.Information, "Info")
            txtPassword.Focus()
            Exit Sub
        End If
        sUser_ID = rs.Rows(0)("user_id").ToString
        sUser_Code = rs.Rows(0)("user_code").ToString
        bAdmin = rs.Rows(0)("admin")
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

End Class

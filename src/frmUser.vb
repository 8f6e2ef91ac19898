''' <summary>
''' Shows user accounts in a grid and lets the caller add, edit or delete them, or pick one when the
''' form is opened as a popup. Load builds a query from strSQL, strFilter and strOrder, and Isi_Data
''' rebinds the grid to it. Adding and editing open frmUser_New modally; on success they refill the
''' grid and reselect the row whose user_id equals strID. bAdd, bEdit and bDelete must be set before
''' the form loads, because Load copies them into the Enabled state of the menus and buttons. On
''' closing, the current row's id and code are stored in strID and strCode.
''' </summary>
Public Class frmUser
    Dim strSQL, strFilter, strOrder As String
    Friend bPopup As Boolean
    Friend strID, strCode As String
    Friend bAdd, bEdit, bDelete As Boolean

    Private Sub Tambah()

        ' For a new user an empty id and bEdit_Data False are passed, where Ubah passes the
        ' selected row's id and True; bSuccess is read after ShowDialog returns, so Dispose comes
        ' last.
        frmUser_New.strUser_ID = ""
        frmUser_New.bEdit_Data = False
        frmUser_New.ShowDialog()

        If frmUser_New.bSuccess Then
            Isi_Data()
            ' Refilling replaces the data source, so the selection is restored by searching the
            ' user_id column for strID.
            Search_Grid(Me.Grid, "user_id", Me.strID)
        End If

        frmUser_New.Dispose()
    End Sub

    Private Sub Ubah()
        ' With no current row or no edit right, nothing happens, so double-click and Enter are
        ' inert for users without edit access.
        If Me.Grid.CurrentRow Is Nothing Or Not Me.bEdit Then Exit Sub

        frmUser_New.strUser_ID = Me.Grid.Item("user_id", Me.Grid.CurrentRow.Index).Value.ToString
        frmUser_New.bEdit_Data = True
        frmUser_New.ShowDialog()

        If frmUser_New.bSuccess Then
            Isi_Data()
            Search_Grid(Me.Grid, "user_id", Me.strID)
        End If

        frmUser_New.Dispose()
    End Sub

    Private Sub Hapus()
        ' The check on btnDelete.Enabled, which Load sets from bDelete, also covers the Delete
        ' menu item.
        If Me.Grid.Rows.Count <> 0 And Me.btnDelete.Enabled Then

            ' A row whose admin flag is true is never deleted.
            If Me.Grid.Item("admin", Me.Grid.CurrentRow.Index).Value Then
                MsgBox("Impossibile delete Administrator", MsgBoxStyle.Information, "Info")
            Else
                ' The prompt appears only while the Delete Confirmation menu item is checked.
                If Me.mnuDelete_Confirmation.Checked Then
                    If MsgBox("Delete User " & Me.Grid.Item("user_code", Me.Grid.CurrentRow.Index).Value.ToString & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirm") = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If

                ' The row is deleted in the database and then removed from the grid directly,
                ' without calling Isi_Data.
                Execute_Non_Query("Delete FROM ms_user WHERE user_id = " & Me.Grid.Item("user_id", Me.Grid.CurrentRow.Index).Value.ToString)

                Grid.Rows.RemoveAt(Me.Grid.CurrentRow.Index)
            End If
        End If
    End Sub

    Private Sub Isi_Data()
        ' The parts are joined in order, for example "SELECT user_id, user_code, admin FROM
        ' ms_user" & "" & " ORDER BY user_code", so any filter must start with a space.
        Me.Grid.DataSource = Get_DataSource(Me.strSQL & Me.strFilter & Me.strOrder)
    End Sub

    Private Sub frmuser_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.Grid.RowCount <> 0 Then
            ' With an empty grid, strID and strCode keep their previous values.
            Me.strID = Me.Grid.Item("user_id", Me.Grid.CurrentRow.Index).Value.ToString
            Me.strCode = Me.Grid.Item("user_code", Me.Grid.CurrentRow.Index).Value.ToString
        End If

        Me.Grid.DataSource = Nothing
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click

        Me.Close()

    End Sub

    Private Sub frmuser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = Application.ProductName & " - Users"
        ' Only the designer's columns are shown, so fields from the query do not add their own
        ' columns.
        Me.Grid.AutoGenerateColumns = False

        strSQL = "SELECT user_id, user_code, admin FROM ms_user"
        strOrder = " ORDER BY user_code"
        strFilter = ""
        Isi_Data()

        ' In popup mode a preset strID selects that user when the form opens.
        If Me.bPopup And Me.strID <> "" Then
            Search_Grid(Me.Grid, "user_id", Me.strID)
        End If

        Me.mnuNew.Enabled = Me.bAdd
        Me.btnNew.Enabled = Me.bAdd
        Me.mnuEdit.Enabled = Me.bEdit
        Me.btnEdit.Enabled = Me.bEdit
        Me.mnuDelete.Enabled = Me.bDelete
        Me.btnDelete.Enabled = Me.bDelete

    End Sub

    Private Sub Grid_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid.CellDoubleClick
        If Me.Grid.RowCount > 0 Then
            ' In popup mode, closing leaves the current row as the choice for strID and strCode;
            ' otherwise the row opens for editing.
            If Me.bPopup Then
                Me.Close()
            Else
                Ubah()
            End If
        End If

    End Sub

    Private Sub Grid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid.KeyDown
        If e.KeyCode = Keys.Return Then
            If Me.bPopup Then
                Me.Close()
            Else
                Ubah()
            End If
        End If
    End Sub

    Private Sub mnuEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEdit.Click
        Ubah()
    End Sub

    Private Sub txtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If Check_Ascii(e.KeyCode, Me, Me.bPopup, Me.Grid) Then Ubah()

    End Sub

    Private Sub txtName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = "'" Then e.KeyChar = ""
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        Tambah()
    End Sub

    Private Sub mnuDelete_Confirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDelete_Confirmation.Click
        ' This flips the check mark that Hapus consults.
        If Me.mnuDelete_Confirmation.Checked Then
            Me.mnuDelete_Confirmation.Checked = False
        Else
            Me.mnuDelete_Confirmation.Checked = True
        End If
    End Sub

    Private Sub btnNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Tambah()
    End Sub

    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click
        Isi_Data()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Ubah()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Hapus()
    End Sub

    Private Sub mnuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDelete.Click
        Hapus()
    End Sub

    Private Sub Grid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid.CellContentClick
        ' Only clicks in column index 3 of a data row count; RowIndex is -1 for the header.
        If e.ColumnIndex = 3 And e.RowIndex >= 0 Then

            ' The access rights of admin users are not opened here.
            If CBool(Me.Grid.Item("admin", e.RowIndex).Value) Then
                MsgBox("Impossible to Modify Admin Profile ", MsgBoxStyle.Information, "Info")
            Else

                ' The id and code are set before ShowDialog, and the form is disposed after it
                ' closes.
                frmAccess_Authority.strUser_ID = Me.Grid("user_id", e.RowIndex).Value.ToString
                frmAccess_Authority.strUser_Code = Me.Grid("user_code", e.RowIndex).Value.ToString
                frmAccess_Authority.ShowDialog()
                frmAccess_Authority.Dispose()

            End If
        End If
    End Sub
End Class

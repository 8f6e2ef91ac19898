''' <summary>
''' This form edits two related sets of soft-range limits. One set is a single row of PAC and fat
''' bounds in ms_range_soft2, shown in four text boxes. The other is a list of rows in
''' ms_range_soft, shown in a grid. Load_data fills both from the database. Save writes both back
''' inside one transaction, sets bSuccess and closes, so the caller can read bSuccess and
''' strRange2_ID afterwards.
''' </summary>
Public Class frmPercentage_Soft_New
   Friend strRange_ID As String
   Friend strRange2_ID As String
   Friend bEdit_Data As Boolean
   Friend bSuccess As Boolean
   Private strSQL As String
   Private rs As DataTable

    Private Sub frmrange_New_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - Percentage"

        bSuccess = False

        Grid.AutoGenerateColumns = False

        Grid.Columns("mg").DefaultCellStyle.Format = sQty2_Format
        Grid.Columns("min_slng").DefaultCellStyle.Format = sQty2_Format
        Grid.Columns("max_slng").DefaultCellStyle.Format = sQty2_Format
        Grid.Columns("min_sugar").DefaultCellStyle.Format = sQty2_Format
        Grid.Columns("max_sugar").DefaultCellStyle.Format = sQty2_Format
        Grid.Columns("min_solid_total").DefaultCellStyle.Format = sQty2_Format
        Grid.Columns("max_solid_total").DefaultCellStyle.Format = sQty2_Format

      txtMin_PAC.strFormat = sQty2_Format
      txtMax_PAC.strFormat = sQty2_Format
      txtMin_Fat.strFormat = sQty2_Format
      txtMax_Fat.strFormat = sQty2_Format

      Load_data()

    End Sub

   Public Sub Load_data()

      strSQL = "SELECT range2_id, min_pac, max_pac, min_fat, max_fat FROM ms_range_soft2"
      rs = Get_DataSource(strSQL)

      With rs

         ' Only the first row of ms_range_soft2 is shown; if the table is empty, the text boxes
         ' keep whatever values they already hold.
         If rs.Rows.Count > 0 Then
            Dim X As Integer

            ' X is never assigned, so it is 0 and this reads the same first row as the lines
            ' below.
            strRange2_ID = rs.Rows(X)("range2_id")
            txtMin_PAC.CurValue = .Rows(0)("min_pac")
            txtMax_PAC.CurValue = .Rows(0)("max_pac")

            txtMin_Fat.CurValue = .Rows(0)("min_fat")
            txtMax_Fat.CurValue = .Rows(0)("max_fat")
         End If
      End With

      strSQL = "SELECT range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total FROM ms_range_soft ORDER BY range_id"

      rs = Get_DataSource(strSQL)

      ' Clearing first lets Load_data be called again without duplicating rows.
      Grid.Rows.Clear()

      For X As Integer = 0 To rs.Rows.Count - 1

         Grid.Rows.Add()

         Grid("range_id", X).Value = rs.Rows(X)("range_id")
         Grid("mg", X).Value = rs.Rows(X)("mg")
         Grid("min_slng", X).Value = rs.Rows(X)("min_slng")
         Grid("max_slng", X).Value = rs.Rows(X)("max_slng")
         Grid("min_sugar", X).Value = rs.Rows(X)("min_sugar")
         Grid("max_sugar", X).Value = rs.Rows(X)("max_sugar")
         Grid("min_solid_total", X).Value = rs.Rows(X)("min_solid_total")
         Grid("max_solid_total", X).Value = rs.Rows(X)("max_solid_total")

      Next
   End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
      Dim dr As DataRow

      ' The transaction starts before Try, so a failure anywhere inside rolls back both tables and
      ' is rethrown. In that case bSuccess stays False and the form stays open.
      Begin_Transaction()
      Try
      Refresh_Schema()

      strSQL = "SELECT range2_id, min_pac, max_pac, min_fat, max_fat FROM ms_range_soft2"

      rs = Get_DataSource(strSQL)

      ' The first existing row is updated in place, or a new one is built if the table is empty,
      ' so the table keeps at most the one row this form writes.
      If rs.Rows.Count = 0 Then

         dr = rs.NewRow()
      Else
         dr = rs.Rows(0)
      End If

      ' The key is always forced to 1, whichever branch supplied the row.
      dr("range2_id") = 1
      dr("min_pac") = To_Decimal(txtMin_PAC.CurValue)
      dr("max_pac") = To_Decimal(txtMax_PAC.CurValue)

      dr("min_fat") = To_Decimal(txtMin_Fat.CurValue)
      dr("max_fat") = To_Decimal(txtMax_Fat.CurValue)

      ' Only a newly built row needs adding; an existing row is already in rs and is just marked
      ' modified.
      If rs.Rows.Count = 0 Then
         rs.Rows.Add(dr)
      End If

      Update_DataTable(rs)
      rs.Clear()

      ' Get the primary key value
      rs = Fill_DataTable()
      strRange2_ID = rs.Rows(0)("range2_id").ToString()

      ' Every ms_range_soft row is deleted and rebuilt from the grid, so rows removed in the grid
      ' disappear from the table.
      Execute_Non_Query("Delete FROM ms_range_soft")

      strSQL = "SELECT range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total FROM ms_range_soft"
      Refresh_Schema()


      rs = Get_DataSource(strSQL)
      ' The loop stops one short of the grid's row count, so the last grid row is not saved; with
      ' a Count of 4, rows 0 to 2 are written.
      For X As Integer = 0 To Grid.Rows.Count - 2

         dr = rs.NewRow()
         ' range_id is renumbered from grid position, so saved ids always run 0, 1, 2 in display
         ' order.
         dr("range_id") = X
         dr("mg") = To_Decimal(Grid("mg", X).Value)
         dr("min_slng") = To_Decimal(Grid("min_slng", X).Value)
         dr("max_slng") = To_Decimal(Grid("max_slng", X).Value)
         dr("min_sugar") = To_Decimal(Grid("min_sugar", X).Value)
         dr("max_sugar") = To_Decimal(Grid("max_sugar", X).Value)
         dr("min_solid_total") = To_Decimal(Grid("min_solid_total", X).Value)
         dr("max_solid_total") = To_Decimal(Grid("max_solid_total", X).Value)

         rs.Rows.Add(dr)
      Next

      Update_DataTable(rs)
      rs = Nothing
      Commit_Transaction()
      Catch
         RollBack_Transaction()
         Throw
      End Try

      'set success
        bSuccess = True

        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel closes without writing anything, leaving bSuccess False for the caller.
        bSuccess = False

        Me.Close()
    End Sub


End Class

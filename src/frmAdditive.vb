''' <summary>
''' Lists additives from the ms_additive table in a grid and prints them as a report. Load builds
''' the base SELECT, capped at iPage_Size rows, and the fixed ordering. Each text box rebuilds the
''' shared WHERE fragment, and every reload goes through Fill_Grid. Fill_Grid joins the three SQL
''' parts and reselects the row for strID.
''' </summary>
Public Class frmAdditive
    ''' <summary>
    ''' Fill_Grid concatenates these as strSQL, strFilter, strOrder, so strFilter must be empty or
    ''' start with " WHERE". strSQL is set only in Load.
    ''' </summary>
    Dim strSQL, strFilter, strOrder As String

    Friend bPopup As Boolean

    Private Sub Print(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click, mnuPrint.Click
        ' Unlike the grid query, this has no TOP cap and ignores the current filter.
        Dim Qry As String = "SELECT additive_id, additive_code, additive_name, additive_category, additive_group, animal, warning, description " _
            & "FROM ms_additive " _
            & "ORDER BY additive_code"

        Dim ReportName As String = Application.StartupPath & "\reports\additive_list.xml"

        rs = Get_DataSource(Qry)
        ShowReport(ReportName, rs)
    End Sub

    Friend Sub Fill_Grid()
        Grid.DataSource = Get_DataSource(strSQL & strFilter & strOrder)

        ' After each reload, the row whose additive_id equals strID is searched for again.
        If strID <> "" Then
            Search_Grid(Grid, "additive_id", strID)
        End If
    End Sub

    Private Sub frmadditive_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Grid.DataSource = Nothing
    End Sub

    Private Sub Panel1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.SizeChanged
        ' For example, a 400-pixel panel and a 20-pixel txtCode give a 380-pixel grid.
        Grid.Height = Panel1.Height - txtCode.Height
    End Sub

    Private Sub frmadditive_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - " & "Additives U.E."

        'Create columns manually on DataGridview
        Grid.AutoGenerateColumns = False

        'Create SQL Select String
        'Fill the DataGridview with the collection of Database Details 
        strSQL = "SELECT " & _
            "TOP(" + iPage_Size.ToString + ") " & _
            "additive_id, additive_code, additive_name, additive_category, additive_group, animal, warning, description " & _
            "FROM ms_additive"
        strOrder = " ORDER BY additive_code"
        strFilter = ""
        Fill_Grid()

        If bPopup And strID <> "" Then
            Search_Grid(Grid, "additive_id", strID)
        End If
    End Sub
    Private Sub txtcode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.TextChanged
        'Create the WHERE part of SQL Select String
        strFilter = " WHERE additive_code LIKE N'" & Replace(txtCode.Text, "'", "''") & "%'"

        'Fill the DataGridview with the collection of Database Details
        Fill_Grid()
    End Sub
    Private Sub txtName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        'Create the WHERE part of SQL Select String
        strFilter = " WHERE additive_name LIKE N'" & Replace(txtName.Text, "'", "''") & "%'"

        'Fill the DataGridview with the collection of Database Details
        Fill_Grid()
    End Sub
    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click
        Fill_Grid()
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click, mnuExit.Click
        Me.Close()
    End Sub
End Class

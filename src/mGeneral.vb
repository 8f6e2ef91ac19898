' Shared globals and helpers for the program. Load_Setting reads ms_setting into public fields
' that Get_Authority and Get_Ext_Var read later. Every query, parameterized query, non-query and
' transaction goes through the same Create_Data.cmd, so each call overwrites its CommandText and
' sends whatever parameters it holds at that moment. Transactions must start with
' Begin_Transaction before Commit_Transaction or RollBack_Transaction is called. Other helpers
' convert values between database, text box and check box forms, move the selection in
' DataGridViews, look up ingredients and open the report viewer.
Imports Softgroup.NetCalculator
Imports System.Windows.Forms.DataGridView
Imports System.Windows.Forms
Imports System.Data.SqlServerCe

Module mGeneral
    Public SUID As String = "root"
    Public sDB_Password As String = "123"

    ''' <summary>
    ''' Module-level rs and strSQL are shared scratch variables; Load_Setting overwrites both.
    ''' </summary>
    Public rs As DataTable, strConnect As String, sDB As String, sDBPath As String, sBackupPath As String, sData_Source As String
    Public strSQL As String, strKoma As String, sIDs As String, strID As String, strCode As String, strName As String
    Public bAdmin As Boolean, sUser_ID As String, bAdd As Boolean, bEdit As Boolean, bDelete As Boolean
    Public iPage_Size As Integer, sUser_Code As String
    Public bSecurity As Boolean, sCompany_Name As String, sLogo As String
    Public sCurrency_Format As String, sQty_Format As String, sQty2_Format As String, sPercent_Format As String


    ''' <summary>
    ''' Only the first row of ms_setting is used. If the table is empty, page size, security,
    ''' company name and logo keep their previous values, but the four format strings and strKoma
    ''' are still set.
    ''' </summary>
    Public Sub Load_Setting()

        strSQL = "SELECT  page_size, security_active, company_name, logo FROM ms_setting"
        rs = Get_DataSource(strSQL)
        If rs.Rows.Count > 0 Then
            ' A null page_size or security_active cannot be converted and throws here, while
            ' company_name becomes "" through ToString.
            iPage_Size = rs.Rows(0).Item("page_size")
            bSecurity = rs.Rows(0).Item("security_active")
            sCompany_Name = rs.Rows(0).Item("company_name").ToString
            If IsDBNull(rs.Rows(0)!logo) Then
                sLogo = ""
            Else
                Dim b() As Byte = rs.Rows(0)!logo
                ' The logo bytes are stored as a Base64 string, which is what Get_Ext_Var returns
                ' for "logo".
                sLogo = Convert.ToBase64String(b)
            End If
        End If

        sCurrency_Format = "#,##0.00"
        sQty_Format = "#,##0"
        sQty2_Format = "#,##0.00"
        sPercent_Format = "0.00%"
        ' Takes the separator from the current culture, for example "," under an Italian culture
        ' and "." under an English one.
        strKoma = Application.CurrentCulture.NumberFormat.NumberDecimalSeparator

    End Sub

    ''' <summary>
    ''' End stops the process at once, so forms do not get their closing events after the connection
    ''' is closed here.
    ''' </summary>
    Public Sub Exit_Program()

        Create_Data.da = Nothing
        Create_Data.cb = Nothing
        Create_Data.cmd = Nothing
        Create_Data.cn.Close()
        Create_Data.cn = Nothing
        End

    End Sub

    ''' <summary>
    ''' Makes the shared cmd the SelectCommand of da before filling. Any parameters already on cmd,
    ''' and any transaction set by Begin_Transaction, go with the query.
    ''' </summary>
    Public Function Get_DataSource(ByVal strSQL As String) As DataTable

        Dim rs As New DataTable

        Create_Data.cmd.CommandText = strSQL
        Create_Data.da.SelectCommand = Create_Data.cmd
        Create_Data.da.Fill(rs)

        Return rs

    End Function

    Public Function Get_DataSource_Param(ByVal strSQL As String, ByVal ParamArray aValues() As Object) As DataTable

        Dim lParams As New List(Of Object)
        Try
            For i As Integer = 0 To aValues.Length - 1
                Dim p = Create_Data.cmd.CreateParameter()
                p.ParameterName = "@p" & i
                p.Value = If(aValues(i), DBNull.Value)
                Create_Data.cmd.Parameters.Add(p)
                lParams.Add(p)
            Next
            Return Get_DataSource(strSQL)
        Finally
            For Each p In lParams
                Create_Data.cmd.Parameters.Remove(p)
            Next
        End Try

    End Function

    ''' <summary>
    ''' Runs on the same shared cmd, so the CommandText used by the last Get_DataSource is replaced.
    ''' </summary>
    Public Sub Execute_Non_Query(ByVal strSQL As String)

        Create_Data.cmd.CommandText = strSQL
        Create_Data.cmd.ExecuteNonQuery()

    End Sub

    Public Sub Refresh_Schema()

        Create_Data.cb.RefreshSchema()

    End Sub

    Public Sub Update_DataTable(ByVal rs As DataTable)

        ' Writes the table's changes through da, which still holds the select command from the
        ' most recent Get_DataSource call.
        Create_Data.da.Update(rs)

    End Sub

    ''' <summary>
    ''' Issues no new SQL and refills from da's current select command, which is the last query
    ''' passed to Get_DataSource.
    ''' </summary>
    Public Function Fill_DataTable() As DataTable

        Dim rs As New DataTable

        Create_Data.da.Fill(rs)

        Return rs

    End Function

    Public Sub Begin_Transaction()

        ' Attaching the transaction to cmd puts every later query or non-query on the shared
        ' command inside it until commit or rollback.
        Create_Data.tr = Create_Data.cn.BeginTransaction
        Create_Data.cmd.Transaction = Create_Data.tr

    End Sub

    Public Sub Commit_Transaction()

        Create_Data.tr.Commit()

    End Sub

    Public Sub RollBack_Transaction()

        Create_Data.tr.Rollback()

    End Sub

    Public Function Kanan(ByVal Str As String, ByVal Length As Integer) As String

        ''The Right function returns a string containing a specified number of characters from the right side of a string.
        'Syntax: Right(string, length)
        'String: Required. String expression from which the right-most characters are returned
        'Length: Required. Numeric expression indicating how many characters to return. If 0, a zero-length string is returned. If greater than or equal to the number of characters in stringexpression, the entire string is returned

        Return Microsoft.VisualBasic.Right(Str, Length)

    End Function

    ''' <summary>
    ''' When security is off or the user is an administrator, no query runs: all three rights are
    ''' granted and the function returns True. Otherwise a missing tr_access row returns False and
    ''' can show a message, and a found row copies its badd, bedit and bdelete flags into the ByRef
    ''' arguments. Because those parameters share names with the module fields, the module's bAdd,
    ''' bEdit and bDelete change only when the caller passes them.
    ''' </summary>
    Public Function Get_Authority(ByVal iModule_ID As Byte, ByVal bShow_MsgBox As Boolean, Optional ByRef bAdd As Boolean = False, Optional ByRef bEdit As Boolean = False, Optional ByRef bDelete As Boolean = False) As Boolean

        Dim strSQL As String, rs As DataTable

        Get_Authority = True
        ' Equality binds tighter than And, so this reads bSecurity And (bAdmin = False).
        If bSecurity And bAdmin = False Then
            strSQL = "SELECT tr_access.badd, tr_access.bedit, tr_access.bdelete From tr_access WHERE tr_access.user_id=@p0 AND tr_access.module_id=@p1"
            rs = Get_DataSource_Param(strSQL, sUser_ID, iModule_ID)
            If rs.Rows.Count = 0 Then
                Get_Authority = False
                If bShow_MsgBox Then MsgBox("Accesso solo come Amministratore.", MsgBoxStyle.Information, "Informazioni")
            Else
                bAdd = rs.Rows(0).Item("badd")
                bEdit = rs.Rows(0).Item("bedit")
                bDelete = rs.Rows(0).Item("bdelete")
            End If
            rs = Nothing
        Else
            bAdd = True : bEdit = True : bDelete = True
        End If

    End Function

    ' --------------------------------------------------------------------------------------------------
    ' M E N G E C E K     S T R I N G
    ' --------------------------------------------------------------------------------------------------
    Public Function Check_Text(ByVal strText As String) As String

        ' The result is the trimmed text, so input made only of spaces gives "".
        If Trim(strText) = "" Then
            Check_Text = ""
        Else
            Check_Text = Trim(strText)
        End If

    End Function

    Public Function To_Percent(ByVal strText As Object) As Decimal

        If (IsNothing(strText)) Then
            To_Percent = 0
        Else
            ' Drops the last character, whatever it is, and divides by 100: "12.5%" becomes 12.5 /
            ' 100 = 0.125. CDec parses with the current culture.
            To_Percent = CDec(Microsoft.VisualBasic.Left(strText.ToString, strText.ToString.Length - 1)) / 100
        End If

    End Function

    Public Function To_TextBox(ByVal strText As String) As String

        If IsDBNull(strText) Then
            To_TextBox = ""
        Else
            To_TextBox = Trim(strText)
        End If

    End Function

    ' --------------------------------------------------------------------------------------------------
    ' M E N G E C E K     A N G K A
    ' --------------------------------------------------------------------------------------------------

    Public Function To_Decimal(ByVal strText As Object) As Decimal

        ' DBNull gives 0. Other values go through CDec, which parses strings with the current
        ' culture's separators.
        If IsDBNull(strText) Then
            To_Decimal = 0
        Else
            To_Decimal = CDec(strText)
        End If

    End Function

    Friend Function Check_CheckBox(ByVal strValue As Byte) As Boolean

        ' 0 gives False and any other byte value gives True. To_CheckBox below does the reverse,
        ' turning True into 1 and False into 0.
        If strValue = False Or IsDBNull(strValue) Then
            Check_CheckBox = False
        Else
            Check_CheckBox = True
        End If

    End Function

    Public Function To_CheckBox(ByVal bValue As Boolean) As Byte

        If bValue = False Then
            To_CheckBox = 0
        Else
            To_CheckBox = 1
        End If

    End Function

    ''' <summary>
    ''' Enter in a popup closes the form and returns False. Enter elsewhere returns True so the
    ''' caller can act on it. Up and Down move the grid selection and return False, as do all other
    ''' keys.
    ''' </summary>
    Public Function Check_Ascii(ByVal KeyCode As Integer, ByVal frm As Form, ByVal bPopup As Boolean, ByVal Grid As DataGridView) As Boolean

        Select Case KeyCode
            Case 13 ' Return Key
                If bPopup Then
                    frm.Close()
                Else
                    Check_Ascii = True
                End If
            Case 40 ' Down Key
                Move_Next(Grid)
            Case 38 ' Up Key
                Move_Previous(Grid)
        End Select

    End Function

    Public Sub Move_Next(ByVal Grid As DataGridView)

        ' Selects column 1 of the next visible row, so the grid needs at least two columns. On the
        ' last row nothing changes.
        If Grid.CurrentRow.Index < Grid.RowCount - 1 Then
            Grid.CurrentCell = Grid(1, Grid.Rows.GetNextRow(Grid.CurrentRow.Index, DataGridViewElementStates.Visible))
        End If

    End Sub

    Public Sub Move_Previous(ByVal Grid As DataGridView)

        ' Selects column 1 of the previous visible row, skipping hidden rows. On the first row
        ' nothing changes.
        If Grid.CurrentRow.Index > 0 Then
            Grid.CurrentCell = Grid(1, Grid.Rows.GetPreviousRow(Grid.CurrentRow.Index, DataGridViewElementStates.Visible))
        End If

    End Sub

    Public Sub Search_Grid(ByVal Grid As DataGridView, ByVal ColName As String, ByVal strID As String)

        Dim i As Integer

        ' Compares ColName's value as exact, case-sensitive text and stops at the first match.
        For i = 0 To Grid.RowCount - 1
            If Grid(ColName, i).Value.ToString = strID Then
                ' GetNextRow(i - 1) returns the first visible row at or after i. For i = 0 it is
                ' called with -1 and returns the grid's first visible row.
                Grid.CurrentCell = Grid(1, Grid.Rows.GetNextRow(i - 1, DataGridViewElementStates.Visible))
                Exit Sub
            End If
        Next

    End Sub

    Public Sub Get_Ingredient(ByVal stringredient_ID As String, Optional ByRef strIngredient_Name As String = "", Optional ByRef iGroup As Byte = 0, Optional ByRef cSugar As Decimal = 0, Optional ByRef cFat As Decimal = 0, Optional ByRef cSLNG As Decimal = 0,
                              Optional ByRef cOther_Solid As Decimal = 0, Optional ByRef cSolid_Total As Decimal = 0, Optional ByRef cPAC As Decimal = 0,
                              Optional ByRef cUnit_Cost As Decimal = 0, Optional ByRef cFDR_POD As Decimal = 0)

        Dim strSQL As String
        Dim rs As DataTable
        strSQL = "SELECT ms_ingredient.ingredient_id, ms_ingredient.ingredient_name, ms_ingredient.group_id, ms_ingredient.sugar, ms_ingredient.fat, ms_ingredient.slng, ms_ingredient.fat_from_milk, ms_ingredient.other_solid, ms_ingredient.pac, ms_ingredient.unit_cost, ms_ingredient.fdr_pod FROM ms_ingredient Where ingredient_id = @p0"
        rs = Get_DataSource_Param(strSQL, stringredient_ID)
        ' If no ingredient matches, every ByRef output keeps the value the caller passed in.
        If rs.Rows.Count > 0 Then
            stringredient_ID = rs.Rows(0).Item("ingredient_id").ToString ' perlu untuk ditampilkan, gintung kode
            strIngredient_Name = rs.Rows(0).Item("ingredient_name").ToString
            iGroup = rs.Rows(0).Item("group_id")
            cSugar = rs.Rows(0).Item("sugar")
            cFat = rs.Rows(0).Item("fat")
            cSLNG = rs.Rows(0).Item("slng")
            cOther_Solid = rs.Rows(0).Item("other_solid")
            ' The total adds five columns, including fat_from_milk, which is read only here: sugar
            ' 20, fat 8, slng 9, fat_from_milk 2 and other_solid 1 give 40.
            cSolid_Total = rs.Rows(0).Item("sugar") + rs.Rows(0).Item("fat") + rs.Rows(0).Item("slng") + rs.Rows(0).Item("fat_from_milk") + rs.Rows(0).Item("other_solid")
            cPAC = rs.Rows(0).Item("pac")
            cUnit_Cost = rs.Rows(0).Item("unit_cost")
            cFDR_POD = rs.Rows(0).Item("fdr_pod")
        End If
        rs = Nothing

    End Sub


    Public Function Get_Ingredient_ID(ByVal strCode As String) As String

        Get_Ingredient_ID = "" : Dim strSql As String
        ' Single quotes in the code are doubled, so O'Brien becomes 'O''Brien' inside the SQL
        ' literal. An unknown code returns "" after the message.
        strSql = "SELECT ingredient_id From ms_ingredient WHERE ingredient_code = '" & Replace(strCode, "'", "''") & "'"
        Dim rs As DataTable = Get_DataSource(strSql)
        If rs.Rows.Count > 0 Then
            Get_Ingredient_ID = rs.Rows(0).Item("ingredient_id").ToString
        Else
            MsgBox("Ingrediente con Codice'" & strCode & "' non trovato.", MsgBoxStyle.Information, "Informazioni")
        End If
        rs = Nothing

    End Function

    Public Function ShowReport(ByVal strXML As String, Optional ByVal rs As DataTable = Nothing) As Boolean

        ' Sets the viewer's XML path and optional table on the default frmReportViewer instance,
        ' shows it modally and disposes it after it closes.
        frmReportViewer.strXML_Path = strXML
        frmReportViewer.rs = rs
        frmReportViewer.ShowDialog()
        frmReportViewer.Dispose()

    End Function

    Public Function Get_Ext_Var(ByVal sVar_Name As String, Optional ByVal sVar_Name2 As String = "") As Object

        ' Returns the values cached by Load_Setting for "company_name" and "logo"; any other name
        ' gives 0.
        Get_Ext_Var = 0
        Select Case sVar_Name
            Case "company_name"
                Get_Ext_Var = sCompany_Name
            Case "logo"
                Get_Ext_Var = sLogo
        End Select

    End Function

End Module

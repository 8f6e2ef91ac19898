' Reads whole tables from Access databases in the executable's folder through Jet OLEDB and, for
' each row, writes Visual Basic statements that build and run an INSERT into a matching target
' table, so the result is source text rather than rows in any database. Every public routine
' follows the same order: open cn, attach new cmd and da to it, pass a SELECT to Get_DataSource,
' close cn, then loop over the returned rows writing to a fixed file on drive D. Text values are
' escaped twice, once for the VB string literal and once for the SQL literal, and numbers are
' forced to use a dot as decimal separator. The routines share the module-level connection objects
' and the strSQL and rs variables, so two of them must not run interleaved.
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.IO

Module Help_Import_Records
    Dim strConnect As String
    ''' <summary>
    ''' Each routine replaces the connection, command, adapter and builder with new instances before
    ''' use, and Get_DataSource relies on cmd and da already being set.
    ''' </summary>
    Dim cn As OleDbConnection
    Dim cmd As OleDbCommand
    Dim da As OleDbDataAdapter
    Dim cb As OleDbCommandBuilder
    ''' <summary>
    ''' Built once when the module is first used, so a session left running past midnight keeps
    ''' emitting the earlier day. The value is SQL Server CONVERT text, inserted unquoted into each
    ''' generated statement, with style 102 and the time fixed at 00:00:00.
    ''' </summary>
    Dim sLast_Update As String = "CONVERT(DATETIME, '" & Format(Now, "yyyy-MM-dd") & " 00:00:00', 102)"

    ''' <summary>
    ''' Runs strSQL through the shared cmd and da into a new DataTable, so callers must have opened
    ''' cn and set cmd.Connection first. An exception from Fill propagates before the caller reaches
    ''' cn.Close.
    ''' </summary>
    Private Function Get_DataSource(ByVal strSQL As String) As DataTable
        Dim rs As New DataTable
        cmd.CommandText = strSQL
        da.SelectCommand = cmd
        da.Fill(rs)
        Return rs
    End Function

    Public Sub Help_Import_ms_additive()
        cn = New OleDbConnection
        ' The database file is looked up beside the executable; if it is absent, Open throws and
        ' no output file is created.
        strConnect = "provider=microsoft.jet.oledb.4.0; data source=" & Application.StartupPath & "\additives.mdb;Jet OLEDB:Database Password=''"

        cn.ConnectionString = strConnect
        cn.Open()
        cmd = New OleDbCommand
        cmd.Connection = cn

        da = New OleDbDataAdapter
        da.AcceptChangesDuringUpdate = True
        da.FillLoadOption = LoadOption.OverwriteChanges
        cb = New OleDbCommandBuilder
        cb.DataAdapter = da

        Dim i As Integer
        Dim sql As String

        ' Only Number, Name, categ and group reach the output; animal, warning and description are
        ' emitted as constants.
        strSQL = "SELECT Additives.id_additive, Additives.categ, Additives.Number, Additives.Name, Additives.group, Additives.animal, Additives.warning FROM Additives"
        rs = Get_DataSource(strSQL)
        cn.Close()
        ' False truncates any existing file, so each run replaces the previous output, and
        ' routines that share this path overwrite one another's results. An empty table still
        ' leaves an empty file.
        Dim objWriter2 As New System.IO.StreamWriter("d:\test.txt", False)

        For i = 0 To rs.Rows.Count - 1
            ' Each row yields a VB assignment whose string literal holds the INSERT. Text fields
            ' first turn non-breaking spaces (Chr(160)) into plain spaces, then double every
            ' double quote so the literal compiles, then double every single quote for SQL.
            ' Example: a Name of O'Neil "A" is written as O''Neil ""A"", compiles to O''Neil "A"
            ' and is stored as O'Neil "A". Number only gets the space replacement.
            sql = "strSQL = ""INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('" & Replace(rs.Rows(i)("Number").ToString, Chr(160), " ") & "', '" & Replace(Replace(Replace(rs.Rows(i)("Name").ToString, Chr(160), " "), """", """"""), "'", "''") & "', '" & Replace(Replace(Replace(rs.Rows(i)("categ").ToString, Chr(160), " "), """", """"""), "'", "''") & "', '" & Replace(Replace(Replace(rs.Rows(i)("group").ToString, Chr(160), " "), """", """"""), "'", "''") & "', 0, '','')"""
            ' Three lines per row: the assignment, the call that runs it, and a blank separator.
            objWriter2.WriteLine(sql)
            objWriter2.WriteLine("Execute_Non_Query(strSQL)")
            objWriter2.WriteLine("")
        Next
        objWriter2.Close()
        ' The message box blocks until dismissed and is the only sign the export ended.
        MsgBox("finish")
    End Sub

    Public Sub Help_Import_ms_Range()
        cn = New OleDbConnection
        strConnect = "provider=microsoft.jet.oledb.4.0; data source=" & Application.StartupPath & "\ref_crema.mdb;Jet OLEDB:Database Password=''"

        cn.ConnectionString = strConnect
        cn.Open()
        cmd = New OleDbCommand
        cmd.Connection = cn

        da = New OleDbDataAdapter
        da.AcceptChangesDuringUpdate = True
        da.FillLoadOption = LoadOption.OverwriteChanges
        cb = New OleDbCommandBuilder
        cb.DataAdapter = da

        Dim i As Integer
        Dim sql As String

        ' The VALUES list is positional, so the source columns are renamed in the output: sng
        ' becomes slng, az becomes sugar and st becomes solid_total, each with its min and max.
        strSQL = "SELECT id, mg, sng_min, sng_max, az_min, az_max, st_min, st_max FROM ref_crema"
        rs = Get_DataSource(strSQL)
        cn.Close()
        Dim objWriter2 As New System.IO.StreamWriter("d:\test.txt", False)

        For i = 0 To rs.Rows.Count - 1
            ' Numeric columns go through To_Decimal and then have commas replaced by dots, because
            ' ToString follows the current culture. Under a comma-decimal culture 12,5 would split
            ' into two SQL values; after the replacement it is written as 12.5. The id is written
            ' as its raw text.
            sql = "strSQL = ""INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (" & rs.Rows(i)("id").ToString & ", " & Replace(To_Decimal(rs.Rows(i)("mg")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("sng_min")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("sng_max")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("az_min")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("az_max")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("st_min")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("st_max")).ToString, ",", ".") & ")"""
            objWriter2.WriteLine(sql)
            objWriter2.WriteLine("Execute_Non_Query(strSQL)")
            objWriter2.WriteLine("")
        Next
        objWriter2.Close()
        MsgBox("finish")
    End Sub


    Public Sub Help_Import_ms_Range_Soft()
        cn = New OleDbConnection
        strConnect = "provider=microsoft.jet.oledb.4.0; data source=" & Application.StartupPath & "\ms_soft.mdb;Jet OLEDB:Database Password=''"

        cn.ConnectionString = strConnect
        cn.Open()
        cmd = New OleDbCommand
        cmd.Connection = cn

        da = New OleDbDataAdapter
        da.AcceptChangesDuringUpdate = True
        da.FillLoadOption = LoadOption.OverwriteChanges
        cb = New OleDbCommandBuilder
        cb.DataAdapter = da

        Dim i As Integer
        Dim sql As String

        ' Source and target column names match, so values are copied one to one in the same order.
        strSQL = "SELECT range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total FROM ms_soft"
        rs = Get_DataSource(strSQL)
        cn.Close()
        Dim objWriter2 As New System.IO.StreamWriter("d:\test.txt", False)

        For i = 0 To rs.Rows.Count - 1
            ' Same escaping as ms_range: raw range_id, then seven measures with commas turned into
            ' dots.
            sql = "strSQL = ""INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (" & rs.Rows(i)("range_id").ToString & ", " & Replace(To_Decimal(rs.Rows(i)("mg")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("min_slng")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("max_slng")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("min_sugar")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("max_sugar")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("min_solid_total")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("max_solid_total")).ToString, ",", ".") & ")"""
            objWriter2.WriteLine(sql)
            objWriter2.WriteLine("Execute_Non_Query(strSQL)")
            objWriter2.WriteLine("")
        Next
        objWriter2.Close()
        MsgBox("finish")
    End Sub


    ''' <summary>
    ''' Reads ms_ingredient from smart_pro.mdb, the same file that feeds both recipe routines.
    ''' </summary>
    Public Sub Help_Import()
        cn = New OleDbConnection
        strConnect = "provider=microsoft.jet.oledb.4.0; data source=" & Application.StartupPath & "\smart_pro.mdb;Jet OLEDB:Database Password=''"

        cn.ConnectionString = strConnect
        cn.Open()
        cmd = New OleDbCommand
        cmd.Connection = cn

        da = New OleDbDataAdapter
        da.AcceptChangesDuringUpdate = True
        da.FillLoadOption = LoadOption.OverwriteChanges
        cb = New OleDbCommandBuilder
        cb.DataAdapter = da

        Dim i As Integer
        Dim sql As String

        ' ingredient_id is selected but not written; kjoule, notice, last_update, user_code and
        ' last_user are also replaced below by computed or constant values.
        strSQL = "SELECT ingredient_id, ingredient_name, group_id, sugar, fat, slng, fat_from_milk, other_solid, humidity, solid_total, point_of_sweet, pac, specific_volume, unit_cost, lactose, protein, mineral_salt, alcohol, fibre, cholesterol, calorie, kjoule, fdr_pod, notice, last_update, user_code, last_user FROM ms_ingredient"
        rs = Get_DataSource(strSQL)
        cn.Close()
        Dim objWriter2 As New System.IO.StreamWriter("d:\test.txt", False)

        For i = 0 To rs.Rows.Count - 1
            ' kjoule is recomputed as calorie times 4.2 rather than copied, so 250 calories give
            ' 1050, and the product is dot-fixed like the others. notice, user_code and last_user
            ' become empty strings and last_update becomes the sLast_Update expression.
            sql = "strSQL = ""INSERT INTO ms_ingredient (ingredient_name, group_id, sugar, fat, slng, fat_from_milk, other_solid, humidity, solid_total, point_of_sweet, pac, specific_volume, unit_cost, lactose, protein, mineral_salt, alcohol, fibre, cholesterol, calorie, kjoule, fdr_pod, notice, last_update, user_code, last_user) VALUES ('" & Replace(Replace(rs.Rows(i)("ingredient_name").ToString, """", """"""), "'", "''") & "', " & rs.Rows(i)("group_id").ToString & ", " & Replace(To_Decimal(rs.Rows(i)("sugar")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("fat")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("slng")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("fat_from_milk")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("other_solid")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("humidity")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("solid_total")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("point_of_sweet")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("pac")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("specific_volume")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("unit_cost")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("lactose")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("protein")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("mineral_salt")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("alcohol")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("fibre")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("cholesterol")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("calorie")).ToString, ",", ".") & ", " & Replace((To_Decimal(rs.Rows(i)("calorie")) * 4.2).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("fdr_pod")).ToString, ",", ".") & ", '', " & sLast_Update & ",'','')"""
            objWriter2.WriteLine(sql)
            objWriter2.WriteLine("Execute_Non_Query(strSQL)")
            objWriter2.WriteLine("")
        Next
        objWriter2.Close()
        MsgBox("finish")
    End Sub

    Public Sub Help_Import_tr_recipe_h()
        cn = New OleDbConnection
        strConnect = "provider=microsoft.jet.oledb.4.0; data source=" & Application.StartupPath & "\smart_pro.mdb;Jet OLEDB:Database Password=''"

        cn.ConnectionString = strConnect
        cn.Open()
        cmd = New OleDbCommand
        cmd.Connection = cn

        da = New OleDbDataAdapter
        da.AcceptChangesDuringUpdate = True
        da.FillLoadOption = LoadOption.OverwriteChanges
        cb = New OleDbCommandBuilder
        cb.DataAdapter = da

        Dim i As Integer
        Dim sql As String

        ' total_fdr_pod and total_cost are selected as the constant 0, so every generated header
        ' row carries zero for both; the header's own key is not selected.
        strSQL = "SELECT recipe_name, recipe_group_id, total_qty, total_sugar, total_fat, total_slng, total_other_solid, total_solid_total, total_pac, 0 as total_fdr_pod, 0 as total_cost, notice, last_update, user_code, last_user FROM tr_recipe_h"
        rs = Get_DataSource(strSQL)
        cn.Close()

        ' Writes to test2.txt, so header and detail exports overwrite each other but not the
        ' test.txt exports.
        Dim objWriter2 As New System.IO.StreamWriter("d:\test2.txt", False)
        For i = 0 To rs.Rows.Count - 1
            ' recipe_name gets quote doubling but not the Chr(160) replacement used for additives;
            ' recipe_group_id is written unquoted as raw text.
            sql = "strSQL = ""INSERT INTO tr_recipe_h (recipe_name, recipe_group_id, total_qty, total_sugar, total_fat, total_slng, total_other_solid, total_solid_total, total_pac, total_fdr_pod, total_cost, notice, last_update, user_code, last_user) VALUES ('" & Replace(Replace(rs.Rows(i)("recipe_name").ToString, """", """"""), "'", "''") & "', " & rs.Rows(i)("recipe_group_id").ToString & ", " & Replace(To_Decimal(rs.Rows(i)("total_qty")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("total_sugar")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("total_fat")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("total_slng")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("total_other_solid")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("total_solid_total")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("total_pac")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("total_fdr_pod")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("total_cost")).ToString, ",", ".") & ", '', " & sLast_Update & ",'','')"""
            objWriter2.WriteLine(sql)
            objWriter2.WriteLine("Execute_Non_Query(strSQL)")
            objWriter2.WriteLine("")
        Next

        objWriter2.Close()
        MsgBox("finish")
    End Sub


    Public Sub Help_Import_tr_recipe_d()
        cn = New OleDbConnection
        strConnect = "provider=microsoft.jet.oledb.4.0; data source=" & Application.StartupPath & "\smart_pro.mdb;Jet OLEDB:Database Password=''"

        cn.ConnectionString = strConnect
        cn.Open()
        cmd = New OleDbCommand
        cmd.Connection = cn

        da = New OleDbDataAdapter
        da.AcceptChangesDuringUpdate = True
        da.FillLoadOption = LoadOption.OverwriteChanges
        cb = New OleDbCommandBuilder
        cb.DataAdapter = da

        Dim i As Integer
        Dim sql As String

        ' recipe_id, sequence and ingredient_id are copied as the source's key values rather than
        ' looked up.
        strSQL = "SELECT recipe_id, sequence, ingredient_id, qty, sugar, fat, slng, other_solid, solid_total, pac, unit_cost FROM tr_recipe_d"
        rs = Get_DataSource(strSQL)
        cn.Close()

        Dim objWriter2 As New System.IO.StreamWriter("d:\test2.txt", False)
        For i = 0 To rs.Rows.Count - 1
            ' The three keys are written as raw text; the eight measures follow the comma-to-dot
            ' rule.
            sql = "strSQL = ""INSERT INTO tr_recipe_d (recipe_id, sequence, ingredient_id, qty, sugar, fat, slng, other_solid, solid_total, pac, unit_cost) VALUES (" & rs.Rows(i)("recipe_id").ToString & ", " & rs.Rows(i)("sequence").ToString & ", " & rs.Rows(i)("ingredient_id").ToString & ", " & Replace(To_Decimal(rs.Rows(i)("qty")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("sugar")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("fat")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("slng")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("other_solid")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("solid_total")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("pac")).ToString, ",", ".") & ", " & Replace(To_Decimal(rs.Rows(i)("unit_cost")).ToString, ",", ".") & ")"""
            objWriter2.WriteLine(sql)
            objWriter2.WriteLine("Execute_Non_Query(strSQL)")
            objWriter2.WriteLine("")
        Next

        ' Closing flushes the buffered lines to disk; an exception inside the loop skips this and
        ' leaves the file partly written.
        objWriter2.Close()
        MsgBox("finish")
    End Sub
End Module

' Builds one connection string from the folder, file name and password, creates an empty SQL
' Server Compact file when none exists, and then opens the shared connection and prepares the
' command, adapter and builder. For a new file only, it then creates every table and seeds them,
' in that order, so the schema exists before any row is written. An existing file is opened as it
' is, with no check of its tables. The public fields stay set for the rest of the program's run.
Imports System.Data.SqlServerCe

''' <summary>
''' The one shared connection, command, adapter and command builder that mGeneral works through.
''' Open_Database opens the file named by sDBPath and sDB; a file that does not exist yet is
''' created with the schema and seeded by Initialize_Tables.
''' </summary>
Module Create_Data
    Public cn As SqlCeConnection
    Public cmd As SqlCeCommand
    Public da As SqlCeDataAdapter
    Public cb As SqlCeCommandBuilder
    ''' <summary>
    ''' Nothing in this module assigns the transaction.
    ''' </summary>
    Public tr As SqlCeTransaction

    Public Sub Open_Database()
        Dim sFile As String = IO.Path.Combine(sDBPath, sDB)
        ' This must be read before CreateDatabase makes the file. Checked afterwards, it would
        ' always be False and the tables would never be built.
        Dim bNew As Boolean = Not IO.File.Exists(sFile)
        ' The same string serves both the engine that creates the file and the connection that
        ' opens it.
        strConnect = "Data Source=" & sFile & ";Password=" & sDB_Password

        If bNew Then
            Dim en As New SqlCeEngine(strConnect)
            ' CreateDatabase throws if the file already exists, which is why it runs only under
            ' bNew.
            en.CreateDatabase()
        End If

        cn = New SqlCeConnection
        cn.ConnectionString = strConnect
        cn.Open()
        cmd = New SqlCeCommand
        cmd.Connection = cn

        da = New SqlCeDataAdapter
        ' After a successful Update, the saved rows are marked unchanged, so the next Update does
        ' not send them again.
        da.AcceptChangesDuringUpdate = True
        ' A Fill over rows already loaded replaces both their current and original values with the
        ' database's.
        da.FillLoadOption = LoadOption.OverwriteChanges
        cb = New SqlCeCommandBuilder
        ' The builder generates insert, update and delete commands from the adapter's select. That
        ' needs a primary key in the selected table, and every table created below declares one.
        cb.DataAdapter = da

        If bNew Then
            Create_Tables()
            Initialize_Tables()
        End If
    End Sub

    ''' <summary>
    ''' Each statement is a separate plain CREATE TABLE, so this may run only against a file that
    ''' has no tables yet. The caller ensures that through bNew.
    ''' </summary>
    Private Sub Create_Tables()
        Execute_Non_Query("CREATE TABLE ms_user (user_id int IDENTITY(1,1) PRIMARY KEY, user_code nvarchar(50), sandi nvarchar(50), admin bit DEFAULT 0)")
        Execute_Non_Query("CREATE TABLE ms_module (module_id int PRIMARY KEY, module_name nvarchar(100), has_access nvarchar(20))")
        ' The composite key allows one access row per user and module.
        Execute_Non_Query("CREATE TABLE tr_access (user_id int, module_id int, badd bit, bedit bit, bdelete bit, PRIMARY KEY (user_id, module_id))")
        Execute_Non_Query("CREATE TABLE ms_setting (setting_id int PRIMARY KEY, page_size int DEFAULT 500, security_active bit DEFAULT 0, company_name nvarchar(100) DEFAULT '', logo image DEFAULT '')")
        Execute_Non_Query("CREATE TABLE ms_group (group_id int PRIMARY KEY, group_code nvarchar(10), group_name nvarchar(100))")
        Execute_Non_Query("CREATE TABLE ms_range (range_id int PRIMARY KEY, mg numeric(18,2), min_slng numeric(18,2), max_slng numeric(18,2), min_sugar numeric(18,2), max_sugar numeric(18,2), min_solid_total numeric(18,2), max_solid_total numeric(18,2))")
        Execute_Non_Query("CREATE TABLE ms_range_soft (range_id int PRIMARY KEY, mg numeric(18,2), min_slng numeric(18,2), max_slng numeric(18,2), min_sugar numeric(18,2), max_sugar numeric(18,2), min_solid_total numeric(18,2), max_solid_total numeric(18,2))")
        Execute_Non_Query("CREATE TABLE ms_range2 (range2_id int PRIMARY KEY, min_pac numeric(18,2), max_pac numeric(18,2), min_fat numeric(18,2), max_fat numeric(18,2), min_solid_total numeric(18,2), max_solid_total numeric(18,2), min_sugar_total numeric(18,2), max_sugar_total numeric(18,2))")
        ' Unlike ms_range2, the soft variant has no solid or sugar limits.
        Execute_Non_Query("CREATE TABLE ms_range_soft2 (range2_id int PRIMARY KEY, min_pac numeric(18,2), max_pac numeric(18,2), min_fat numeric(18,2), max_fat numeric(18,2))")
        Execute_Non_Query("CREATE TABLE ms_additive (additive_id int IDENTITY(1,1) PRIMARY KEY, additive_code nvarchar(50), additive_name nvarchar(200), additive_category nvarchar(10), additive_group nvarchar(100), animal bit, warning nvarchar(200), description nvarchar(500))")
        ' Every nutrient column defaults to 0 with four decimals, so an ingredient saved without a
        ' value counts as zero in totals.
        Execute_Non_Query("CREATE TABLE ms_ingredient (ingredient_id int IDENTITY(1,1) PRIMARY KEY, ingredient_code nvarchar(50), ingredient_name nvarchar(100), group_id int, " &
                          "sugar numeric(18,4) DEFAULT 0, fat numeric(18,4) DEFAULT 0, slng numeric(18,4) DEFAULT 0, fat_from_milk numeric(18,4) DEFAULT 0, other_solid numeric(18,4) DEFAULT 0, " &
                          "humidity numeric(18,4) DEFAULT 0, solid_total numeric(18,4) DEFAULT 0, point_of_sweet numeric(18,4) DEFAULT 0, pac numeric(18,4) DEFAULT 0, specific_volume numeric(18,4) DEFAULT 0, " &
                          "unit_cost numeric(18,4) DEFAULT 0, lactose numeric(18,4) DEFAULT 0, protein numeric(18,4) DEFAULT 0, mineral_salt numeric(18,4) DEFAULT 0, alcohol numeric(18,4) DEFAULT 0, " &
                          "fibre numeric(18,4) DEFAULT 0, cholesterol numeric(18,4) DEFAULT 0, calorie numeric(18,4) DEFAULT 0, kjoule numeric(18,4) DEFAULT 0, fdr_pod numeric(18,4) DEFAULT 0, " &
                          "notice nvarchar(500), last_update datetime, user_code nvarchar(50), last_user nvarchar(50))")
        ' The two passes give four tables of the same shape: tr_recipe_h, tr_recipe_d,
        ' tr_recipe_soft_h and tr_recipe_soft_d.
        For Each sSuffix As String In {"", "_soft"}
            Execute_Non_Query("CREATE TABLE tr_recipe" & sSuffix & "_h (recipe_id int IDENTITY(1,1) PRIMARY KEY, recipe_name nvarchar(100), recipe_group_id int DEFAULT 0, " &
                              "total_qty numeric(18,4) DEFAULT 0, total_sugar numeric(18,4) DEFAULT 0, total_fat numeric(18,4) DEFAULT 0, total_slng numeric(18,4) DEFAULT 0, " &
                              "total_other_solid numeric(18,4) DEFAULT 0, total_solid_total numeric(18,4) DEFAULT 0, total_pac numeric(18,4) DEFAULT 0, total_fdr_pod numeric(18,4) DEFAULT 0, " &
                              "total_cost numeric(18,4) DEFAULT 0, recalculate numeric(18,4) DEFAULT 0, notice nvarchar(500), last_update datetime, user_code nvarchar(50), last_user nvarchar(50))")
            ' Lines are keyed by recipe and sequence, and no foreign key ties them to the header.
            ' Deleting a header therefore leaves its lines in place.
            Execute_Non_Query("CREATE TABLE tr_recipe" & sSuffix & "_d (recipe_id int, sequence int, ingredient_id int, qty numeric(18,4) DEFAULT 0, " &
                              "sugar numeric(18,4), fat numeric(18,4), slng numeric(18,4), other_solid numeric(18,4), solid_total numeric(18,4), pac numeric(18,4), unit_cost numeric(18,4), " &
                              "PRIMARY KEY (recipe_id, sequence))")
        Next
    End Sub

End Module

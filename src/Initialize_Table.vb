' Fills a newly created database with its starting rows: one user, eleven modules with access flag
' strings, one setting row, eight groups, four tables of min and max bounds, and a small set of
' ingredients. Initialize_Tables is the public entry point. It runs each insert in turn by writing
' the statement into the shared strSQL and passing it to Execute_Non_Query, then calls the
' additive, ingredient and recipe seeders in that order. Initialize_ms_ingredient writes to the
' same strSQL, so these steps must run one after another and not overlap. Every key is a literal,
' so a second run against the same tables would try to insert the same ids again.
Partial Module Initialize_Table

    ''' <summary>
    ''' Seeds a newly created database in one pass: the user, modules, the setting row, groups, the
    ''' four range tables, then additives, ingredients and recipes. Every key is written as a fixed
    ''' literal rather than generated, so the inserted ids are known in advance and the tables are
    ''' expected to start empty.
    ''' </summary>
    Public Sub Initialize_Tables()
        'create user
        strSQL = "INSERT INTO ms_user (user_code, sandi, admin) VALUES ('admin','123',1)"
        ' Each statement is built in strSQL and sent on its own through Execute_Non_Query. This
        ' method opens no transaction around the inserts, so every insert stands by itself.
        Execute_Non_Query(strSQL)

        'create module
        strSQL = "INSERT INTO ms_module (module_id, module_name, has_access) VALUES (1, 'Impostazioni', '0,0,0,0,0')"
        ' Every has_access value in this method is a string of five comma-separated flags, each 0
        ' or 1. A new module row should keep exactly five entries so it lines up with the others.
        Execute_Non_Query(strSQL)

        ' Module 2 is the only row here with mixed flags, '1,1,1,0,0'. Every other module has all
        ' five flags at 0 or all five at 1.
        strSQL = "INSERT INTO ms_module (module_id, module_name, has_access) VALUES (2, 'Utenti and Access Authority', '1,1,1,0,0')"
        Execute_Non_Query(strSQL)

        ' Module ids run from 1 to 11 with no gaps, so the next module added here takes id 12.
        strSQL = "INSERT INTO ms_module (module_id, module_name, has_access) VALUES (3, 'Compatta', '0,0,0,0,0')"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_module (module_id, module_name, has_access) VALUES (4, 'Backup', '0,0,0,0,0')"
        Execute_Non_Query(strSQL)

        ' Module names are plain literals with no apostrophe. A name that contains one must double
        ' it, as the ingredient insert for id 127 does; otherwise the literal ends early and the
        ' statement fails.
        strSQL = "INSERT INTO ms_module (module_id, module_name, has_access) VALUES (5, 'Ripristino', '0,0,0,0,0')"
        Execute_Non_Query(strSQL)

        ' The space before the closing parenthesis is only whitespace inside the SQL text and
        ' changes nothing in the row.
        strSQL = "INSERT INTO ms_module (module_id, module_name, has_access) VALUES (6, 'Ingredienti','1,1,1,1,1' )"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_module (module_id, module_name, has_access) VALUES (7, 'Valori di Bilanciamento', '0,0,0,0,0')"
        Execute_Non_Query(strSQL)

        ' Modules 6, 8 and 10 are the only rows with every flag set to 1.
        strSQL = "INSERT INTO ms_module (module_id, module_name, has_access) VALUES (8, 'Ricette', '1,1,1,1,1')"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_module (module_id, module_name, has_access) VALUES (9, 'Additivi U.E', '0,0,0,0,0')"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_module (module_id, module_name, has_access) VALUES (10, 'Ricette Soft', '1,1,1,1,1')"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_module (module_id, module_name, has_access) VALUES (11, 'Valori Soft Ice', '0,0,0,0,0')"
        Execute_Non_Query(strSQL)

        'create setting
        strSQL = "INSERT INTO ms_setting (setting_id) VALUES (1)"
        ' Only setting_id 1 is written here, and every other ms_setting column is left for the
        ' table itself to fill.
        Execute_Non_Query(strSQL)

        ' Group 0 is the 'All' entry, listed ahead of the real groups 1 to 7. Because ids are
        ' given explicitly, a new group needs the next free id, 8 or above.
        strSQL = "INSERT INTO ms_group (group_id, group_code, group_name) VALUES (0, '', 'All')"
        Execute_Non_Query(strSQL)

        ' Each group_code is a short letter tag (A, C, E, G, L, PF, PC), and each one is used by
        ' only one group.
        strSQL = "INSERT INTO ms_group (group_id, group_code, group_name) VALUES (1, 'A', 'Zuccheri e Derivati')"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_group (group_id, group_code, group_name) VALUES (2, 'C', 'Cacao, Cioccolato, Caffè e Malto')"
        ' Ingredients 174 and 801, seeded below, are filed under group 2.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_group (group_id, group_code, group_name) VALUES (3, 'E', 'Basi, Stabilizzanti e Aromi')"
        ' Ingredient 391 is the only seeded ingredient in group 3.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_group (group_id, group_code, group_name) VALUES (4, 'G', 'Acqua e Bevande')"
        ' No seeded ingredient uses group 4, 6 or 7, so these groups start empty.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_group (group_id, group_code, group_name) VALUES (5, 'L', 'Latte, Uova, Grassi e Derivati')"
        ' Group 5 holds more seeded ingredients than any other group: ids 3, 127, 129, 138, 405
        ' and 812.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_group (group_id, group_code, group_name) VALUES (6, 'PF', 'Frutta, Succhi, Polpe e Paste Concentrate')"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_group (group_id, group_code, group_name) VALUES (7, 'PC', 'Paste Grasse Classiche')"
        Execute_Non_Query(strSQL)

        'create range
        'Range START Soft Cream
        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (1, 1.5, 11.1, 12.9, 19.1, 20.9, 31.95, 35.05)"
        ' There is one row per mg step of 0.5, from 1.5 at range_id 1 up to 20 at range_id 38, so
        ' range_id = (mg - 1.5) / 0.5 + 1. For example, mg 4 gives (4 - 1.5) / 0.5 + 1 = 6, as
        ' inserted below. Each row gives a min and max for slng, sugar and total solids, and each
        ' min stays below its max. A new row must keep this mg-to-id step or the numbering falls
        ' out of line.
        Execute_Non_Query(strSQL)

        ' In this table min_slng, min_sugar and max_sugar never rise as mg rises. For example,
        ' sugar runs from 19.1 to 20.9 at mg 1.5 down to 15.2 to 16.8 at mg 20. Keep that order
        ' when editing a row so neighbouring fat levels stay consistent.
        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (2, 2, 10.6, 12.4, 19.1, 20.9, 31.95, 35.05)"
        ' Tracing the id rule: mg 2 gives (2 - 1.5) / 0.5 + 1 = 2, which is the id written here.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (3, 2.5, 10.6, 12.4, 18.6, 20.8, 31.95, 35.05)"
        ' mg 2.5 keeps the slng band of mg 2 (10.6 to 12.4) but lowers both sugar bounds, to 18.6
        ' and 20.8.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (4, 3, 10.5, 12.15, 18.1, 19.9, 31.95, 35.05)"
        ' Rows 1 to 4 share the total-solids band 31.95 to 35.05. Row 5 below is the first to move
        ' it, to 32.45 to 35.56.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (5, 3.5, 10.5, 12.15, 18.1, 19.9, 32.45, 35.56)"
        ' Here the total-solids spread is 35.56 - 32.45 = 3.11, against 3.1 in rows 1 to 4.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (6, 4, 10.5, 12.15, 17.6, 19.4, 32.45, 35.56)"
        ' Neighbouring rows often repeat a band, as sugar 17.6 to 19.4 does for ids 6 to 9. Each
        ' mg step still gets its own row, so the rule of one row per 0.5 step holds.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (7, 4.5, 10.35, 11.65, 17.6, 19.4, 32.45, 35.56)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (8, 5, 10.35, 11.65, 17.6, 19.4, 32.45, 35.56)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (9, 5.5, 10.35, 11.65, 17.6, 19.4, 32.94, 36.06)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (10, 6, 10.35, 11.65, 17.15, 18.7, 33.64, 36.36)"
        ' From id 10 the sugar band is 17.15 to 18.7, a spread of 1.55. That is narrower than the
        ' 1.8 of ids 6 to 9.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (11, 6.5, 10.35, 11.65, 17.15, 18.7, 33.99, 37.01)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (12, 7, 10.35, 11.65, 17.15, 18.7, 34.5, 37.51)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (13, 7.5, 10.35, 11.65, 17.15, 18.7, 34.99, 38.01)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (14, 8, 10.3, 11.6, 16.7, 18.3, 34.99, 38.01)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (15, 8.5, 9.9, 11.1, 16.7, 18.3, 34.99, 38.01)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (16, 9, 9.9, 11.1, 16.2, 17.8, 34.99, 38.01)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (17, 9.5, 9.9, 11.1, 16.2, 17.8, 35.69, 38.51)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (18, 10, 9.9, 11.1, 16.2, 17.8, 35.59, 38.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (19, 10.5, 9.4, 10.6, 16.2, 17.8, 35.59, 38.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (20, 11, 9.4, 10.6, 16, 17.6, 35.59, 38.41)"
        ' A second trace of the id rule: mg 11 gives (11 - 1.5) / 0.5 + 1 = 20.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (21, 11.5, 9.4, 10.6, 16, 17.6, 35.59, 38.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (22, 12, 9.4, 10.6, 16, 17.6, 36.59, 39.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (23, 12.5, 9.4, 10.6, 15.8, 17.4, 37.09, 39.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (24, 13, 9.4, 10.6, 15.8, 17.4, 37.09, 39.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (25, 13.5, 9.4, 10.6, 15.8, 17.4, 37.59, 40.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (26, 14, 9.4, 10.6, 15.8, 17.4, 37.59, 40.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (27, 14.5, 9.4, 10.6, 15.8, 17.4, 38.09, 40.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (28, 15, 9.15, 10.45, 15.6, 17.2, 38.09, 40.91)"
        ' At mg 15 the slng band drops to 9.15 to 10.45 and stays there through mg 17, ids 28 to
        ' 32.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (29, 15.5, 9.15, 10.45, 15.5, 17.2, 38.59, 41.41)"
        ' Between ids 28 and 29 only min_sugar moves, from 15.6 to 15.5, while max_sugar stays at
        ' 17.2. A band can therefore widen from one step to the next.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (30, 16, 9.15, 10.45, 15.5, 17.2, 39.09, 41.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (31, 16.5, 9.15, 10.45, 15.5, 17.2, 39.59, 42.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (32, 17, 9.15, 10.45, 15.4, 17, 40.09, 42.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (33, 17.5, 8.95, 10.25, 15.35, 17, 40.59, 43.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (34, 18, 8.95, 10.25, 15.2, 16.8, 41.09, 43.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (35, 18.5, 8.95, 10.25, 15.2, 16.8, 41.59, 44.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (36, 19, 8.65, 9.95, 15.2, 16.8, 42.09, 44.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (37, 19.5, 8.65, 9.95, 15.2, 16.8, 42.59, 45.41)"
        Execute_Non_Query(strSQL)

        ' At mg 20 the slng band is 8.6 to 9.6, a spread of 1.0, against 12.9 - 11.1 = 1.8 at mg
        ' 1.5.
        strSQL = "INSERT INTO ms_range (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (38, 20, 8.6, 9.6, 15.2, 16.8, 43.69, 46.31)"
        ' mg 20 is the top of this table, and no row here covers a higher mg.
        Execute_Non_Query(strSQL)

        'Range End Soft Cream
        'ms_range2 Soft Cream
        strSQL = "INSERT INTO ms_range2 (  range2_id, min_pac, max_pac, min_fat, max_fat, min_solid_total, max_solid_total, min_sugar_total, max_sugar_total) VALUES (1, 26, 31, 3, 10, 25, 38, 16, 22)"
        ' This single row holds overall soft cream bounds that do not depend on mg: pac 26 to 31,
        ' fat 3 to 10, total solids 25 to 38 and total sugar 16 to 22. The VALUES list binds to
        ' the column list by position, so both lists must keep the same order when a column is
        ' added.
        Execute_Non_Query(strSQL)

        'Range START Soft Ice
        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (0, 1.5, 11.6, 13.9, 16.1, 17.9, 31.95, 33.05)"
        ' Unlike ms_range, this table numbers its rows from 0, so here range_id = (mg - 1.5) /
        ' 0.5. For example, mg 3 is id 3 here but id 4 in ms_range. Match the two tables on mg,
        ' not on range_id, to pair the same fat level. The total-solids bands here are narrower:
        ' at mg 1.5 the spread is 33.05 - 31.95 = 1.1, against 35.05 - 31.95 = 3.1 in ms_range.
        ' The sugar bounds also sit lower for the same mg.
        Execute_Non_Query(strSQL)

        ' With this table's zero-based rule, mg 2 gives (2 - 1.5) / 0.5 = 1. Its sugar band, 16.1
        ' to 17.9, sits exactly 3 below the 19.1 to 20.9 of mg 2 in ms_range.
        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (1, 2, 11.1, 13.4, 16.1, 17.9, 31.95, 33.05)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (2, 2.5, 11.1, 13.4, 15.6, 17.8, 31.95, 33.05)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (3, 3, 11, 13.15, 15.1, 16.9, 31.95, 33.05)"
        ' At mg 3 the slng band is 11 to 13.15. Compared with the ms_range row for mg 3 (10.5 to
        ' 12.15), the minimum is 0.5 higher and the maximum 1.0 higher.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (4, 3.5, 11, 13.15, 15.1, 16.9, 32.45, 33.56)"
        ' The total-solids minimum matches ms_range at the same mg, here 32.45 for mg 3.5. Only
        ' the maximum differs: 33.56 here against 35.56 there.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (5, 4, 11, 13.15, 14.6, 16.4, 32.45, 33.56)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (6, 4.5, 10.85, 12.65, 14.6, 16.4, 32.45, 33.56)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (7, 5, 10.85, 12.65, 14.6, 16.4, 32.45, 33.56)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (8, 5.5, 10.85, 12.65, 14.6, 16.4, 32.94, 34.06)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (9, 6, 10.85, 12.65, 14.15, 15.7, 33.64, 34.36)"
        ' At mg 6 the total-solids band is 33.64 to 34.36, a spread of 0.72. For mg 6 in ms_range
        ' (33.64 to 36.36) the spread is 2.72.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (10, 6.5, 10.85, 12.65, 14.15, 15.7, 33.99, 35.01)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (11, 7, 10.85, 12.65, 14.15, 15.7, 34.5, 35.51)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (12, 7.5, 10.85, 12.65, 14.15, 15.7, 34.99, 36.01)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (13, 8, 10.8, 12.6, 13.7, 15.3, 34.99, 36.01)"
        ' mg 8 is id 13 here, from (8 - 1.5) / 0.5 = 13, while ms_range stores mg 8 as id 14.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (14, 8.5, 10.4, 12.1, 13.7, 15.3, 34.99, 36.01)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (15, 9, 10.4, 12.1, 13.2, 14.8, 34.99, 36.01)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (16, 9.5, 10.4, 12.1, 13.2, 14.8, 35.69, 36.51)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (17, 10, 10.4, 12.1, 13.2, 14.8, 35.59, 36.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (18, 10.5, 9.9, 11.6, 13.2, 14.8, 35.59, 36.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (19, 11, 9.9, 11.6, 13, 14.6, 35.59, 36.41)"
        ' At mg 11 the sugar band, 13 to 14.6, again sits 3 below the 16 to 17.6 of ms_range.
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (20, 11.5, 9.9, 11.6, 13, 14.6, 35.59, 36.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (21, 12, 9.9, 11.6, 13, 14.6, 36.59, 37.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (22, 12.5, 9.9, 11.6, 12.8, 14.4, 37.09, 37.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (23, 13, 9.9, 11.6, 12.8, 14.4, 37.09, 37.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (24, 13.5, 9.9, 11.6, 12.8, 14.4, 37.59, 38.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (25, 14, 9.9, 11.6, 12.8, 14.4, 37.59, 38.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (26, 14.5, 9.9, 11.6, 12.8, 14.4, 38.09, 38.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (27, 15, 9.65, 11.45, 12.6, 14.2, 38.09, 38.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (28, 15.5, 9.65, 11.45, 12.5, 14.2, 38.59, 39.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (29, 16, 9.65, 11.45, 12.5, 14.2, 39.09, 39.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (30, 16.5, 9.65, 11.45, 12.5, 14.2, 39.59, 40.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (31, 17, 9.65, 11.45, 12.4, 14, 40.09, 40.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (32, 17.5, 9.45, 11.25, 12.35, 14, 40.59, 41.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (33, 18, 9.45, 11.25, 12.2, 13.8, 41.09, 41.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (34, 18.5, 9.45, 11.25, 12.2, 13.8, 41.59, 42.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (35, 19, 9.15, 10.95, 12.2, 13.8, 42.09, 42.91)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (36, 19.5, 9.15, 10.95, 12.2, 13.8, 42.59, 43.41)"
        Execute_Non_Query(strSQL)

        strSQL = "INSERT INTO ms_range_soft (range_id, mg, min_slng, max_slng, min_sugar, max_sugar, min_solid_total, max_solid_total) VALUES (37, 20, 9.1, 10.6, 12.2, 13.8, 43.69, 44.31)"
        ' The last soft ice row is id 37 for mg 20, one less than the 38 in ms_range because of
        ' the zero start. Both tables still cover mg 1.5 to 20 in 38 rows.
        Execute_Non_Query(strSQL)

        'Range End Soft Ice

        'RANGE SECOND PACK SOFT 
        strSQL = "INSERT INTO ms_range_soft2 (range2_id, min_pac, max_pac, min_fat, max_fat) VALUES (1, 12, 25, 1, 10)"
        ' This is the soft ice counterpart of ms_range2, with a single row. It bounds only pac (12
        ' to 25) and fat (1 to 10) and carries no solids or sugar limits.
        Execute_Non_Query(strSQL)
        'End of RANGE SECOND PACK SOFT

        Call Initialize_ms_additive()
        ' Initialize_ms_ingredient writes rows with group_id 1, 2, 3 and 5, all of which the group
        ' inserts above have already created.
        Call Initialize_ms_ingredient()
        ' Recipes are seeded last, once the group and ingredient rows are in the tables.
        Call Initialize_tr_recipe()

    End Sub

    ''' <summary>
    ''' Seeds the ingredients that the sample recipes name, with their fixed ids. Composition is per
    ''' 100 of ingredient: sugar, fat, slng, fat_from_milk and other_solid add up to solid_total, the
    ''' rest is humidity; unit_cost is per kg.
    ''' </summary>
    Private Sub Initialize_ms_ingredient()
        ' Every ingredient insert repeats the same 17-column list, and its VALUES must give 17
        ' items in that order. CONVERT(DATETIME, ..., 102) is SQL Server syntax, so these
        ' statements expect that dialect; the style code 102 sets the format used to read the date
        ' text. Worked check for Destrosio: sugar 92 with every other part at 0 gives solid_total
        ' 92, and 100 - 92 = 8 humidity.
        strSQL = "INSERT INTO ms_ingredient (ingredient_id, ingredient_name, group_id, sugar, fat, slng, fat_from_milk, other_solid, solid_total, humidity, pac, fdr_pod, unit_cost, notice, last_update, user_code, last_user)" _
              & " VALUES (1, 'Destrosio', 1, 92, 0, 0, 0, 0, 92, 8, 175, 65, 1.80, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102), '', '')"
        ' The text columns notice, user_code and last_user are written as empty strings rather
        ' than NULL in every ingredient row.
        Execute_Non_Query(strSQL)
        ' Glucosio: sugar 95 gives solid_total 95 and humidity 5.
        strSQL = "INSERT INTO ms_ingredient (ingredient_id, ingredient_name, group_id, sugar, fat, slng, fat_from_milk, other_solid, solid_total, humidity, pac, fdr_pod, unit_cost, notice, last_update, user_code, last_user)" _
              & " VALUES (2, 'Glucosio Atomizzato DE 38', 1, 95, 0, 0, 0, 0, 95, 5, 45, 23, 1.60, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102), '', '')"
        Execute_Non_Query(strSQL)
        ' Latte Intero: fat 3.6 + slng 8.9 = 12.5 solid_total, and 100 - 12.5 = 87.5 humidity.
        strSQL = "INSERT INTO ms_ingredient (ingredient_id, ingredient_name, group_id, sugar, fat, slng, fat_from_milk, other_solid, solid_total, humidity, pac, fdr_pod, unit_cost, notice, last_update, user_code, last_user)" _
              & " VALUES (3, 'Latte Intero', 5, 0, 3.6, 8.9, 0, 0, 12.5, 87.5, 4.8, 0.8, 1.10, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102), '', '')"
        Execute_Non_Query(strSQL)
        ' The ids jump from 3 to 127 and later run up to 818, so they are fixed codes rather than
        ' a running count, and a new ingredient must use an id not taken here. The apostrophe in
        ' d''Uovo is doubled, which is how an SQL literal holds a single quote; a lone quote would
        ' end the string early. Composition: fat 30 + other_solid 20 = 50, humidity 50.
        strSQL = "INSERT INTO ms_ingredient (ingredient_id, ingredient_name, group_id, sugar, fat, slng, fat_from_milk, other_solid, solid_total, humidity, pac, fdr_pod, unit_cost, notice, last_update, user_code, last_user)" _
              & " VALUES (127, 'Tuorlo d''Uovo', 5, 0, 30, 0, 0, 20, 50, 50, 0, 0, 6.00, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102), '', '')"
        Execute_Non_Query(strSQL)
        ' Panna 35%: fat 35 + slng 5.8 = 40.8 solid_total, humidity 59.2. The percent sign is
        ' plain text inside the literal.
        strSQL = "INSERT INTO ms_ingredient (ingredient_id, ingredient_name, group_id, sugar, fat, slng, fat_from_milk, other_solid, solid_total, humidity, pac, fdr_pod, unit_cost, notice, last_update, user_code, last_user)" _
              & " VALUES (129, 'Panna 35%', 5, 0, 35, 5.8, 0, 0, 40.8, 59.2, 3.1, 0.5, 4.00, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102), '', '')"
        Execute_Non_Query(strSQL)
        ' fat 26 + slng 70 = 96 solid_total, humidity 4.
        strSQL = "INSERT INTO ms_ingredient (ingredient_id, ingredient_name, group_id, sugar, fat, slng, fat_from_milk, other_solid, solid_total, humidity, pac, fdr_pod, unit_cost, notice, last_update, user_code, last_user)" _
              & " VALUES (138, 'Latte Intero in Polvere', 5, 0, 26, 70, 0, 0, 96, 4, 38, 6, 5.50, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102), '', '')"
        Execute_Non_Query(strSQL)
        ' fat 22 + other_solid 73 = 95 solid_total, humidity 5.
        strSQL = "INSERT INTO ms_ingredient (ingredient_id, ingredient_name, group_id, sugar, fat, slng, fat_from_milk, other_solid, solid_total, humidity, pac, fdr_pod, unit_cost, notice, last_update, user_code, last_user)" _
              & " VALUES (174, 'Cacao in Polvere 22-24', 2, 0, 22, 0, 0, 73, 95, 5, 0, 0, 9.00, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102), '', '')"
        Execute_Non_Query(strSQL)
        ' All of this ingredient is other_solid: solid_total 100 and humidity 0, with pac and
        ' fdr_pod both 0.
        strSQL = "INSERT INTO ms_ingredient (ingredient_id, ingredient_name, group_id, sugar, fat, slng, fat_from_milk, other_solid, solid_total, humidity, pac, fdr_pod, unit_cost, notice, last_update, user_code, last_user)" _
              & " VALUES (391, 'Neutro Stabilizzante', 3, 0, 0, 0, 0, 100, 100, 0, 0, 0, 15.00, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102), '', '')"
        Execute_Non_Query(strSQL)
        ' fat 1 + slng 92 = 93 solid_total, humidity 7.
        strSQL = "INSERT INTO ms_ingredient (ingredient_id, ingredient_name, group_id, sugar, fat, slng, fat_from_milk, other_solid, solid_total, humidity, pac, fdr_pod, unit_cost, notice, last_update, user_code, last_user)" _
              & " VALUES (405, 'Yogurt in Polvere', 5, 0, 1, 92, 0, 0, 93, 7, 48, 8, 7.00, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102), '', '')"
        Execute_Non_Query(strSQL)
        ' This is the only seeded ingredient with three non-zero parts: sugar 30 + fat 40 +
        ' other_solid 29 = 99, humidity 1.
        strSQL = "INSERT INTO ms_ingredient (ingredient_id, ingredient_name, group_id, sugar, fat, slng, fat_from_milk, other_solid, solid_total, humidity, pac, fdr_pod, unit_cost, notice, last_update, user_code, last_user)" _
              & " VALUES (801, 'Cioccolato Fondente 70%', 2, 30, 40, 0, 0, 29, 99, 1, 30, 30, 11.00, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102), '', '')"
        Execute_Non_Query(strSQL)
        ' fat 1 + slng 96 = 97 solid_total, humidity 3.
        strSQL = "INSERT INTO ms_ingredient (ingredient_id, ingredient_name, group_id, sugar, fat, slng, fat_from_milk, other_solid, solid_total, humidity, pac, fdr_pod, unit_cost, notice, last_update, user_code, last_user)" _
              & " VALUES (812, 'Latte Magro in Polvere', 5, 0, 1, 96, 0, 0, 97, 3, 52, 8, 3.50, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102), '', '')"
        Execute_Non_Query(strSQL)
        ' Saccarosio is all sugar: solid_total 100, humidity 0, and 100 in both pac and fdr_pod.
        strSQL = "INSERT INTO ms_ingredient (ingredient_id, ingredient_name, group_id, sugar, fat, slng, fat_from_milk, other_solid, solid_total, humidity, pac, fdr_pod, unit_cost, notice, last_update, user_code, last_user)" _
              & " VALUES (818, 'Saccarosio', 1, 100, 0, 0, 0, 0, 100, 0, 100, 100, 1.20, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102), '', '')"
        Execute_Non_Query(strSQL)
    End Sub

End Module

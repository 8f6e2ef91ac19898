' Seeds the recipe tables with fixed starting data: two standard recipes in tr_recipe_h with their
' ingredient lines in tr_recipe_d, then one soft recipe in tr_recipe_soft_h with its lines in
' tr_recipe_soft_d. Each statement is built in the module's shared strSQL string and run at once
' through Execute_Non_Query, before the next statement replaces the text. Headers are inserted
' before their detail rows. The detail rows name their recipe by a fixed recipe_id rather than by
' a looked-up key, so they depend on the order in which the headers are inserted.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Partial Module Initialize_Table

    Private Sub Initialize_tr_recipe()

        ' Each header's total_qty equals the sum of its detail qty values. For this first recipe,
        ' 1490 = 50+100+1000+100+20+220. Changing any line quantity below therefore means changing
        ' this total too.
        strSQL = "INSERT INTO tr_recipe_h (recipe_name, recipe_group_id, total_qty, recalculate, notice, last_update, user_code, last_user)" _
              & " VALUES ('Base Bianca', 0, 1490, 3000, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102),'','')"
        Execute_Non_Query(strSQL)
        ' This header is inserted second, which is why its lines below carry recipe_id 2. Its
        ' total is 4500 = 170+100+300+120+650+160+3000.
        strSQL = "INSERT INTO tr_recipe_h (recipe_name, recipe_group_id, total_qty, recalculate, notice, last_update, user_code, last_user)" _
              & " VALUES ('Cioccolato', 0, 4500, 5000, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102),'','')"
        Execute_Non_Query(strSQL)

        '-------------
        'tr_recipe_d ' Recipe Bianca e Cioccolato
        '-------------
        'recipe_id, sequence, ingredient_id, qty
        strSQL = "INSERT INTO tr_recipe_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (1, 0, 1, 50)"
        ' recipe_id 1 ties these rows to the first header above. Within each recipe, sequence runs
        ' upward from 0 and sets the line order.
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (1, 1, 2, 100)"
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (1, 2, 3, 1000)"
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (1, 3, 129, 100)"
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (1, 4, 812, 20)"
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (1, 5, 818, 220)"
        Execute_Non_Query(strSQL)

        ' Lines for the second header begin here, and their sequence restarts at 0.
        strSQL = "INSERT INTO tr_recipe_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (2, 0, 174, 170)"
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (2, 1, 801, 100)"
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (2, 2, 138, 300)"
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (2, 3, 812, 120)"
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (2, 4, 818, 650)"
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (2, 5, 127, 160)"
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (2, 6, 3, 3000)"
        Execute_Non_Query(strSQL)

        '---------------------------------------------------------------------------------
        'tr_recipe_soft_h - Yogurt Soft - Pastosità 10000
        '---------------------------------------------------------------------------------
        'recipe_name, recipe_group_id, total_qty, recalculate, notice, last_update, user_code, last_user

        strSQL = "INSERT INTO tr_recipe_soft_h (recipe_name, recipe_group_id, total_qty, recalculate, notice, last_update, user_code, last_user)" _
              & " VALUES ('Yogurt Soft', 0, 3890, 10000, '', CONVERT(DATETIME, '2009-09-23 00:00:00', 102),'','')"
        ' The soft header's total_qty of 3890 matches its five lines below: 3000+150+130+10+600.
        Execute_Non_Query(strSQL)

        '-----------------
        'tr_recipe_soft_d ' Yogurt Soft- PASTOSITA' 10000
        '-----------------
        'recipe_id, sequence, ingredient_id, qty
        strSQL = "INSERT INTO tr_recipe_soft_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (1, 0, 3, 3000)"
        ' recipe_id 1 here points at the first row of tr_recipe_soft_h, not tr_recipe_h. The soft
        ' tables keep their own numbering apart from the standard recipes above.
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_soft_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (1, 1, 1, 150)"
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_soft_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (1, 2, 405, 130)"
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_soft_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (1, 3, 391, 10)"
        Execute_Non_Query(strSQL)
        strSQL = "INSERT INTO tr_recipe_soft_d (recipe_id, sequence, ingredient_id, qty)" _
              & " VALUES (1, 4, 818, 600)"
        Execute_Non_Query(strSQL)

    End Sub

End Module

' Seeds the ms_additive table with a fixed list of food additives through one Private method,
' which only code inside the Initialize_Table module can call. For each row it assigns a complete
' INSERT text to the shared field mGeneral.strSQL and then passes that same field to
' mGeneral.Execute_Non_Query, so building one statement and running it strictly alternate. Every
' value is a literal inside the SQL text, so the quoting, spacing and exact characters stored are
' fixed here. Rows are written in ascending numeric order of their codes, and each row states its
' category letter explicitly rather than deriving it from the code.
Partial Module Initialize_Table

    ''' <summary>
    ''' Fills ms_additive with one row per E-number, from E 100 up to E 1521, using 388 separate
    ''' INSERT statements. Every statement is built and then run straight away. Nothing here deletes
    ''' or checks existing rows, so the method expects an empty table. On a table that already holds
    ''' the rows, a second run either adds duplicates or fails on a key, depending on how the table
    ''' is defined.
    ''' </summary>
    Private Sub Initialize_ms_additive()
        ' Codes follow the form "E", two spaces, then the number, plus an optional suffix after
        ' two more spaces. The code is stored as text, so sorting on it is textual, not numeric.
        ' For example, 'E  1103' sorts before 'E  200' because the character '1' sorts before '2'.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  100', 'Curcumina', 'C', 'Colorante', 0, '','')"
        ' Each INSERT runs on its own because SQL Server Compact accepts one statement per
        ' command. This call must happen before the next line overwrites mGeneral.strSQL. When the
        ' method ends, mGeneral.strSQL holds only the last INSERT.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Roman numerals in parentheses split one number into variants. No row is stored as plain
        ' 'E  101', so an exact lookup on 'E  101' finds neither variant. Use LIKE 'E  101%' to
        ' get both.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  101  (I)', 'Riboflavina', 'C', 'Colorante', 0, '','')"
        ' 'E  101  (I)' is 11 characters long and the next code, 'E  101  (II)', is 12. Mid(code,
        ' 4, 3) returns '101' for both. Mid(code, 4) with no length returns '101  (I)', which does
        ' not convert to a number. Code that reads the numeric part must stop at the first space
        ' after position 4 rather than take the rest of the string.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' The joiner between 'Riboflavina', '5' and 'Fosfato' is not a plain '-' character. A
        ' search typed with '-' will not match this name, or the other names that use the same
        ' joiner.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  101  (II)', 'Riboflavina­5­Fosfato', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Like most rows, this one fills additive_category with a single letter and additive_group
        ' with Italian text. Animal, warning and description get the constants 0, '' and ''.
        ' Checked row by row, no statement in this method writes anything else into those three
        ' columns, so they cannot tell any two of these rows apart.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  102', 'Tartrazina', 'C', 'Colorante', 0, '','')"
        ' The statement reaches Execute_Non_Query as finished SQL text with every value written
        ' inline. No parameter objects are created anywhere in this method, so how each value is
        ' stored depends only on the quoting and characters typed into these string literals.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Status notes such as the parenthesised text here are kept inside additive_group, while
        ' warning stays empty. Code that needs that status must read it from the group text.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  103', 'Crisoina  S', 'C', 'Colorante  (Bandito  Nel  1977)', 0, '','')"
        ' Because the note is part of the group text, additive_group = 'Colorante' returns E 102
        ' and E 104 but not E 103 or E 105, whose groups end with the note. LIKE 'Colorante%'
        ' returns all four. It also returns any other group that merely starts with the same word.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  104', 'Giallo  Chinolina', 'C', 'Colorante', 0, '','')"
        ' Words inside names are separated by two spaces, as in 'Giallo  Chinolina'. A search
        ' typed with one space finds no row, whether it uses = or LIKE '%Giallo Chinolina%'. It
        ' only matches if the search text is first rewritten to the same double spacing.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  105', 'Giallo  Solido', 'C', 'Colorante  (Bandito  Nel  1977)', 0, '','')"
        ' A prefix search on the first word of the name crosses several codes. LIKE 'Giallo%'
        ' returns four rows, E 104, E 105, E 107 and E 110, because each of those names starts
        ' with 'Giallo'.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  106', 'Sodio  Riboflavina­5­Fosfato', 'C', 'Colorante', 0, '','')"
        ' Every INSERT names its seven target columns explicitly, so the statements do not depend
        ' on the order of columns in the table definition. Any column of ms_additive not listed
        ' here gets whatever default the table declares. If such a column requires a value and
        ' declares no default, the INSERT fails.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  107', 'Giallo  2G', 'C', 'Colorante', 0, '','')"
        ' After E 107 the next code is E 110, so codes are not consecutive and there is no row for
        ' E 108 or E 109. A loop that builds codes by adding one and expects a row each time will
        ' find nothing for such gaps, here and in many places below.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Prefix patterns on the code can reach four-digit codes. LIKE 'E  110%' returns three
        ' rows, E 110, E 1103 and E 1105, because both four-digit codes begin with the same six
        ' characters. To match one number alone, use an exact comparison or a pattern that
        ' includes the text after the number.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  110', 'Giallo  Arancio  S  (G.  Tramonto  Fcf)', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' E 111 has the same parenthesised note as E 103 and E 105. Nothing else marks these rows,
        ' so a list of colours selected by category 'C' includes them unless the group text is
        ' also checked.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  111', 'Arancio  Ggn', 'C', 'Colorante  (Bandito  Nel  1977)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' LIKE 'E  120%' returns four rows: E 120 here, plus E 1200, E 1201 and E 1202 near the
        ' end of the method, since all four codes start with 'E  120'.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  120', 'Cocciniglia  (Ac.  Carminico)', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  121', 'Oricello', 'C', 'Colorante  (Bandito  Nel  1977)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Several names carry a second name in parentheses, such as 'Azorubina  (Carmoisina)' here
        ' and 'Giallo  Arancio  S  (G.  Tramonto  Fcf)' above. A lookup by the second name only
        ' works with a leading wildcard, since that name never starts the stored value.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  122', 'Azorubina  (Carmoisina)', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Names are stored with each word starting with a capital letter, as 'Amaranto' here.
        ' Whether a search typed in lower case finds them depends on the collation of the column,
        ' which this method does not set.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  123', 'Amaranto', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Status notes do not share one wording. This row has '(Vietato  In  Italia)', while other
        ' rows have notes starting with '(Bandito' or '(Solo  Superficie)'. A test for a single
        ' keyword, such as LIKE '%Bandito%', does not return this row.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  124', 'Ponceau  4R', 'C', 'Colorante  (Vietato  In  Italia)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  125', 'Scarlatto  Gn', 'C', 'Colorante  (Bandito  Nel  1977)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  126', 'Scarlatto  6R', 'C', 'Colorante  (Bandito  Nel  1977)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  127', 'Eritrosina', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  128', 'Rosso  2G', 'C', 'Colorante  (Bandito  Nel  1977)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' LIKE 'Rosso%' on additive_name returns E 128 and E 129. E 162, 'Betanina  (Rosso  Di
        ' Barbabietola)', has the word only inside parentheses, so '%Rosso%' is needed to get all
        ' three rows.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  129', 'Rosso  Allure  Ac', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  130', 'Blu  Antrachinone', 'C', 'Colorante  (Bandito  Nel  1977)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' LIKE 'Blu%' returns E 130, E 131 and E 133. E 132 on the next row has a name starting
        ' with 'Indigotina', so a colour word in the name cannot stand in for the group or
        ' category columns.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  131', 'Blu  Patent  V', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' The doubled single quote is how an apostrophe is written inside a SQL string literal. A
        ' single quote here would end the literal early and make the INSERT fail. Any new name or
        ' group that contains an apostrophe must be written the same way.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  132', 'Indigotina  (Carminio  D''Indaco)', 'C', 'Colorante', 0, '','')"
        ' The doubled quote becomes one apostrophe in the stored value, so the stored name is one
        ' character shorter than the text between the outer quotes above. A lookup that passes the
        ' name as a parameter must use a single apostrophe. A lookup that builds SQL text the way
        ' this method does must double it again.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  133', 'Blu  Brillante  Fcf', 'C', 'Colorante', 0, '','')"
        ' E 133 is followed directly by E 140, so codes E 134 to E 139 have no rows here.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' 'Coloranti' (plural) and 'Colorante' are different stored values. Grouping or filtering
        ' by exact additive_group text keeps them apart.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  140', 'Clorofille  E  Clorofilline', 'C', 'Coloranti', 0, '','')"
        ' LIKE 'E  140%' returns six rows: E 140 itself and the four-digit codes E 1400, E 1401, E
        ' 1402, E 1403 and E 1404, all of which begin with 'E  140'.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' 'E  140' is written into the name as plain text. This statement creates no link to the E
        ' 140 row.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  141', 'Complessi  Rameici  Di  E  140', 'C', 'Coloranti', 0, '','')"
        ' The same prefix effect applies here. LIKE 'E  141%' returns five rows, E 141 plus the
        ' starch codes E 1410, E 1412, E 1413 and E 1414, across categories 'C' and 'G'.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  142', 'Verde  Brillante  Bs', 'C', 'Colorante', 0, '','')"
        ' LIKE 'E  142%' returns five rows: E 142, E 1420, E 1422, E 1423 and E 1424. E 142 is
        ' also stored with 'Colorante', while its neighbours E 140 and E 141 use 'Coloranti'.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' E 150 is stored only as lettered variants 'a' to 'd', with no bare 'E  150' row. E 163
        ' further down has both a bare row and lettered rows.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  150  a', 'Caramello', 'C', 'Colorante', 0, '','')"
        ' LIKE 'E  150%' returns five rows, not four. It finds the four lettered caramel rows and
        ' also E 1505, whose code begins with 'E  150'. To get only the letter variants, use the
        ' pattern 'E  150  %', which includes the two spaces before each letter.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  150  b', 'Caramello  Al  Solfito  Caustico', 'C', 'Colorante', 0, '','')"
        ' Code length alone cannot tell a suffix from a longer number. 'E  150  a' is 9
        ' characters, 'E  101  (I)' is 11, and the four-digit 'E  1103' is 7, one more than the 6
        ' of a plain three-digit code such as 'E  151'. Parsing must look for the space that
        ' follows the digits.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  150  c', 'Caramello  All''Ammoniaca', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  150  d', 'Caramello  Al  Solfito  Ammoniacale', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  151', 'Nero  Brillante  Bn', 'C', 'Colorante', 0, '','')"
        ' LIKE 'E  151%' returns four rows: E 151 and the three four-digit codes E 1510, E 1518
        ' and E 1519.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  152', 'Nero  7984', 'C', 'Colorante  (Bandito  Nel  1977)', 0, '','')"
        ' 'Nero  7984' has digits in its name that are not a code, so a name search for digits, or
        ' for a number typed without the 'E', can return this row. By code, LIKE 'E  152%' returns
        ' three rows: E 152, E 1520 and E 1521.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  153', 'Carbone  Vegetale', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  154', 'Bruno  Fk', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  155', 'Bruno  Cioccolato  Ht', 'C', 'Colorante', 0, '','')"
        ' Like E 150, E 160 exists only as lettered rows, here a to f, and no statement in this
        ' method inserts a bare 'E  160'. The jump from E 155 to E 160 a also leaves E 156 to E
        ' 159 without rows.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' The ChrW call is Visual Basic concatenation inside a SQL literal that is already open.
        ' The quote opened before 'Caroteni' closes after 'G', so the generated character becomes
        ' part of the stored name. The stored name is therefore not the same as the visible text
        ' in the source.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  160  a', 'Caroteni A, B," & ChrW(&HF020) & "G', 'C', 'Coloranti', 0, '','')"
        ' Apart from the generated character, this name has single spaces after its commas, 'A,
        ' B,', unlike the double spacing between most words elsewhere. A search typed with double
        ' spacing does not match it.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  160  b', 'Bissina  E  Norbissina', 'C', 'Coloranti', 0, '','')"
        ' An 'E' between two words is the Italian conjunction, as in 'Bissina  E  Norbissina'. A
        ' name search for the text 'E  ', meant to find references to other codes, also returns
        ' rows like this one. Only a digit after it, as in 'Di  E  214', marks a code reference.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  160  c', 'Capsantina  E  Capsorubina', 'C', 'Coloranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  160  d', 'Licopene', 'C', 'Colorante', 0, '','')"
        ' E 160 d, e and f use the singular 'Colorante', while E 160 a, b and c use 'Coloranti'.
        ' When grouped by exact text, the letter variants of one number therefore fall into
        ' different group values.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' The generated character is appended inside the code literal. The stored code is
        ' therefore one character longer than 'E  160  e', and an exact match on the visible text
        ' does not find this row. The same applies to the rows for E 307, E 308, E 309 and E 459.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  160  e" & ChrW(&HF020) & "', 'B­Apo­8''­Carotenale', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' This name combines both forms: escaped apostrophes and a generated character in the
        ' middle. The SQL literal stays open from 'Estere' to 'Carotenoico', so both become part
        ' of one value.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  160  f', 'Estere  Etilico  Dell''Acido" & ChrW(&HF020) & "B­Apo­8''­Carotenoico', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  161  a', 'Xantofille', 'C', 'Coloranti', 0, '','')"
        ' E 161 also has no bare row. It is stored as seven lettered rows, a to g, and no
        ' four-digit code in this method starts with 'E  161'. LIKE 'E  161%' therefore returns
        ' exactly those seven rows.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  161  b', 'Luteina', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  161  c', 'Criptoxantina', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  161  d', 'Rubixantina', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  161  e', 'Violoxantina', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  161  f', 'Rodoxantina', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  161  g', 'Cantaxantina', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  162', 'Betanina  (Rosso  Di  Barbabietola)', 'C', 'Colorante', 0, '','')"
        ' E 162 is a bare code between two runs of lettered rows. Code that walks the rows in
        ' order must handle suffixed and bare codes side by side.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Both the bare 'E  163' and its lettered variants get rows. LIKE 'E  163%' returns seven
        ' rows here, not one.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  163', 'Antociani  E  Antocianidine', 'C', 'Coloranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  163  a', 'Pelargonidina', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  163  b', 'Cianidina', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  163  c', 'Peonidina', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  163  d', 'Delfinidina', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  163  e', 'Petunidina', 'C', 'Colorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  163  f', 'Malvidina', 'C', 'Colorante', 0, '','')"
        ' The lettered run ends here. From the next row, E 170 uses parenthesised Roman numerals
        ' instead, so code that parses suffixes must accept a single lowercase letter, a
        ' parenthesised numeral, or nothing.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' A single additive_group value can list several functions separated by commas. Selecting
        ' by one function therefore needs a LIKE match, not equality.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  170  (I)', 'Calcio  Carbonato', 'C', 'Pigmento,  Antiagglomerante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  170  (II)', 'Calcio  Idrogenocarbonato', 'C', 'Antiagglomerante', 0, '','')"
        ' LIKE 'E  17%' returns seven rows: the two E 170 variants and E 171 to E 175. E 170 (II)
        ' has only 'Antiagglomerante', while E 170 (I) lists 'Pigmento' before it. Variants of one
        ' number therefore do not always share a group value.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  171', 'Titanio  Diossido', 'C', 'Pigmento  (Solo  Superficie)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' The spacing inside values is not uniform; here 'E' and 'Idrossidi' are joined by a
        ' single space. Exact-text matches must copy a value exactly as it is written.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  172', 'Ferro  Ossidi  E Idrossidi', 'C', 'Pigmenti  (Solo  Superficie)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  173', 'Alluminio', 'C', 'Pigmento  (Solo  Superficie)', 0, '','')"
        ' 'Pigmento  (Solo  Superficie)' is written identically for E 171, E 173, E 174, E 175 and
        ' E 180, so an equality filter on that text returns those five rows. E 172 uses 'Pigmenti'
        ' and E 181 has another note, so neither is included.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  174', 'Argento', 'C', 'Pigmento  (Solo  Superficie)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  175', 'Oro', 'C', 'Pigmento  (Solo  Superficie)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  180', 'Litorubina  Bk', 'C', 'Pigmento  (Solo  Superficie)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  181', 'Terra  Di  Siena  Bruciata', 'C', 'Pigmento  (Bandito  Nel  1977)', 0, '','')"
        ' E 181 is the last 'C' row. The next statement starts category 'P', so every row with
        ' category 'C' in this method has a code below E 200.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' The category letter changes to 'P' here. It is stored on every row and not computed, so
        ' code that reads categories must use the column.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  200', 'Acido  Sorbico', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  201', 'Sodio  Sorbato', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  202', 'Potassio  Sorbato', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  203', 'Calcio  Sorbato', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  210', 'Acido  Benzoico', 'P', 'Conservante', 0, '','')"
        ' The acid and its salts sit on consecutive codes, but the table holds no link between
        ' them. A name search does not group them either: LIKE '%Benzoat%' returns E 211, E 212
        ' and E 213, but not 'Acido  Benzoico' at E 210.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  211', 'Sodio  Benzoato', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  212', 'Potassio  Benzoato', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  213', 'Calcio  Benzoato', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  214', 'Etile  P­Idrossibenzoato', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  215', 'Sale  Di  Sodio  Di  E  214', 'P', 'Conservante', 0, '','')"
        ' A name search for 'E  214' returns this row, E 215, but not E 214 itself, since only the
        ' citing name contains that text. The same holds for E 217 citing E 216, E 219 citing E
        ' 218, and E 232 citing E 231.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  216', 'Propile  P­Idrossibenzoato', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  217', 'Sale  Di  Sodio  Di  E  216', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  218', 'Metile  P­Idrossibenzoato', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  219', 'Sale  Di  Sodio  Di  E  218', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  220', 'Diossido  Di  Zolfo  (Anidride  Solforosa)', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  221', 'Sodio  Solfito', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  222', 'Sodio  Idrogenosolfito', 'P', 'Conservante', 0, '','')"
        ' A name search on '%olfit%' crosses categories and returns ten rows. It finds the
        ' caramels E 150 b and E 150 d plus E 221 to E 228, because those names contain 'Solfito',
        ' 'Idrogenosolfito' or 'Disolfito'.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  223', 'Sodio  Disolfito  (Metabisolfito)', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  224', 'Potassio  Disolfito  (Metabisolfito)', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  225', 'Potassio  Solfito', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  226', 'Calcio  Solfito', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  227', 'Calcio  Idrogenosolfito', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  228', 'Potassio  Idrogenosolfito', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  230', 'Difenile', 'P', 'Conservante  (Solo  Superficie)', 0, '','')"
        ' '(Solo  Superficie)' appears in two categories. LIKE '%(Solo  Superficie)%' on
        ' additive_group returns nine rows: E 171 to E 175 and E 180 with 'C', and E 230, E 231
        ' and E 232 with 'P'.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  231', 'O­Fenilfenolo', 'P', 'Conservante  (Solo  Superficie)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  232', 'Sale  Di  Sodio  Di  E  231', 'P', 'Conservante  (Solo  Superficie)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  233', 'Tiabendazolo', 'P', 'Conservante  (Bandito  Nel  1998)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  234', 'Nisina', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  235', 'Natamicina', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  236', 'Acido  Formico', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  237', 'Sodio  Formiato', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  238', 'Calcio  Formiato', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  239', 'Esametilentetrammina', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  240', 'Aldeide  Formica', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  242', 'Dimetildicarbonato', 'P', 'Conservante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  249', 'Potassio  Nitrito', 'P', 'Conservante  Secondario', 0, '','')"
        ' 'Conservante  Secondario' is a different stored value from 'Conservante'. Equality on
        ' 'Conservante' returns neither E 249 nor E 250, while LIKE 'Conservante%' returns both.
        ' That pattern also returns rows whose group adds a note, and E 1105 and E 1200, which
        ' have category 'D'.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  250', 'Sodio  Nitrito', 'P', 'Conservante  Secondario', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  251', 'Sodio  Nitrato', 'P', 'Conservate  Secondario', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  252', 'Potassio  Nitrato', 'P', 'Conservate  Secondario', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  260', 'Acido  Acetico', 'P', 'Conservante  Secondario,  Regolatore Del Ph', 0, '','')"
        ' Here 'Regolatore Del Ph' is written with single spaces, while E 296 and many later rows
        ' use 'Regolatore  Del  Ph' with two. LIKE '%Regolatore  Del  Ph%' with double spacing
        ' therefore misses E 260. A pattern such as '%Regolator%' does not depend on the spacing
        ' that follows.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  261', 'Potassio  Acetato', 'P', 'Conservante  Secondario,  Regolatore', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  262  a', 'Sodio  Acetato', 'P', 'Conservante  Secondario,  Regolatore', 0, '','')"
        ' E 262 is stored only as 'a' and 'b' rows, like E 150 and E 160, while E 261 and E 263
        ' next to it are bare codes. Whether a number has variants must be read from the rows, not
        ' assumed.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  262  b', 'Sodio  Acetilacetato', 'P', 'Conservante  Secondario,  Regolatore', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  263', 'Calcio  Acetato', 'P', 'Conservante  Secondario,  Regolatore', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  264', 'Ammonio  Acetato', 'P', 'Conservante  Secondario', 0, '','')"
        ' 'Ammonio  Acetato' at E 264 has only 'Conservante  Secondario', while the acetates
        ' before it add ',  Regolatore'. Group values change from row to row even within one
        ' family of salts.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  270', 'Acido  Lattico', 'P', 'Conservante  Secondario,  Regolatore', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  280', 'Acido  Propanoico', 'P', 'Conservante  Secondario', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  281', 'Sodio  Propanoato', 'P', 'Conservante  Secondario', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  282', 'Calcio  Propanoato', 'P', 'Conservante  Secondario', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  283', 'Potassio  Propanoato', 'P', 'Conservante  Secondario', 0, '','')"
        ' E 280 to E 283 all have 'Conservante  Secondario'. LIKE '%Propano%' on additive_name
        ' returns these four rows and also E 944, 'Propano', from the gases further down: five
        ' rows in categories 'P' and 'D'.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  284', 'Acido  Borico', 'P', 'Conservante  (Bandito  Dalla  Ce)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  285', 'Borace', 'P', 'Conservante  (Bandito  Dalla  Ce)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  290', 'Diossido  Di  Carbonio  (Anidride Carbonica)', 'P', 'Conservante  Secondario,  Gas  Di  Imballaggio', 0, '','')"
        ' The packaging-gas group appears in two spellings: 'Gas  Di  Imballaggio' on this row and
        ' 'Gas  D''Imballaggio' from E 938. LIKE '%Imballaggio%' returns both forms, five rows: E
        ' 290, E 938, E 939, E 941 and E 942.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' E 296 and E 297 carry category 'A' even though they fall in the two hundreds. The
        ' category cannot be derived from the first digit of the code.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  296', 'Acido  Malico', 'A', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  297', 'Acido  Fumarico', 'A', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  300', 'Acido  Ascorbico', 'A', 'Antiossidante', 0, '','')"
        ' E 300 starts the three hundreds with category 'A', which E 296 and E 297 already use.
        ' The letter is the same on both sides of the E 300 boundary.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  301', 'Sodio  Ascorbato', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  302', 'Calcio  Ascorbato', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  303', 'Ascorbile  Acetato', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  304', 'Ascorbile  Palmitato', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  305', 'Ascorbile  Stearato', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' 'Antiossidanti' here is the plural of 'Antiossidante', and the two are separate stored
        ' values. LIKE '%Antiossidant%' returns both forms. It also returns E 322, whose group
        ' adds 'Emulsionanti', and the 'Sinergico  Antiossidante' rows E 325 to E 329, where the
        ' word is not first.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  306', 'Tocoferoli  Naturali', 'A', 'Antiossidanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  307" & ChrW(&HF020) & "', 'A­Tocoferolo  Sintetico', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  308" & ChrW(&HF020) & "', 'G­Tocoferolo  Sinteico', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  309" & ChrW(&HF020) & "', 'D­Tocoferolo  Sintetico', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  310', 'Propile  Gallato', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  311', 'Ottile  Gallato', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  312', 'Dodecile  Gallato', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  315', 'Acido  Eritorbico  (Acido  Isoascorbico)', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  316', 'Sodio  Eritorbato', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  319', 'Ter­Butilidrochinone', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  320', 'Butilidrossianisolo  (Bha)', 'A', 'Antiossidante', 0, '','')"
        ' The abbreviations in parentheses, '(Bha)' and '(Bht)', differ only in their last letter,
        ' so LIKE '%(Bh%' on additive_name returns both E 320 and E 321.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  321', 'Butilidrossietoluene  (Bht)', 'A', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Commas separate functions inside one group value, as in other rows. Lecithins are
        ' therefore found by both a LIKE '%Antiossidanti%' filter and a LIKE '%Emulsionanti%'
        ' filter.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  322', 'Lecitine', 'A', 'Antiossidanti,  Emulsionanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' After its first comma this group switches from ',  ' (two spaces) to ', ' (one space).
        ' Splitting on ',' and trimming each piece gives 'Sinergico  Antiossidante', 'Regolatore
        ' Del Ph' and 'Umidificante'. Splitting on ',  ' leaves the last two joined in one piece.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  325', 'Sodio  Lattato', 'A', 'Sinergico  Antiossidante,  Regolatore Del Ph, Umidificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  326', 'Potassio  Lattato', 'A', 'Sinergico  Antiossidante,  Regolatore Del Ph, Umidificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  327', 'Calcio  Lattato', 'A', 'Sinergico  Antiossidante,  Regolatore Del Ph, Umidificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  328', 'Ammonio  Lattato', 'A', 'Sinergico  Antiossidante,  Regolatore Del Ph, Umidificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  329', 'Magnesio  Lattato', 'A', 'Sinergico  Antiossidante,  Regolatore Del Ph, Umidificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Rows in the three hundreds are entered with 'A' until E 385. The letter changes again at
        ' E 400.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  330', 'Acido  Citrico', 'A', 'Regolatore  Del  Ph,  Sequestrante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  331', 'Sodio  Citrati', 'A', 'Regolatori  Del  Ph,  Sequestranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  332', 'Potassio  Citrati', 'A', 'Regolatori  Del  Ph,  Sequestranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  333', 'Calcio  Citrati', 'A', 'Regolatori  Del  Ph,  Sequestranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' The salt rows in this block mostly use the plural group 'Regolatori  Del  Ph,
        ' Sequestranti'. E 330, E 334, E 337, E 338 and E 353 use the singular 'Regolatore  Del
        ' Ph,  Sequestrante'. An equality filter on one form returns only that subset.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  334', 'Acido  Tartarico', 'A', 'Regolatore  Del  Ph,  Sequestrante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  335', 'Sodio  Tartrati', 'A', 'Regolatori  Del  Ph,  Sequestranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  336', 'Potassio  Tartrati', 'A', 'Regolatori  Del  Ph,  Sequestranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  337', 'Sodio  E  Potassio  Tartrato', 'A', 'Regolatore  Del  Ph,  Sequestrante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  338', 'Acido  Fosforico', 'A', 'Regolatore  Del  Ph,  Sequestrante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  339', 'Sodio  Fosfati', 'A', 'Regolatori  Del  Ph,  Sequestranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  340', 'Potassio  Fosfati', 'A', 'Regolatori  Del  Ph,  Sequestranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  341', 'Calcio  Fosfati', 'A', 'Regolatori  Del  Ph,  Sequestranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  342', 'Ammonio  Fosfati', 'A', 'Regolatori  Del  Ph,  Sequestranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  343', 'Magnesio  Fosfati', 'A', 'Regolatori  Del  Ph,  Sequestranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  350', 'Sodio  Malati', 'A', 'Regolatori  Del  Ph,  Sequestranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  351', 'Potassio  Malati', 'A', 'Regolatori  Del  Ph,  Sequestranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' This group has no space after its second comma: 'Sequestranti,Stabilizzanti'. Splitting
        ' the group text on ',' and trimming handles it. Splitting on ',  ' returns two pieces,
        ' 'Regolatori  Del  Ph' and 'Sequestranti,Stabilizzanti', and the second still holds two
        ' functions.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  352', 'Calcio  Malati', 'A', 'Regolatori  Del  Ph,  Sequestranti,Stabilizzanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  353', 'Acido  Metatartarico', 'A', 'Regolatore  Del  Ph,  Sequestrante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' LIKE '%Tartrat%' on additive_name returns five rows: E 335, E 336, E 337, E 354 and E
        ' 483. E 334, 'Acido  Tartarico', is not among them, because 'Tartarico' does not contain
        ' 'Tartrat'.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  354', 'Calcio  Tartrati', 'A', 'Regolatori  Del  Ph,  Sequestranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  355', 'Acido  Adipico', 'A', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  356', 'Sodio  Adipato', 'A', 'Regolatori  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  357', 'Potassio  Adipato', 'A', 'Regolatori  Del Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  363', 'Acido  Succinico', 'A', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' LIKE '%Fumar%' on additive_name returns four rows: E 297, 'Acido  Fumarico', and E 365
        ' to E 367. All four have category 'A' and the group 'Regolatore  Del  Ph', although E 297
        ' is far from the others in code order.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  365', 'Sodio  Fumarato', 'A', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  366', 'Potassio  Fumarato', 'A', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  367', 'Calcio  Fumarato', 'A', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' 'Alimento  Per  Lieviti' crosses category letters. Equality on that group returns eight
        ' rows: E 372 to E 375 with 'A', and E 508, E 575, E 576 and E 577 with 'D'.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  372', 'Ammonio  Diidrogenofosfato', 'A', 'Alimento  Per  Lieviti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  373', 'Ammonio  Idrogenofosfato', 'A', 'Alimento  Per  Lieviti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  374', 'Calcio  Diidrogenofosfato', 'A', 'Alimento  Per  Lieviti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  375', 'Niacina', 'A', 'Alimento  Per  Lieviti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  380', 'Ammonio  Citrato', 'A', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' The oxidation state is written '(Ii)' and attached to the word, as in 'Ferro(Ii)'. LIKE
        ' '%Ferro(Ii)%' returns three rows, E 381, E 579 and E 585. A search typed with a space
        ' before the parenthesis matches none of them.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  381', 'Ammonio  E  Ferro(Ii)  Citrato', 'A', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  385', 'Edta­Ca­Na2', 'A', 'Sequestrante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Category 'G' starts at E 400 and runs through E 495. It appears again for the starch
        ' rows at E 1400 to E 1450.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  400', 'Acido  Alginico', 'G', 'Addensante,  Gelificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  401', 'Sodio  Alginato', 'G', 'Addensante,  Gelificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' LIKE '%Alginat%' returns E 401 to E 405, five rows, but not E 400, 'Acido  Alginico',
        ' whose name does not contain that text. All six rows share the group 'Addensante,
        ' Gelificante'.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  402', 'Potassio  Alginato', 'G', 'Addensante,  Gelificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  403', 'Ammonio  Alginato', 'G', 'Addensante,  Gelificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  404', 'Calcio  Alginato', 'G', 'Addensante,  Gelificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  405', '1,2­Propandioile  Alginato', 'G', 'Addensante,  Gelificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  406', 'Agar', 'G', 'Gelificante,  Coad.  (Chiarrificante Vini)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  407', 'Carragenine', 'G', 'Addensanti,  Gelificanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  407  a', 'Alghe  Di  Euchema  Lavorate', 'G', 'Addensanti,  Gelificanti ', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  408', 'Furcellarano', 'G', 'Addensante,  Gelificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  410', 'Farina  Di  Semi  Di  Carrubo', 'G', 'Addensante,  Gelificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  411', 'Farina  Di  Semi  Di  Tamarindo', 'G', 'Addensante,  Gelificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  412', 'Farina  Di  Semi  Di  Guar', 'G', 'Addensante,  Gelificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  413', 'Gomma  Adragante', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  414', 'Gomma  Arabica', 'G', 'Addensante,  Emulsionante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  415', 'Gomma  Xantano', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  416', 'Gomma  Karaya', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' LIKE 'Gomma%' returns seven rows, E 413 to E 418 and E 425, all in category 'G', but
        ' their groups differ. E 413, E 415, E 416 and E 417 are 'Addensante' alone, while E 414
        ' and E 418 list a second function.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  417', 'Gomma  Tara', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  418', 'Gomma  Gellano', 'G', 'Addensante,  Gelificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' This group names a sweetener function, yet the category is 'G'. Selecting by the letter
        ' 'S' skips E 420 and E 421, while a group filter such as '%Edulcorant%' includes them.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  420', 'Sorbitolo', 'G', 'Umidificante,  Edulcorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  421', 'Mannitolo', 'G', 'Umidificante,  Edulcorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  422', 'Glicerolo', 'G', 'Umidificante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  425', 'Gomma  Konjak', 'G', 'Addensante  (Inserito  Con  Direttiva Ce  1998/72)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  430', 'Poliossietilene  Stearato  8', 'G', 'Emulsionante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  431', 'Piliossietilene  Stearato  40', 'G', 'Emulsionante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' The polysorbate number is kept in additive_group, not in the name. A name search for
        ' 'Polisorbato' returns nothing. LIKE '%Polisorbato%' on additive_group returns five rows,
        ' E 432 to E 436. In these values only one space separates 'Emulsionante' from the
        ' parenthesis.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  432', 'Poliossietilensorbitano  Monolaurato', 'G', 'Emulsionante (Polisorbato  20)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  433', 'Poliossietilensorbitano  Monooleato', 'G', 'Emulsionante (Polisorbato  80)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  434', 'Poliossietilensorbitano  Monopalmitato', 'G', 'Emulsionante (Polisorbato  40)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  435', 'Poliossietilensorbitano  Monostearato', 'G', 'Emulsionante (Polisorbato  60)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  436', 'Poliossietilensorbitano  Tristearato', 'G', 'Emulsionante (Polisorbato  65)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  440', 'Pectine', 'G', 'Addensanti,  Gelificanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  441', 'Gelatine  Animali', 'G', 'Gelificanti,  Coad.  (Chiarificanti  Vini)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' 'Ammonio  Fosfati' is also the name of E 342, which has category 'A'. additive_name is
        ' therefore not unique: a lookup by this name returns two rows with different codes and
        ' categories, and only additive_code tells them apart.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  442', 'Ammonio  Fosfati', 'G', 'Emulsionanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  444', 'Saccarosio  Acetato  Diisobutirrato', 'G', 'Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  445', 'Esteri  Glicerici  Della  Resina  Di  Legno', 'G', 'Agenti  Di  Rivestimento', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Commas in additive_name are part of the name, as in 'Sodio,  Potassio  E  Calcio
        ' Difosfati', whereas in additive_group they separate functions. Splitting that suits
        ' group values must not be applied to names.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  450', 'Sodio,  Potassio  E  Calcio  Difosfati', 'G', 'Regolatori  Del  Ph,  Sali  Di  Fusione', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  451', 'Sodio  E  Potassio  Trifosfati', 'G', 'Regolatori  Delph,  Sequestranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' E 452 lists three functions in one group value and ends with 'Sali Di Fusione' in single
        ' spaces, while E 450 writes 'Sali  Di  Fusione' with two. LIKE '%Fusione%' returns both
        ' rows.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  452', 'Sodio,  Potassio  E  Calcio  Polifosfati', 'G', 'Regolatori  Del  Ph,  Stabilizzanti,  Sali Di Fusione', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  459" & ChrW(&HF020) & "', 'b ciclodestrine', 'G', 'Agenti  Di  Rivestimento  (Inseriti Con  Direttiva  Ce  1998/72)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  460', 'Cellulosa  Microcristallina  E  In  Polvere', 'G', 'Addensante,  Stabilizzante,', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  461', 'Metilcellulosa', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  462', 'Etilcellulosa', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  463', 'Idrossipropilcellulosa', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  464', 'Idrossipropilmetilcellulosa', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' A name search on '%ellulos%' returns eight rows, E 460 to E 467. Starting the pattern
        ' after the first letter avoids the difference between the capital 'C' of 'Cellulosa' at E
        ' 460 and the lowercase 'c' inside names such as 'Metilcellulosa'.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  465', 'Metiletilcellulosa', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  466', 'Sodio  Carbossimetilcellulosa  (Cmc)', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  467', 'Etilidrossimetilcellulosa', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  468', 'Cmc  A  Legami  Incrociati', 'G', 'Addensante  ', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  469', 'Cmc  Idrolizzata  Enzimaticamente', 'G', 'Addensante  ', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  470', 'Sali  Di  Sodio,  Potassio,  Calcio  E  Magnesio', 'G', 'Emulsionanti,  Stabilizzanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  471', 'Mono­  E  Digliceridi  Degli  Acidi  Grassi Alimentari', 'G', 'Emulsionanti,  Stabilizzanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Names that cite another code use the same spacing as additive_code. LIKE '%E  471%' on
        ' additive_name returns eight rows: E 472 a to e, E 473, E 474 and E 479. E 471 itself is
        ' not among them, because its own name does not contain its code.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  472  a', 'Esteri  Acetici  Degli  E  471', 'G', 'Emulsionanti,  Stabilizzanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  472  b', 'Esteri  Lattici  Degli  E  471', 'G', 'Emulsionanti,  Stabilizzanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  472  c', 'Esteri  Citrici  Degli  E  471', 'G', 'Emulsionanti,  Stabilizzanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  472  d', 'Esteri  Tartarici  Degli  E  471', 'G', 'Emulsionanti,  Stabilizzanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  472  e', 'Esteri  Acetici  E  Tartarici  Degli  E  471', 'G', 'Emulsionanti,  Stabilizzanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  473', 'Sucresteri  Degli  E  471', 'G', 'Emulsionanti,  Stabilizzanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  474', 'Sucrogliceridi  (E  474  +  E  471)', 'G', 'Emulsionanti,  Stabilizzanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  475', 'Esteri  Poliglicerici  Degli  Acidi  Grassi', 'G', 'Emulsionanti,  Stabilizzanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  476', 'Poliglicerolo  Poliricinoleato', 'G', 'Emulsionante,  Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  477', 'Esteri  Dell''1,2­Propandiolo  Con  Acidi  Grassi', 'G', 'Emulsionanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  479', 'Prodotto  Di  Reazione  Con  Gli  E  471  Dell''Olio  Di Soia', 'G', 'Emulsionante,  Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  480', 'Sodio  Diottilsolfosuccinato', 'G', 'Emulsionante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  481', 'Sodio  Stearoil­2­Lattilato', 'G', 'Emulsionante,  Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  483', 'Stearile  Tartrato', 'G', 'Emulsionante,  Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  487', 'Sodio  Laurilsolfato', 'G', 'Emulsionante,  Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  491', 'Sorbitano  Monostearato', 'G', 'Emulsionamte,  Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  492', 'Sorbitano  Tristearato', 'G', 'Emulsionamte,  Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' LIKE 'Sorbitano%' returns five rows, E 491 to E 495, all in category 'G'. Each of their
        ' group values combines two functions separated by a comma.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  493', 'Sorbitano  Monolaurato', 'G', 'Emulsionante,  Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  494', 'Sorbitano  Monooleato', 'G', 'Emulsionante,  Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  495', 'Sorbitano  Monopalmitato', 'G', 'Emulsionante,  Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Category 'D' starts at E 500 and covers most of the remaining rows. The exceptions are
        ' the 'S' rows from E 951 and the 'G' starch rows.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  500', 'Sodio  Carbonati', 'D', 'Regolatori  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  501', 'Potassio  Carbonati', 'D', 'Regolatori  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  503', 'Ammonio  Carbonati', 'D', 'Regolatori  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' 'Antiagglomeranti' is the plural form. LIKE '%Antiagglomerant%' returns both forms. It
        ' also returns rows where the word is combined with another function, such as E 170 (I), E
        ' 551, E 558 and E 900.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  504', 'Magnesio  Carbonati', 'D', 'Antiagglomeranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  507', 'Acido  Cloridrico', 'D', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  508', 'Potassio  Cloruro', 'D', 'Alimento  Per  Lieviti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  509', 'Calcio  Cloruro', 'D', 'Rassodante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Many rows store exactly 'Coad.', including its final period, while others extend it with
        ' a parenthesised note, as E 1103 and E 1510 do. Equality on 'Coad.' returns only the
        ' plain rows; LIKE 'Coad.%' returns both kinds.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  510', 'Ammonio  Cloruro', 'D', 'Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  511', 'Magnesio  Cloruro', 'D', 'Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' This row has the group 'Antiossidante' but category 'D', while the other rows with
        ' exactly that group have 'A'. Selecting antioxidants by category letter skips E 512;
        ' selecting by group text includes it.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  512', 'Stagno(Ii)  Cloruro', 'D', 'Antiossidante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  513', 'Acido  Solforico', 'D', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  514', 'Sodio  Solfati', 'D', 'Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  515', 'Potassio  Solfati', 'D', 'Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  516', 'Calcio  Solfato', 'D', 'Rassodante.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  518', 'Magnesio  Solfato', 'D', 'Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  519', 'Rame(Ii)  Solfato', 'D', 'Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  520', 'Alluminio  Solfato', 'D', 'Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  521', 'Alluminio  E  Sodio  Solfato', 'D', 'Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' LIKE 'Alluminio%' on additive_name returns five rows in two categories: E 173 with 'C',
        ' and E 520 to E 523 with 'D'.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  522', 'Alluminio  E  Potassio  Solfato', 'D', 'Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  523', 'Alluminio  E  Ammonio  Solfato', 'D', 'Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  524', 'Sodio  Idrossido', 'D', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  525', 'Potassio  Idrossido', 'D', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  526', 'Calcio  Idrossido', 'D', 'Regolatore  Delph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  527', 'Soluzione  Acquosa  Di  Ammoniaca', 'D', 'Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  528', 'Magnesio  Idrossido', 'D', 'Regolatore  Del  Ph.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  529', 'Calcio  Ossido', 'D', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  530', 'Magnesio  Ossido', 'D', 'Antiagglomerante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Group values describe the technological function only. Use limits for these rows are not
        ' stored anywhere in the table.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  535', 'Sodio  Esacianoferrato(Ii)', 'D', 'Agente  Trattamento  Vini', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  536', 'Potassio  Esacianoferrato(Ii)', 'D', 'Agente  Trattamento  Vini', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  538', 'Calcio  Esacianoferrato(Ii)', 'D', 'Agente  Trattamento  Vini', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' The value written here as 'Fosfato  D''Ossa' is 16 characters between the outer quotes
        ' but is stored as 15, because the doubled quote becomes one apostrophe. Comparisons
        ' against the table must use the stored form, with a single apostrophe.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  542', 'Fosfato  D''Ossa', 'D', 'Eccipiente', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  551', 'Silicio  Diossido', 'D', 'Antiagglomerante,  Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  552', 'Calcio  Silicato', 'D', 'Antiagglomerante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  553  a', 'Magnesio  Silicati', 'D', 'Antiagglomeranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' E 553 exists only as 'a' and 'b' rows. The two use the plural 'Antiagglomeranti' and the
        ' singular 'Antiagglomerante', so even the variants of one number differ in their exact
        ' group text.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  553  b', 'Talco', 'D', 'Antiagglomerante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  554', 'Sodio  Silicoalluminato', 'D', 'Antiagglomerante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  555', 'Potassio  Silicoalluminato', 'D', 'Antiagglomerante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  556', 'Calcio  Silicoalluminato', 'D', 'Antiagglomerante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  558', 'Bentonite', 'D', 'Antiagglomerante,  Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  559', 'Caolino', 'D', 'Amtiagglomerante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Coating-agent groups are written in several forms: 'Agente  Di  Rivestimento' here, the
        ' plural 'Agenti  Di  Rivestimento' at E 445, E 459 and E 912, and 'Agente Di
        ' Rivestimento' with one space at E 905. LIKE '%Rivestimento%' returns all of them.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  570', 'Acido  Stearico', 'D', 'Agente  Di  Rivestimento', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  572', 'Magnesio  Stearato', 'D', 'Agente  Di  Rivestimento', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  574', 'Acido  Gluconico', 'D', 'Regolatore  Del  Ph', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  575', 'Glucono­D­Lattone', 'D', 'Alimento  Per  Lieviti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  576', 'Sodio  Gluconato', 'D', 'Alimento  Per  Lieviti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  577', 'Potassio  Gluconato', 'D', 'Alimento  Per  Lieviti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  578', 'Calcio  Gluconato', 'D', 'Rassodante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  579', 'Ferro(Ii)  Gluconato', 'D', 'Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  580', 'Magnesio  Gluconato', 'D', 'Rassodante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  585', 'Ferro(Ii)  Lattato', 'D', 'Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Values containing accented letters, as in 'Sapidità', are inserted as-is. Any comparison
        ' must use the same accented form.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  620', 'Sodio  Glutammato', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  621', 'Sodio  Idrogenoglutammato', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  622', 'Potassio  Idrogenoglutammato', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  623', 'Calcio  Glutammato', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  624', 'Ammonio  Idrogenoglutammato', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  625', 'Magnesio  Glutammato', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  626', 'Acido  Guanilico', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  627', 'Sodio  Guanilato', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  628', 'Potassio  Guanilato', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  629', 'Calcio  Guanilato', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Equality on 'Esaltatore  Di  Sapidità' returns seventeen rows: E 620 to E 633, E 636, E
        ' 637 and E 641. E 634 and E 635 use the plural form, and E 640 and E 957 combine the
        ' phrase with another function, so none of those four is included.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  630', 'Acido  Inosinico', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  631', 'Sodio  Inosinato', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  632', 'Potassio  Inosinato', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  633', 'Calcio  Inosinato', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  634', 'Calcio  5''­Ribonucleotidi', 'D', 'Esaltatori  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  635', 'Sodio  5''­Ribonucleotidi', 'D', 'Esaltatori  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' The plural 'Esaltatori  Di  Sapidità' at E 634 and E 635 differs from the singular. A
        ' pattern that stops before the accented letter, such as '%Sapidit%', matches both forms.
        ' It also matches groups that combine the phrase with another function, as at E 640 and E
        ' 957.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  636', 'Maltolo', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  637', 'Etilmaltolo', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  640', 'Acido  Amminoacetico  E  Sale  Di  Sodio', 'D', 'Esaltatore  Di  Sapidità, Regolatore  Del  Ph ', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  641', 'L­Leucina', 'D', 'Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  650', 'Zinco  Acetato', 'D', 'Coad.  (Inserito  Con  Direttiva  Ce', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Codes resume at E 900 after E 650. Rows in the gap are absent from this list, so a range
        ' query between them returns nothing.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  900', 'Dimetilpolisilossano', 'D', 'Antischiuma,  Antiagglomerante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' The doubled quote in 'Cera  D''Api' becomes one apostrophe when stored. LIKE 'Cera%' on
        ' additive_name returns six rows, E 901 to E 905 and E 914, all with category 'D'.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  901', 'Cera  D''Api  Bianca  E  Gialla', 'D', 'Agente  Di  Rivestimento', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  902', 'Cera  Candelilla', 'D', 'Agente  Di  Rivestimento', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  903', 'Cera  Carnauba', 'D', 'Agente  Di  Rivestimento', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' '(Shellac)' is a second name in parentheses, like those in the colour rows. LIKE
        ' '%Shellac%' returns only E 904, and a prefix search on that word finds nothing.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  904', 'Cera  D''Insetti  (Shellac)', 'D', 'Agente  Di  Rivestimento', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  905', 'Cera  Microcristallina', 'D', 'Agente Di  Rivestimento  (Inserita  Con', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  912', 'Esteri  Dell''Acido  Montanico', 'D', 'Agenti  Di  Rivestimento', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  914', 'Cera  Polietilenica  Ossidata', 'D', 'Agente  Di  Rivestimento', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  920', 'L­Cisteina', 'D', 'Trattamento  Farine  (Inserita  Con', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  924', 'Potassio  Bromato', 'D', 'Trattamento  Farine', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  925', 'Cloro', 'D', 'Tratttamento  Farine,', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  926', 'Cloro  Diossido', 'D', 'Trattamemto  Farine', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  927  a', 'Azodicarbammide', 'D', 'Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  927  b', 'Carbammide  (Urea)', 'D', 'Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  928', 'Benzoile  Perossido', 'D', 'Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  938', 'Argo', 'D', 'Gas  D''Imballaggio', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  939', 'Elio', 'D', 'Gas  D''Imballaggio', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' 'Propellente' is a second function on E 941 and E 942 and the first word on E 943 a to E
        ' 946. LIKE 'Propellente%' returns four rows; LIKE '%Propellente%' returns six.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  941', 'Azoto', 'D', 'Gas  D''Imballaggio,  Propellente', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  942', 'Azoto  Protossido', 'D', 'Gas  D''Imballaggio,  Propellente', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  943  a', 'Butano', 'D', 'Propellente  (Inserito  Con  Direttiva', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  943  b', 'Isobutano', 'D', 'Propellente  (Inserito  Con  Direttiva', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  944', 'Propano', 'D', 'Propellente  (Inserito  Con  Direttiva', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  946', 'Octafluorociclobutano', 'D', 'Propellente', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  948', 'Ossigeno', 'D', 'Coad.', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  949', 'Idrogeno', 'D', 'Coad.  (Inserito  Con  Direttiva  Ce', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  950', 'Potassio  Acesulfame', 'D', 'Edulcorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Category 'S' starts at E 951. E 950 on the previous row is stored with 'D', so selecting
        ' sweeteners by category letter gives a different set than selecting by the 'Edulcorante'
        ' group text.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  951', 'Aspartame', 'S', 'Edulcorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  952', 'Acido  Ciclammico  E  Sali  Sodio  E  Calcio', 'S', 'Edulcoranti', 0, '','')"
        ' 'Edulcoranti' here and at E 954 is the plural form. Equality on 'Edulcorante' returns
        ' nine rows: E 950, E 951, E 955, E 959, E 962, E 965, E 966, E 967 and E 999. LIKE
        ' '%Edulcorant%' returns fifteen, adding E 952, E 953, E 954, E 957, E 420 and E 421.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  953', 'Isomaltosio', 'S', 'Edulcorante,  Stabilizzante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  954', 'Saccarina  E  Sali  Di  Sodio,  Potassio,  Calcio', 'S', 'Edulcoranti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  955', 'Sucralosio', 'S', 'Edulcorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  957', 'Taumatina', 'S', 'Edulcorante,  Esaltatore  Di  Sapidità', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  959', 'Neoesperidina', 'S', 'Edulcorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  962', 'Sale  Di  Aspartame­Acesulfame', 'S', 'Edulcorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  965', 'Maltitolo', 'S', 'Edulcorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  966', 'Lattitolo', 'S', 'Edulcorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  967', 'Xilitolo', 'S', 'Edulcorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  999', 'Estratto  Di  Quillaia', 'S', 'Edulcorante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' Codes from here on have four digits. In a text sort they fall between the rows starting
        ' 'E  1' and 'E  2', not after E 999.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1103', 'Invertasi', 'D', 'Coad.  (Enzima)  ', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1105', 'Lisozima', 'D', 'Conservante  Secondario', 0, '','')"
        ' This row has a preservative group but category 'D', and so does E 1200. Selecting
        ' preservatives by the letter 'P' leaves both out, while LIKE 'Conservante%' on
        ' additive_group includes them.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1200', 'Polidestrosio', 'D', 'Conservante  Secondario', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1201', 'Polivinilpirrolidone  (Pvp)', 'D', 'Coad.  (Chiarificazione  Vini)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1202', 'Polivinilpolipirrolidone  (Pvpp)', 'D', 'Coad.  (Chiarificazione  Vini)', 0, '','')"
        ' LIKE '%(Pvp%' returns both E 1201 and E 1202, because 'Pvp' is the start of 'Pvpp'.
        ' Including the closing parenthesis, '%(Pvp)%', returns only E 1201.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' The starch rows go back to category 'G' from this point. The letter is set row by row,
        ' not by range.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1400', 'Destrina  Bianca  E  Gialla', 'G', 'Addensanti', 0, '','')"
        ' As text, 'E  1400' falls between 'E  140' and 'E  141'. It shares 'E  140' with the
        ' first, which is shorter, and its sixth character '0' comes before the '1' of the second.
        ' Ordering by additive_code therefore places the starch rows among the colour rows.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1401', 'Amidi  Modificati', 'G', 'Addensanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1402', 'Amidi  Modificati  Con  Alcali', 'G', 'Addensanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1403', 'Amidi  Imbianchiti', 'G', 'Addensanti', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1404', 'Amidi  Ossidati', 'G', 'Addensanti', 0, '','')"
        ' LIKE 'Amid%' on additive_name returns eight rows: E 1401 to E 1404, E 1410, E 1420, E
        ' 1440 and E 1450. Names starting with 'Diamido' are not included, since the pattern is
        ' anchored at the start.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1410', 'Amido  Fosfato', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1412', 'Diamido  Fosfato', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1413', 'Diamido  Fosfato  Fosfatato', 'G', 'Addensante', 0, '','')"
        ' Within E 1400 to E 1450, five rows (E 1400 to E 1404) have the plural group 'Addensanti'
        ' and the other twelve have the singular 'Addensante'. An equality filter on one form
        ' returns only its own subset.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1414', 'Diamido  Fosfato  Acetilato', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1420', 'Amido  Acetilato', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1422', 'Diamido  Acetilato  Adipato', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1423', 'Diamido  Glicerolo  Acetilato', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1424', 'Diamido  Glicerolo', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1440', 'Amido  Idrossipropilato', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1441', 'Diamido  Glicerolo  Fosfato', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1442', 'Diamido  Fosfato  Idrossipropilato', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1450', 'Amido  Sodio  Ottenilsuccinato', 'G', 'Addensante', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' This row is in the starch range but is stored with category 'D'. Code grouping by
        ' category treats it apart from its neighbours.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1451', 'Anido  Acetilato  Ossidato', 'D', 'Addensante  (Inserito  Con  Direttiva', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1505', 'Etile  Citrato', 'D', 'Regolatore  Di  Schiuma', 0, '','')"
        ' Foam-control groups do not share a first word. E 1505 has 'Regolatore  Di  Schiuma',
        ' while E 900 and E 1521 start with 'Antischiuma', so a prefix filter on either wording
        ' misses the other.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1510', 'Etanolo', 'D', 'Coad.  (Solvente)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1518', 'Glicerile  Acetati', 'D', 'Umidificanti', 0, '','')"
        ' 'Umidificanti' here is the plural form. LIKE '%Umidificant%' returns ten rows across
        ' three categories: E 325 to E 329 with 'A', E 420 to E 422 with 'G', and E 1518 and E
        ' 1520 with 'D'.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1519', 'Alcole  Benzilico', 'D', 'Coad.  (Solvente)', 0, '','')"
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1520', '1,2­Propandiolo', 'D', 'Umidificante  (Inserito  Con  Direttiva', 0, '','')"
        ' LIKE '%Propandiolo%' on additive_name returns this row and E 477, whose longer name
        ' contains the same word after an apostrophe. The two rows have different categories, 'D'
        ' here and 'G' there.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
        ' This is the last of the 388 rows. After a seed into an empty table, SELECT COUNT(*) FROM
        ' ms_additive should return 388.
        mGeneral.strSQL = "INSERT INTO ms_additive (additive_code, additive_name, additive_category, additive_group, animal, warning, description) VALUES ('E  1521', 'Polietilenglicole  8000', 'D', 'Antischiuma', 0, '','')"
        ' Each statement runs before the next one is built. If any call stops the method early,
        ' all earlier rows are already in ms_additive, and nothing in this method removes them.
        ' Running the method again from the start then meets the already-seeded case described for
        ' the method.
        mGeneral.Execute_Non_Query(mGeneral.strSQL)
    End Sub

End Module

' Drives each print from the form a user opens it from, then captures the pages that
' frmReportViewer has laid out and checks the texts on them. Report_Of schedules the capture
' before it runs the print, because the viewer is modal; the capture reads the private xRpt
' document, pages to the end, changes the zoom and exits, so that the print call can return. Texts
' takes the v attribute of each t element under /xdf, on one page element or on all of them.
' Open_Recipes shows the recipe list with the named recipe current, which the recipe prints then
' use.
Imports System.Reflection
Imports System.Xml

''' <summary>Every print, through its caller as the program joins it, laid out by frmReportViewer from its template.</summary>
Public Class ReportTests

    Public Sub New()
        Open_Fresh_Database()
    End Sub

    ''' <summary>Runs print, which shows a report, and returns the pages the viewer laid out once its preview is up.</summary>
    Private Function Report_Of(ByVal print As Action) As XmlDocument
        Dim x As XmlDocument = Nothing
        ' The page label begins with "Of" once the layout is finished and the page count is shown,
        ' which is when the pages can be read.
        When_Ready(Function() Forms.frmReportViewer.Visible AndAlso Forms.frmReportViewer.lblNum_Pages.Text.StartsWith("Of"),
                   Sub()
                       Dim v As frmReportViewer = Forms.frmReportViewer
                       ' xRpt is a private field, so it is read through reflection.
                       x = CType(GetType(frmReportViewer).GetField("xRpt", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(v), XmlDocument)
                       ' The page box pages the preview and the zoom box zooms it.
                       v.txtCurrent_Page.Value = v.txtCurrent_Page.Maximum
                       v.cboZoom.SelectedIndex = 5
                       ' Exit closes the viewer so that print() returns.
                       v.btnExit.PerformClick()
                   End Sub)
        print()
        ' Nothing here means the viewer never showed a finished preview.
        Assert.NotNull(x)
        Return x
    End Function

    Private Function Texts(ByVal x As XmlDocument, Optional ByVal sPage As String = "*") As List(Of String)
        ' With "*" the path takes the texts of every page; a name such as "p1" keeps them to that
        ' page.
        Return x.SelectNodes("/xdf/" & sPage & "/t/@v").Cast(Of XmlNode).Select(Function(n) n.Value).ToList
    End Function

    Private Function Open_Recipes(ByVal sSelect As String) As Stampe1
        Dim f As Stampe1 = Forms.Stampe1
        ' Only the edit right is set, which the prints here need.
        f.bEdit = True
        f.Show()
        For i As Integer = 0 To f.Grid.RowCount - 1
            If CStr(f.Grid("recipe_name", i).Value) = sSelect Then f.Grid.CurrentCell = f.Grid("recipe_name", i)
        Next
        Return f
    End Function

    <Fact>
    Public Sub Additive_List_Lays_Every_Additive_Over_Numbered_Pages()
        Dim f As New frmAdditive
        f.Show()
        Dim x = Report_Of(Sub() f.btnPrint.PerformClick())
        ' Pages are the child elements of the root whose names begin with "p".
        Dim iPages As Integer = x.DocumentElement.ChildNodes.Cast(Of XmlNode).Count(Function(n) n.Name.StartsWith("p"))
        Assert.True(iPages > 3)
        Assert.Contains("Curcumina", Texts(x, "p1"))
        Assert.Contains("Estratto  Di  Quillaia", Texts(x, "p" & iPages))    ' codes sort as text: E  999 is last
        Assert.Contains("Page 1 of " & iPages, Texts(x, "p1"))
        Assert.Contains("Page " & iPages & " of " & iPages, Texts(x, "p" & iPages))
        ' 388 texts beginning "E " matches the 388 seeded additives, so each additive is printed
        ' once.
        Assert.Equal(388, x.SelectNodes("/xdf/*/t[@s='text' and starts-with(@v, 'E ')]").Count)
    End Sub

    <Fact>
    Public Sub Recipe_Form_Shows_Lines_Totals_And_Limits_From_Menu_And_Toolbar()
        Dim f = Open_Recipes("Base Bianca")
        ' The menu item and the toolbar button must each give the same report.
        For Each print As Action In {Sub() f.mnuPrint_Selected.PerformClick(), Sub() f.btnPrint_Selected.PerformClick()}
            Dim t = Texts(Report_Of(print))
            Assert.Contains("Base Bianca", t)
            Assert.Contains("Destrosio", t)
            Assert.Contains("3.3557", t)     ' 50 of 1490, in percent
            Assert.Contains("24.2282", t)    ' total sugar
            Assert.Contains("17.6000", t)    ' the min sugar of the mg 5 range
            ' 1.40 per kg over 1.49 kg comes to about 2.084.
            Assert.Contains("2.0840", t)     ' total amount: the cost of the batch of 1490
            Assert.DoesNotContain("Cioccolato", t)
        Next
    End Sub

    <Fact>
    Public Sub Recipe_Ingredients_List_Each_Recipe_From_Menu_And_Toolbar()
        Dim f = Open_Recipes("Base Bianca")
        For Each print As Action In {Sub() f.mnuPrint_All_Recipe_Ingredients.PerformClick(), Sub() f.btnPrint_All_Recipe_Ingredients.PerformClick()}
            Dim t = Texts(Report_Of(print))
            ' The recipe's name appears exactly once, so each recipe is listed a single time.
            Assert.Equal(1, t.Where(Function(s) s = "Cioccolato").Count)
            Assert.Contains("Cacao in Polvere 22-24", t)
            Assert.Contains("3000.0000", t)  ' the milk of Cioccolato
            ' The recipe totals 4500, so its 3000 of milk scaled to 5000 is 3000 * 5000 / 4500 =
            ' 3333.3333.
            Assert.Contains("3333.3333", t)  ' its share of the recalculated 5000
        Next
    End Sub

    <Fact>
    Public Sub Two_Column_Prints_List_Every_Recipe()
        Dim f = Open_Recipes("Base Bianca")
        Dim x = Report_Of(Sub() f.mnuPrint_All_Recipe_2_Column.PerformClick())
        Assert.Contains("Cioccolato", Texts(x))
        Assert.Contains("67.1141", Texts(x))    ' the milk of Base Bianca, in percent
        x = Report_Of(Sub() f.btnPrint_All_Recipe_2_Column.PerformClick())
        Assert.Contains("Saccarosio", Texts(x))
        Assert.Contains("0.2640", Texts(x))     ' unit cost per kg times qty in grams: 1.20 * 220 / 1000
    End Sub

    <Fact>
    Public Sub Label_Dialog_Fills_The_Label_From_The_Recipe_And_Shows_It_Once()
        Dim f = Open_Recipes("Base Bianca")
        Dim x As XmlDocument = Nothing
        Dim iShown As Integer = 0
        When_Ready(Function() Forms.frmPrint_Label.Visible,
                   Sub()
                       Dim l = Forms.frmPrint_Label
                       ' The dates are set straight on the pickers so the label's dates are known.
                       l.dtpProd.Value = #12/1/2026#
                       l.dtpScad.Value = #3/1/2027#
                       l.txtConserv.Text = "-18 °C"
                       l.txtLotto.Text = "L42"
                       ' Fill_Label is called directly to check the ingredient text, which lists
                       ' the recipe's ingredients as one string in a fixed order.
                       Dim rs = l.Fill_Label()
                       Assert.Equal("Latte Intero, Saccarosio, Glucosio Atomizzato DE 38, Panna 35%, Destrosio, Latte Magro in Polvere", rs(0).ingredient)
                       x = Report_Of(Sub() l.btnPrint.PerformClick())
                   End Sub)
        ' Counts how often the viewer is shown, to prove the label shows it once.
        AddHandler Forms.frmReportViewer.Shown, Sub() iShown += 1
        f.mnuPrint_Label.PerformClick()
        Dim t = Texts(x)
        Assert.Contains("Base Bianca", t)
        Assert.Contains("L42", t)
        Assert.Contains("-18 °C", t)
        ' The expiry date reaches the label in ISO form.
        Assert.Contains("2027-03-01T00:00:00", t)
        Assert.Contains("Latte Intero, Saccarosio, Glucosio Atomizzato DE 38, Panna 35%, Destrosio, Latte Magro in Polvere", t)
        Assert.Equal(1, iShown)
        ' With the default position the recipe name's left edge lies in the left half, that is
        ' below 827 / 2.
        Assert.True(CInt(x.SelectSingleNode("/xdf/p1/t[@v='Base Bianca']/@l").Value) < 827 / 2)
    End Sub

    <Fact>
    Public Sub Label_On_The_Right_Stands_Right_Of_The_Middle_Of_The_Page()
        Dim f = Open_Recipes("Base Bianca")
        Dim x As XmlDocument = Nothing
        When_Ready(Function() Forms.frmPrint_Label.Visible,
                   Sub()
                       ' The right-hand option is chosen with a real mouse click.
                       Click(Forms.frmPrint_Label.optRight)
                       x = Report_Of(Sub() Forms.frmPrint_Label.btnPrint.PerformClick())
                   End Sub)
        f.mnuPrint_Label.PerformClick()
        ' The label fills exactly one page.
        Assert.Equal(1, x.SelectNodes("/xdf/*[starts-with(name(), 'p')]").Count)
        Assert.True(CInt(x.SelectSingleNode("/xdf/p1/t[@v='Base Bianca']/@l").Value) > 827 / 2)
    End Sub

End Class

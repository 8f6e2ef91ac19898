' Lays out the rows of a DataTable as pages according to an XML layout file, then shows those
' pages in a print preview and prints them. On Load, the layout's setting, stylesheet, variable
' and groupsheet sections are read into fields and arrays. Once the form is shown, Generate_Report
' walks every row and writes page, report, group and detail sections as compact XML objects into a
' second document, with one pN element per page; it moves to a new column or page whenever a
' section would pass the page-footer line. A Value/Prev_Value checkpoint on report variables lets
' an overflowing section be regenerated on the next page without running its expressions twice.
' The PrintDocument's BeginPrint, PrintPage and EndPrint handlers then replay the page elements
' for both the preview and the printer, so the caller must set rs and strXML_Path before the form
' loads; all coordinates are hundredths of an inch.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Xml
Imports System.Xml.XPath

Public Class frmReportViewer

    'Scroll Preview Control When Wheel Rotated
    Private Const WM_VSCROLL As Integer = &H115
    ''' <summary>
    ''' Scroll codes passed as the wParam of WM_VSCROLL to the preview control: page up, page down
    ''' and end of scroll, with their standard Win32 values.
    ''' </summary>
    Private Const SB_PAGEUP As Integer = 2
    Private Const SB_PAGEDOWN As Integer = 3
    Private Const SB_ENDSCROLL As Integer = 8

    'Variable send from caller form
    Friend strSQL As String                                 'SQL Statement
    ''' <summary>
    ''' Rows drive the whole report. The table must be assigned before the form loads, because Load
    ''' sets PB's range from its row count and Read_Variable may read a "field" default from row
    ''' iRow, which is still 0 at that point.
    ''' </summary>
    Friend rs As DataTable                              'RecordSet
    ''' <summary>
    ''' Path of the layout XML that Load reads into x; a missing or malformed file makes x.Load
    ''' throw before any section is read.
    ''' </summary>
    Friend strXML_Path As String                            'Report XML Path
    ''' <summary>
    ''' The caller may preset the paper fields, but Read_Setting overwrites each one that the
    ''' layout's setting element names. The same hundredths-of-an-inch unit is used for every top,
    ''' left, width and height in the layout and in the generated pages.
    ''' </summary>
    Friend PaperHeight As Integer                           'Paper Height in Hundredths of an Inch
    Friend PaperWidth As Integer                            'Paper Width in Hundredths of an Inch
    Friend PaperName As String                              'Paper Name
    ''' <summary>
    ''' When True, the page's vertical extent is PaperWidth rather than PaperHeight, both for
    ''' MaxDetailTop and for the document's page settings.
    ''' </summary>
    Friend Landscape As Boolean = False                     'Paper Landscape or Portrait (TRUE = Landscape)
    ''' <summary>
    ''' Set only after Print has run from a print dialog that returned OK, just before the form
    ''' closes itself.
    ''' </summary>
    Friend bPrinted As Boolean
    Friend bReload As Boolean
    Friend sReport_Title As String                          'Report Title

    'Variable for Print
    Private WithEvents oDoc As PrintDocument
    ''' <summary>
    ''' Hard margins of the chosen printer, subtracted from every x and y when drawing. Both stay 0
    ''' for the on-screen preview and are filled in only after the print dialog returns OK, so later
    ''' preview refreshes also use them.
    ''' </summary>
    Private PrinterLeftMargin As Integer = 0
    Private PrinterTopMargin As Integer = 0
    ''' <summary>
    ''' Created only after generation finishes; WithEvents lets the click and wheel handlers attach
    ''' to each new instance.
    ''' </summary>
    Private WithEvents PPC As PrintPreviewControl

    'Variable for XML
    Private x As XmlDocument
    ''' <summary>
    ''' Generated report: a root xdf holding setting, stylesheet and one element per page named p1,
    ''' p2 and so on. nRpt sits on the root between pages and on the current page element while
    ''' objects are appended; printing moves it the same way.
    ''' </summary>
    Private xRpt As XmlDocument
    Private N As XPathNavigator
    Private nRpt As XPathNavigator

    'Variable for Counter
    Private iCurrent_Page As Integer
    ''' <summary>
    ''' Number of the page element nRpt is on during printing; oDoc_PrintPage increments it after
    ''' each page.
    ''' </summary>
    Private iCurrent_Print_Page As Integer
    ''' <summary>
    ''' Count of page elements created so far. It names the next pN element and feeds the "page"
    ''' formula, and after generation it equals the total page count.
    ''' </summary>
    Private iCurrent_Generate_Page As Integer
    Private iNum_Pages As Integer

    'Variable for ARGB Color
    Private ArrColor() As String

    'Default Font
    Private sFont_Name As String = "Arial"
    ''' <summary>
    ''' The font name and size are form fields, not locals, so a label or t element that names
    ''' neither a style nor its own font reuses whatever the previous one set; Print_String updates
    ''' them too.
    ''' </summary>
    Private iFont_Size As Byte = 8

    'Variable for Adjust Font Alignment
    Private strFormat As New StringFormat

    'Variable for General Purpose
    Private sChild As String
    ''' <summary>
    ''' Measuring surface created in Generate_Report and used only by Get_Height.
    ''' </summary>
    Private g As Graphics
    ''' <summary>
    ''' Group definitions indexed from 1 to iNum_Group in groupsheet order, where level 1 is the
    ''' outermost. Slot 0 stays empty because Read_group increments the counter before each ReDim.
    ''' </summary>
    Private arrGroup() As oGroup
    Private iNum_Group As Integer = 0
    ''' <summary>
    ''' Variables indexed from 0 to iNum_Variable, which is -1 when none are defined. The array
    ''' stays Nothing when the layout has no variable section, which is why the reset and checkpoint
    ''' loops test IsNothing first.
    ''' </summary>
    Private arrVariable() As oVariable
    Private iNum_Variable As Integer = -1
    ''' <summary>
    ''' Styles indexed from 0 to iNum_Style. sName_To_Find is the key read by Find_Name during
    ''' Array.FindIndex, so it must be set immediately before each search.
    ''' </summary>
    Private arrStyle() As oStyle
    Private sName_To_Find As String
    Private iNum_Style As Integer = -1

    'Variable for Report Layout
    Private iColumn_Width As Integer = 0
    ''' <summary>
    ''' Index of the last column, counted from 0; setting column="3,250" gives 2 here and a column
    ''' width of 250, so objects in columns 0, 1 and 2 are shifted left by 0, 250 and 500.
    ''' </summary>
    Private iMax_Column As Integer
    Private iCurrent_Column As Integer
    Private iColumn_Left As Integer
    ''' <summary>
    ''' Gap added below PageHeaderHeight before the first body section of every page or column;
    ''' Print_String also subtracts it when mapping rotated text.
    ''' </summary>
    Private StartDetailTop As Integer
    ''' <summary>
    ''' Minimum height of one detail row; a detail taller than this still advances by its measured
    ''' height.
    ''' </summary>
    Private DetailHeight As Integer
    ''' <summary>
    ''' Extra space reserved under each detail row for the detail_line section, counted both in the
    ''' fit check and in the advance.
    ''' </summary>
    Private DetailLineHeight As Integer = 0
    ''' <summary>
    ''' Lowest y a body section may reach: the page length minus PageFooterHeight. The page footer
    ''' is drawn starting at this y.
    ''' </summary>
    Private MaxDetailTop As Integer
    ''' <summary>
    ''' Y where the next section starts on the current page and column. Every fit check compares
    ''' against it, and group footers may push it past MaxDetailTop on purpose to force a break.
    ''' </summary>
    Private CurrentDetailTop As Integer
    ''' <summary>
    ''' Section heights read from the setting element. The page header height only offsets the body
    ''' start; the other three act as minimum heights for their sections.
    ''' </summary>
    Private PageHeaderHeight As Integer = 0
    Private PageFooterHeight As Integer = 0
    Private ReportHeaderHeight As Integer = 0
    Private ReportFooterHeight As Integer = 0

    ''' <summary>
    ''' Index into rs.Rows of the row being generated. Group, report and page footers step it back
    ''' by one while they render, so their fields show the last row already placed, and then restore
    ''' it.
    ''' </summary>
    Private iRow As Integer

    ''' <summary>
    ''' Set by any label using the pageofpages formula; it makes Generate_Report run the second pass
    ''' that fills in "Page n of m".
    ''' </summary>
    Private bUse_Page_Of_Page As Boolean

    ''' <summary>
    ''' Win32 SendMessage, used only to send scroll messages to the preview control's window handle.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    End Function

#Region " Constructor dan Destruktor Form "

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#End Region

#Region " Print "

    ''' <summary>
    ''' Offers the print dialog with the page range limited to the generated pages. On OK, it prints
    ''' the already generated page elements to the chosen printer and closes the form with bPrinted
    ''' set. An exception from the dialog or from printing is shown in a message box and leaves the
    ''' form open; the dialog is disposed in every case.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, _
           ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim dlgPrint As New System.Windows.Forms.PrintDialog()
        dlgPrint.UseEXDialog = True

        Try
            ' Minimum and maximum bound the page range the dialog accepts to 1..iNum_Pages; From
            ' and To preselect the whole report.
            With oDoc.PrinterSettings
                .FromPage = 1
                .ToPage = iNum_Pages
                .MinimumPage = 1
                .MaximumPage = iNum_Pages
            End With

            dlgPrint.Document = oDoc
            dlgPrint.AllowSomePages = True
            ' Choosing Current Page makes oDoc_BeginPrint start at iCurrent_Page, the page
            ' selected in the spinner.
            dlgPrint.AllowCurrentPage = True

            If dlgPrint.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                With oDoc
                    ' Read only after OK because the hard margins belong to the printer picked in
                    ' the dialog; Print_Object and Print_String subtract them from every
                    ' coordinate.
                    PrinterTopMargin = CInt(dlgPrint.PrinterSettings.DefaultPageSettings.HardMarginY)
                    PrinterLeftMargin = CInt(dlgPrint.PrinterSettings.DefaultPageSettings.HardMarginX)
                    ' The paper size is set again on the document after the dialog, using the
                    ' report's paper name and its width and height in hundredths of an inch.
                    .DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize(PaperName, PaperWidth, PaperHeight)
                    ' The preview leaves its own controller on the document; printing goes to the printer.
                    .PrintController = New StandardPrintController
                    .Print()
                End With

                bPrinted = True
                Me.Close()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

        dlgPrint.Dispose()

    End Sub

    ''' <summary>
    ''' Giving the preview control focus on click lets it receive MouseWheel events, which go to the
    ''' focused control.
    ''' </summary>
    Private Sub PPC_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles PPC.MouseClick
        'Member Focus Ke Control PrintPreviewControl
        PPC.Focus()
    End Sub

    ''' <summary>
    ''' Maps each wheel event to one page step of the preview's vertical scroll bar: a negative
    ''' Delta, which is rolling toward the user, pages down; zero or a positive Delta pages up.
    ''' </summary>
    Private Sub PPC_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles PPC.MouseWheel
        'Scroll PrintPreview Control Ketika Mouse
        'Wheel Bergerak

        If e.Delta < 0 Then
            'Down
            SendMessage(PPC.Handle, WM_VSCROLL, CType(SB_PAGEDOWN, IntPtr), IntPtr.Zero)
        Else
            'Up
            SendMessage(PPC.Handle, WM_VSCROLL, CType(SB_PAGEUP, IntPtr), IntPtr.Zero)
        End If

        'Matikan Scrolling Acceleration
        SendMessage(PPC.Handle, WM_VSCROLL, CType(SB_ENDSCROLL, IntPtr), IntPtr.Zero)

    End Sub

#End Region

#Region " Viewer "

    ''' <summary>
    ''' Generation runs after the form is visible, so Panel1 and PB can be painted while the rows
    ''' are processed.
    ''' </summary>
    Private Sub frmReportViewer_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Generate_Report()
    End Sub

    Private Sub frmReportViewer_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        'Supaya Saat di Resize Msgbox Tetap pada Posisi tengah
        Panel1.Left = CInt((Me.Width - Panel1.Width) / 2)
        Panel1.Top = CInt((Me.Height - Panel1.Height) / 2)
    End Sub

    ''' <summary>
    ''' Drops the form's references to the layout document and the row table; the caller's DataTable
    ''' object itself is left untouched here.
    ''' </summary>
    Private Sub frmViewer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
     Handles MyBase.FormClosing
        x = Nothing
        rs = Nothing
    End Sub

    ''' <summary>
    ''' Prepares everything Generate_Report needs from the layout: the window title, the shared
    ''' string format, then the setting, style, variable and group tables read through N in that
    ''' order. Read_Setting runs first because it may replace the caller's paper values.
    ''' </summary>
    Private Sub frmViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles MyBase.Load

        Me.Text = System.Windows.Forms.Application.ProductName & " - " & sReport_Title
        ' Word trimming cuts text that does not fit its box at a word boundary; the same
        ' StringFormat serves both Get_Height measurement and Print_String drawing, and each style
        ' or a attribute overwrites its alignment.
        strFormat.Trimming = StringTrimming.Word
        ' Text is not clipped to its box: Mono's printer drops clipped text whole.
        strFormat.FormatFlags = StringFormatFlags.NoClip

        'Urungkan Inisialisasi Page Of Page
        bUse_Page_Of_Page = False

        ' N is created once here and repositioned by Goto_Path for every later read or section
        ' generation.
        x = New XmlDocument
        x.Load(strXML_Path)
        N = x.CreateNavigator

        Read_Setting()
        Read_Style()
        Read_Variable()
        Read_group()

        ' PB's range runs from 0 to the row count; Generate_Page_Footer sets its Value to iRow at
        ' each page end.
        PB.Minimum = 0
        PB.Maximum = rs.Rows.Count

    End Sub

    ''' <summary>
    ''' Builds every page before anything is shown. It resets group and variable state, creates the
    ''' print document and a measuring Graphics, seeds xRpt with setting and stylesheet copies, then
    ''' streams rows through group footers, group headers and details, and closes with the report
    ''' and page footers. The total page count is known only at the end, so page-of-pages text is
    ''' patched in afterwards. Only then is the preview control created and bound to oDoc, whose
    ''' print events replay the page elements.
    ''' </summary>
    Private Sub Generate_Report()

        Dim i, j As Integer
        Dim TotalPage As String
        Dim page As Integer

        'Calculate Maximum Top When Object is Saved to Next Page
        If Landscape = True Then
            page = Me.PaperWidth
        Else
            page = Me.PaperHeight
        End If
        ' Example: portrait, PaperHeight 1100 and PageFooterHeight 100 give MaxDetailTop 1000. In
        ' landscape with PaperWidth 850 the result is 750, because the short side becomes the
        ' page's height.
        MaxDetailTop = page - PageFooterHeight

        ' Current_Value Nothing makes the first row differ at every level, since a string compared
        ' with Nothing is never equal. Footer_Printed True keeps footers from being emitted before
        ' any header has opened the group.
        For i = 1 To iNum_Group
            arrGroup(i).Current_Value = Nothing
            'Sehingga Saat Report Dibuka Group Header Tidak Akan Ditampilkan
            arrGroup(i).Footer_Printed = True
        Next

        ' Prev_Value is reset as well as Value, so a rollback in Is_Page_Is_Full before any
        ' checkpoint still lands on the defaults.
        If Not IsNothing(arrVariable) Then
            For i = 0 To arrVariable.Length - 1
                arrVariable(i).Value = arrVariable(i).Default_Value
                arrVariable(i).Prev_Value = arrVariable(i).Default_Value
            Next
        End If

        'Create Preview
        oDoc = New PrintDocument()
        ' PaperSize takes hundredths of an inch, the same unit as the layout, so page coordinates
        ' need no conversion.
        oDoc.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize(PaperName, PaperWidth, PaperHeight)
        oDoc.DefaultPageSettings.Landscape = Landscape

        'Create Graphics Device Context for Measure String, in hundredths of an inch as the pages are drawn
        g = Graphics.FromImage(New Bitmap(1, 1))
        ' With 0.01-inch units, MeasureString in Get_Height returns heights in the layout's own
        ' unit: a string 0.14 inch tall measures as 14.
        g.PageUnit = GraphicsUnit.Inch : g.PageScale = 0.01F
        g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        g.SmoothingMode = SmoothingMode.None
        g.InterpolationMode = InterpolationMode.NearestNeighbor
        g.CompositingQuality = CompositingQuality.Default

        'Create XML Document Report
        xRpt = New XmlDocument

        ' Seeds the report document with the paper settings; landscape is written as 0 or 1, since
        ' CInt(True) is -1 in VB and Math.Abs turns it into 1.
        xRpt.LoadXml("<xdf><setting paper=" & """" & PaperName & """" & _
                     " width=" & """" & PaperWidth.ToString & """" & _
                     " height=" & """" & PaperHeight.ToString & """" & _
                     " landscape=" & """" & Math.Abs(CInt(Landscape)).ToString & """" & _
                     "/><stylesheet></stylesheet></xdf>")

        ' nRpt starts on the xdf root; page elements are appended as its children after setting
        ' and stylesheet.
        nRpt = xRpt.DocumentElement.CreateNavigator
        'Create Style
        If nRpt.MoveToChild("stylesheet", "") = True Then
            ' Each style is copied as a style element, with colors stored as packed ARGB integers
            ' from ToArgb and booleans as 0 or 1. The loop is skipped when iNum_Style is -1, and
            ' nRpt returns to the root afterwards so the pages are appended beside the stylesheet.
            For i = 0 To iNum_Style
                sChild = "<style name=" & """" & arrStyle(i).Name & """" & _
                         " type=" & """" & arrStyle(i).Type & """" & _
                         " align=" & """" & arrStyle(i).Align & """" & _
                         " format=" & """" & arrStyle(i).Format & """" & _
                         " font_name=" & """" & arrStyle(i).Font_Name & """" & _
                         " font_size=" & """" & arrStyle(i).Font_Size.ToString & """" & _
                         " bold=" & """" & Math.Abs(CInt(arrStyle(i).Bold)).ToString & """" & _
                         " italic=" & """" & Math.Abs(CInt(arrStyle(i).Italic)).ToString & """" & _
                         " underline=" & """" & Math.Abs(CInt(arrStyle(i).Underline)).ToString & """" & _
                         " fore_color=" & """" & arrStyle(i).Fore_Color.ToArgb.ToString & """" & _
                         " back_color=" & """" & arrStyle(i).Back_Color.ToArgb.ToString & """" & _
                         " border_color=" & """" & arrStyle(i).Border_Color.ToArgb.ToString & """" & _
                         " border_top=" & """" & arrStyle(i).Border_Top.ToString & """" & _
                         " border_bottom=" & """" & arrStyle(i).Border_Bottom.ToString & """" & _
                         " border_left=" & """" & arrStyle(i).Border_Left.ToString & """" & _
                         " border_right=" & """" & arrStyle(i).Border_Right.ToString & """" & _
                         "/>"
                nRpt.AppendChild(sChild)
            Next
            nRpt.MoveToParent()
        End If
        ' Panel1 is shown and painted now because the row loop runs on the UI thread; only the
        ' DoEvents in Generate_Page_Footer lets the form repaint during generation.
        Panel1.Visible = True
        PB.Value = 0
        Panel1.Refresh()

        ' With iCurrent_Generate_Page at 0, the first Generate_Page_Header creates p1.
        iRow = 0
        iCurrent_Page = 1
        iCurrent_Generate_Page = 0

        ' The page header goes first, so the report header starts below it, at PageHeaderHeight +
        ' StartDetailTop on page 1.
        Generate_Page_Header()
        Generate_Report_Header()

        ' For each row, group levels are checked from outermost to innermost. A change at level i
        ' closes the open footers from the innermost level up to i, stores the new value and opens
        ' level i with a header, before the row's detail is emitted.
        While iRow < rs.Rows.Count
            'Default is Change Group
            'Use For Detail
            For i = 1 To iNum_Group
                ' Example with groups Region then City and rows (A,X), (A,Y), (B,Y). Row 0 opens
                ' headers 1 and 2. Row 1 changes only City, so it emits footer 2 and then header
                ' 2. Row 2 changes Region: footers 2 and 1, then header 1; City was cleared to
                ' Nothing by its footer, so level 2 also counts as changed and header 2 follows.
                If rs.Rows(iRow).Item(arrGroup(i).Field_Name).ToString.CompareTo(arrGroup(i).Current_Value) <> 0 Then
                    'Generate Group Footer
                    For j = iNum_Group To i Step -1
                        ' Only open groups, those with Footer_Printed False, get a footer here. On
                        ' the first row every group is still closed, so no footer appears.
                        If arrGroup(j).Footer_Printed = False Then Generate_Group_Footer((j))
                    Next

                    'Assign Current Group Field Value
                    arrGroup(i).Current_Value = rs.Rows(iRow).Item(arrGroup(i).Field_Name).ToString

                    'Generate Group Header
                    If arrGroup(i).Footer_Printed = True Then Generate_Group_Header(i)
                End If
            Next

            ' Every row yields exactly one detail call after its group transitions; iRow advances
            ' only here.
            Generate_Detail()
            iRow += 1
        End While

        ' After the last row, Generate_Group_Footer is called for every level, innermost first;
        ' iRow now equals the row count, so the footers' step back by one lands on the last row.
        For i = iNum_Group To 1 Step -1
            Generate_Group_Footer(i)
        Next

        ' The report footer is added only when the layout has that section, and the final page
        ' footer then closes the last page element and returns nRpt to the root.
        If Goto_Path("report_footer") Then Generate_Report_Footer()
        Generate_Page_Footer()

        'Get the TOTAL page number
        iNum_Pages = iCurrent_Generate_Page

        'Reset Counter
        lblNum_Pages.Text = "Of " & iNum_Pages.ToString
        ' The spinner's range and value are set only after generation, once the page count is
        ' known.
        txtCurrent_Page.Minimum = 1
        txtCurrent_Page.Maximum = iNum_Pages
        txtCurrent_Page.Value = 1

        ' Second pass: visits every page element and every object on it, but examines attributes
        ' only on t elements. An element carrying fo="pop" has its serialized XML rewritten so
        ' that attribute becomes v="Page n of m"; page 3 of 12 yields v="Page 3 of 12", and large
        ' numbers get the culture's group separator, e.g. 1,234.
        If bUse_Page_Of_Page = True Then
            'Set Page Of Page
            'Hanya Class Page Yang Dicari

            nRpt.MoveToChild("p1", "")
            ' iCurrent_Page counts pages during this pass; it is reset to 1 afterwards for the
            ' spinner.
            iCurrent_Page = 0

            Do 'Loop dari Page 1 Sapai Page Terakhir
                iCurrent_Page += 1

                nRpt.MoveToFirstChild() 'Masuk ke Element di Bawah Page
                Do      'Loop Element di Bawah Page, Oleh Karena Itu Tidak Ada
                    'Pemeriksaan Pada Nama Element Sehingga Halaman Kosong Juga Akan Diproses   
                    '(Last Page Dan Halaman Kosong Diantara 2 Halaman Berisi)

                    'Biasanya Attribute "Format" Yang Memberikan Error
                    'Tambahkan Pemeriksaan Name Class Yang Hanya Ada Text
                    If nRpt.Name = "t" Then
                        nRpt.MoveToFirstAttribute()
                        Do      'Loop Attribute

                            'Ganti Attribute Format Dengan Pop
                            If nRpt.Name = "fo" Then
                                If nRpt.Value = "pop" Then
                                    nRpt.MoveToParent()
                                    ' The replacement text no longer contains fo, so restarting
                                    ' the attribute walk at the element's first attribute cannot
                                    ' match the same element again.
                                    TotalPage = Replace(nRpt.OuterXml, ("fo=""pop"""), "v=""Page " & Format(iCurrent_Page, "#,##0") & " of " & Format(iNum_Pages, "#,##0") & """")
                                    nRpt.OuterXml = TotalPage
                                    nRpt.MoveToFirstAttribute()
                                End If
                            End If

                        Loop While (nRpt.MoveToNextAttribute())
                        nRpt.MoveToParent()
                    End If

                Loop While nRpt.MoveToNext() 'Pindah Element
                ' Back to the page element, so MoveToNext moves on to the next sibling page.
                nRpt.MoveToParent()

            Loop While nRpt.MoveToNext()    'Pindah ke Page Berikutnya
            ' Returns nRpt to the xdf root, where oDoc_BeginPrint expects it.
            nRpt.MoveToParent()
        End If

        iCurrent_Page = 1
        Panel1.Visible = False

        ' A new preview control is made for each generation, docked to fill Preview_Panel.
        PPC = New System.Windows.Forms.PrintPreviewControl()
        PPC.Dock = System.Windows.Forms.DockStyle.Fill
        Preview_Panel.Controls.Add(Me.PPC)

        ' SelectedIndexChanged fires only when the index actually changes, so stepping through -1
        ' forces the handler to apply preset 3, a zoom of 1, to the new control.
        cboZoom.SelectedIndex = -1
        cboZoom.SelectedIndex = 3

        ' Assigning the document makes the preview run oDoc's BeginPrint, PrintPage and EndPrint
        ' handlers, which draw the page elements.
        PPC.Document = oDoc
    End Sub

    ''' <summary>
    ''' Starts a new page. It resets the column and top, appends the next pN element under the root,
    ''' moves nRpt into it, and emits page_header at top 0 when the layout has one.
    ''' </summary>
    Private Sub Generate_Page_Header()

        iCurrent_Column = 0
        iColumn_Left = 0
        CurrentDetailTop = 0

        iCurrent_Generate_Page = iCurrent_Generate_Page + 1
        ' Page names must stay unique and sequential, because this MoveToChild and oDoc_BeginPrint
        ' find pages by name, and printing walks them by sibling order.
        nRpt.AppendChild("<p" & iCurrent_Generate_Page.ToString & "></p" & iCurrent_Generate_Page.ToString & ">")
        nRpt.MoveToChild("p" & iCurrent_Generate_Page.ToString, "")

        If Goto_Path("page_header") Then
            Generate_Object(0)
            nRpt.AppendChild(sChild)
        End If
        ' Body sections start at a fixed offset regardless of the page header's measured height:
        ' PageHeaderHeight 150 plus StartDetailTop 20 gives 170.
        CurrentDetailTop = PageHeaderHeight + StartDetailTop

    End Sub

    ''' <summary>
    ''' Closes the current page. It updates PB with the rows done so far, lets pending window
    ''' messages run, and emits page_footer at MaxDetailTop in column 0. It then returns nRpt to the
    ''' root so the next Generate_Page_Header appends a sibling page; every header call must be
    ''' paired with exactly one call here.
    ''' </summary>
    Private Sub Generate_Page_Footer()

        If iRow > 0 Then PB.Value = iRow
        Application.DoEvents()
        If Goto_Path("page_footer") Then
            iColumn_Left = 0
            ' When a break happens before any row is placed, iRow becomes -1 here; Generate_String
            ' then renders its field attributes as empty text instead of reading a row.
            iRow -= 1
            Generate_Object(MaxDetailTop)
            nRpt.AppendChild(sChild)
            iRow += 1
        End If
        nRpt.MoveToParent()

    End Sub

    ''' <summary>
    ''' Emits group_header&lt;Level&gt; at the current top, breaking to a new column or page when
    ''' needed, and marks the group open even when the layout has no such section. Variables are
    ''' checkpointed first, so a break can roll back any expression the header ran.
    ''' </summary>
    Private Sub Generate_Group_Header(ByVal Level As Integer)

        If Goto_Path("group_header" & Level.ToString) Then
            Set_Variable_Prev_Value_To_Current_Value()

            Dim ObjHeight As Integer = 0

            ' A New_Page group checks only whether the current top is already past MaxDetailTop.
            ' That is the case after a New_Page footer has pushed it there, so the header opens a
            ' fresh page or column; the top then advances by Header_Height without measuring.
            If arrGroup(Level).New_Page = True Then
                'If Group Ini Harus Loncat Halaman
                'Periksa Apakah Muat Di Halaman Yang Sekarang
                If Is_Page_Is_Full(CurrentDetailTop) = True Then
                    ' Is_Page_Is_Full generated the page footer and header, which moved N to other
                    ' sections, so N must be sent back to this header before generating it.
                    Goto_Path("group_header" & Level.ToString)
                End If
                Generate_Object(CurrentDetailTop)
                nRpt.AppendChild(sChild)

                CurrentDetailTop += arrGroup(Level).Header_Height
            Else
                ' Measured first at the current top, and the taller of the result and
                ' Header_Height is used: measured 40 against Header_Height 30 gives 40. If
                ' CurrentDetailTop + 40 passes MaxDetailTop, the section is regenerated at the new
                ' top, because the page footer and header overwrote sChild and the first pass used
                ' old coordinates.
                ObjHeight = Generate_Object(CurrentDetailTop)
                If arrGroup(Level).Header_Height > ObjHeight Then
                    ObjHeight = arrGroup(Level).Header_Height
                End If

                'Periksa Apakah Group Header Yang Akan Ditampilkan Bisa Masuk Ke Halaman Yang Sekarang
                If Is_Page_Is_Full(CurrentDetailTop + ObjHeight) = True Then
                    'Bring The Last Detail Row to This Page
                    Goto_Path("group_header" & Level.ToString)
                    Generate_Object(CurrentDetailTop)
                End If
                ' sChild holds the header as generated last, at whichever top ended up valid.
                nRpt.AppendChild(sChild)
                CurrentDetailTop += ObjHeight
            End If

        End If

        'Set Bahwa Group Header Telah Ditampilkan
        arrGroup(Level).Footer_Printed = False

    End Sub

    ''' <summary>
    ''' Emits group_footer&lt;Level&gt; and an optional group_footer_line&lt;Level&gt; using the
    ''' previous row's values. It then clears Current_Value and sets Footer_Printed True, so the
    ''' group counts as closed and the next row reopens it with a header, whether or not the layout
    ''' has a footer section.
    ''' </summary>
    Private Sub Generate_Group_Footer(ByVal Level As Integer)

        If Goto_Path("group_footer" & Level.ToString) Then
            Set_Variable_Prev_Value_To_Current_Value()

            Dim ObjHeight As Integer = 0

            ' The footer belongs to the rows already placed, so its field values come from the
            ' previous row.
            iRow -= 1
            ' Footer_Bottom pins the footer so it ends at the footer line: MaxDetailTop 1000,
            ' Footer_Height 60 and Footer_Line_Height 5 put its top at 935, with no fit check. The
            ' top is then set to 1065, beyond MaxDetailTop, so the next section's fit check opens
            ' a new column or page.
            If arrGroup(Level).Footer_Bottom = True Then
                Generate_Object(MaxDetailTop - arrGroup(Level).Footer_Height - arrGroup(Level).Footer_Line_Height)
                nRpt.AppendChild(sChild)

                'Set Nilai Current Top Sesudah Footer Bottom
                CurrentDetailTop = MaxDetailTop + arrGroup(Level).Footer_Height + arrGroup(Level).Footer_Line_Height
            Else
                ' Measured like the header, but the fit check also reserves Footer_Line_Height for
                ' the footer line drawn beneath it.
                ObjHeight = Generate_Object(CurrentDetailTop)
                If arrGroup(Level).Footer_Height > ObjHeight Then
                    ObjHeight = arrGroup(Level).Footer_Height
                End If

                'Periksa Apakah Group Footer Yang Akan Ditampilkan Bisa Masuk Ke Halaman Yang Sekarang
                If Is_Page_Is_Full(CurrentDetailTop + ObjHeight + arrGroup(Level).Footer_Line_Height) = True Then
                    'Bring The Last Detail Row to This Page
                    Goto_Path("group_footer" & Level.ToString)
                    Generate_Object(CurrentDetailTop)
                End If
                nRpt.AppendChild(sChild)

                ' The footer line sits directly under the footer at its chosen height; its own
                ' size is not measured, and Footer_Line_Height stands for it.
                If Goto_Path("group_footer_line" & Level.ToString) Then
                    Generate_Object(CurrentDetailTop + ObjHeight)
                    nRpt.AppendChild(sChild)
                End If

                'Set Nilai Current Top Sesudah Footer
                If arrGroup(Level).New_Page = True Then
                    'Ini Diperlukan Terutaman Saat Sebelum Loncatan Halaman
                    'Ada Section Yang Dihilangkan.
                    CurrentDetailTop = MaxDetailTop + arrGroup(Level).Footer_Height
                Else
                    ' Without New_Page, the top advances by the footer plus its line. With
                    ' New_Page it goes to MaxDetailTop + Footer_Height, past the limit whenever
                    ' Footer_Height is above 0, so the next header's check forces a break. With
                    ' Footer_Height 0 it lands exactly on MaxDetailTop, and no break follows.
                    CurrentDetailTop += ObjHeight + arrGroup(Level).Footer_Line_Height
                End If
            End If
            ' Restores the row index stepped back above, so the main loop continues with the row
            ' that triggered the change.
            iRow += 1
        End If

        'Set Bahwa Group Footer Telah Printed
        'Set Agar Kalu Muncul Header Setelahnya Field Dinyatakan Sebagai Changed
        arrGroup(Level).Current_Value = Nothing
        arrGroup(Level).Footer_Printed = True

    End Sub

    ''' <summary>
    ''' The report header has no fit check; it is placed once, below the first page header, and
    ''' advances by the larger of its measured height and ReportHeaderHeight.
    ''' </summary>
    Private Sub Generate_Report_Header()
        If Goto_Path("report_header") Then
            Dim ObjHeight As Integer = 0

            ObjHeight = Generate_Object(CurrentDetailTop)
            If ReportHeaderHeight > ObjHeight Then
                ObjHeight = ReportHeaderHeight
            End If
            nRpt.AppendChild(sChild)

            CurrentDetailTop += ObjHeight
        End If
    End Sub

    ''' <summary>
    ''' Emits report_footer with the last row's values. It uses the same measure, check and
    ''' regenerate sequence as a detail, so a footer that does not fit moves to a new column or
    ''' page.
    ''' </summary>
    Private Sub Generate_Report_Footer()
        Dim ObjHeight As Integer = 0

        If Goto_Path("report_footer") Then
            Set_Variable_Prev_Value_To_Current_Value()

            ' Called after the row loop, when iRow equals the row count; stepping back gives the
            ' last row.
            iRow -= 1
            ObjHeight = Generate_Object(CurrentDetailTop)
            If ReportFooterHeight > ObjHeight Then
                ObjHeight = ReportFooterHeight
            End If

            'Periksa Apakah Report Footer Yang Akan Ditampilkan Bisa Masuk Ke Halaman Yang Sekarang
            If Is_Page_Is_Full(CurrentDetailTop + ObjHeight) = True Then
                'Bring The Last Detail Row to This Page
                Goto_Path("report_footer")
                Generate_Object(CurrentDetailTop)
            End If
            nRpt.AppendChild(sChild)
            iRow += 1

            N.MoveToNextNamespace()
        End If

    End Sub

    ''' <summary>
    ''' Emits one detail row and advances by its height. If the row plus DetailLineHeight would pass
    ''' MaxDetailTop, the page breaks and the row is regenerated at the new top. Example: top 960,
    ''' measured 30, DetailHeight 40, DetailLineHeight 5 and MaxDetailTop 1000 give 1005, so it
    ''' breaks; regenerated at 170, the next top is 215.
    ''' </summary>
    Private Sub Generate_Detail()

        If Goto_Path("detail") Then
            Dim ObjHeight As Integer = 0

            ' The checkpoint makes a regenerated row count once: if an expression adds Qty 3 to a
            ' total of 10, the overflow check restores 10 before the row runs again, so the total
            ' ends at 13 rather than 16.
            Set_Variable_Prev_Value_To_Current_Value()

            ObjHeight = Generate_Object(CurrentDetailTop)

            If DetailHeight > ObjHeight Then
                ObjHeight = DetailHeight
            End If

            'Periksa Apakah Detail Yang Akan Ditampilkan Bisa Masuk Ke Halaman Yang Sekarang
            If Is_Page_Is_Full(CurrentDetailTop + ObjHeight + DetailLineHeight) = True Then
                'Bring The Last Detail Row to This Page
                Goto_Path("detail")
                Generate_Object(CurrentDetailTop)
            End If
            nRpt.AppendChild(sChild)

            ' detail_line is drawn at the row's bottom edge; DetailLineHeight, not its own
            ' measured size, reserves its space.
            If Goto_Path("detail_line") Then
                Generate_Object(CurrentDetailTop + ObjHeight)
                nRpt.AppendChild(sChild)
            End If

            CurrentDetailTop += ObjHeight + DetailLineHeight
        End If

    End Sub

    ''' <summary>
    ''' Translates every child of the section N is on into report XML in sChild, shifting x by
    ''' iColumn_Left and y by iCurrentDetailTop. It returns the section's height: the largest label
    ''' bottom or image height, while lines and rectangles do not count. Children are handled in
    ''' document order, so an expression placed before a label changes the variable that label
    ''' shows. N ends on the section element.
    ''' </summary>
    Private Function Generate_Object(ByVal iCurrentDetailTop As Integer) As Integer

        Dim xy() As String = {}
        Dim ObjWidth As Integer = 0
        Dim ObjHeight As Integer = 0
        Dim ObjStringHeight As Integer = 0
        Dim iGraphic_Scale As String = ""
        Dim iscale As Decimal = 1
        Dim img As Image
        Dim mstream As MemoryStream
        Dim data As Byte()
        Dim b64 As String
        Dim sValue As Decimal ' decimal
        Dim bFound As Boolean = False

        ' Generating the page footer and header during a break overwrites sChild, which is why
        ' callers generate their section again afterwards.
        sChild = "" 'Reset sChild

        N.MoveToFirstChild()
        Do
            Select Case N.Name
                ' The do attribute holds a semicolon command such as "add;total;total;field(Qty)",
                ' run by Read_Expression.
                Case "expression"
                    Read_Expression(N.GetAttribute("do", ""))
                Case "image"
                    ' iscale is read when the file attribute is reached, so a scale attribute
                    ' resizes a file image only when it comes earlier in the attribute order.
                    iscale = 1
                    sChild += "<i "
                    N.MoveToFirstAttribute()
                    Do
                        Select Case N.Name
                            Case "data"
                                sChild += "d=" & Chr(34) & N.Value & Chr(34) & " "
                            Case "field"
                                ' A null field yields an empty d, which Print_Object draws as no
                                ' image; a non-null field must hold a Byte array, because CType
                                ' converts it directly.
                                If IsDBNull(rs.Rows(iRow).Item(N.Value)) = True Then
                                    sChild += "d=" & Chr(34) & Chr(34) & " "
                                Else
                                    data = CType(rs.Rows(iRow).Item(N.Value), Byte())
                                    b64 = Convert.ToBase64String(data)
                                    sChild += "d=" & Chr(34) & b64 & Chr(34) & " "
                                End If
                            Case "ext_var"
                                sChild += ("d=" & Chr(34)) + Get_Ext_Var(N.Value, "") + (Chr(34) & " ")
                            Case "file"
                                ' The file is read once during generation and embedded as base64
                                ' JPEG data, so printing and preview decode it from the page
                                ' element instead of reading the file again.
                                mstream = New MemoryStream()
                                If iscale = 1 Then
                                    img = Image.FromFile(N.Value)
                                Else
                                    Using imgSource As Image = Image.FromFile(N.Value)
                                        img = Resize_Image(imgSource, iscale)
                                    End Using
                                End If
                                img.Save(mstream, System.Drawing.Imaging.ImageFormat.Jpeg)
                                mstream.Close()
                                data = mstream.ToArray
                                b64 = Convert.ToBase64String(data)
                                sChild += "d=" & Chr(34) & b64 & Chr(34) & " "
                                ObjWidth = img.Height
                                ObjWidth = img.Height
                                img.Dispose()
                                mstream.Dispose()
                            ' Only the image's position is shifted; its size passes through
                            ' unchanged in w and h.
                            Case "xy"
                                xy = Split(N.Value, ",")
                                sChild += "xy=" & Chr(34) & (CInt(xy(0)) + iColumn_Left).ToString & "," & _
                                        (CInt(xy(1)) + iCurrentDetailTop).ToString & Chr(34) & " "
                            Case "width"
                                sChild += "w=" & Chr(34) & N.Value & Chr(34) & " "
                            Case "height"
                                sChild += "h=" & Chr(34) & N.Value & Chr(34) & " "
                                ' Image height tracking runs through ObjWidth: height 100, then
                                ' scale 0.5 and print_scale 2 in that attribute order, give 100;
                                ' scale also shrinks a later file image's pixels.
                                ObjWidth = N.ValueAsInt
                            Case "scale"
                                sChild += "s=" & Chr(34) & N.Value & Chr(34) & " "
                                iscale = CDec(N.Value)
                                ObjWidth = CInt(ObjWidth * iscale)
                            Case "print_scale"
                                sChild += "ps=" & Chr(34) & N.Value & Chr(34) & " "
                                ObjWidth = CInt(ObjWidth * N.ValueAsDouble)
                        End Select
                    Loop While N.MoveToNextAttribute()
                    N.MoveToParent()
                    sChild += "/>"

                    ' Only the scaled height counts, not its y offset, when compared against the
                    ' tallest object so far.
                    If ObjWidth > ObjHeight Then ObjHeight = ObjWidth
                ' Generate_String leaves N on the label's last attribute, so the move to its
                ' parent here returns N to the label element before MoveToNext.
                Case "label"
                    ObjWidth = Generate_String(iCurrentDetailTop)
                    If ObjWidth > ObjHeight Then ObjHeight = ObjWidth
                    N.MoveToParent()
                ' Lines take four comma-separated numbers, x1,y1,x2,y2, and both ends are shifted.
                ' The style value passes through as the dash style Print_Line applies, and color
                ' passes through unchanged, so it must be four "a,r,g,b" numbers for Print_Object.
                Case "line"
                    sChild += "<l "
                    Dim LineStyle As Byte = 0
                    N.MoveToFirstAttribute()

                    Dim sNodeName As String
                    Do
                        sNodeName = N.Name
                        Select Case sNodeName
                            Case "color"
                                sChild += "c=" & Chr(34) & N.Value & Chr(34) & " "
                            Case "style"
                                sChild += "s=" & Chr(34) & N.Value & Chr(34) & " "
                            Case "xy"
                                xy = Split(N.Value, ",")
                                sChild += "x=" & Chr(34) & (CInt(xy(0)) + iColumn_Left).ToString & "," & _
                                        (CInt(xy(1)) + iCurrentDetailTop).ToString & "," & _
                                        (CInt(xy(2)) + iColumn_Left).ToString & "," & _
                                        (CInt(xy(3)) + iCurrentDetailTop).ToString & Chr(34) & " "
                        End Select
                    Loop While N.MoveToNextAttribute()
                    N.MoveToParent()
                    sChild += "/>"

                ' Only the top-left corner is shifted; width and height pass through unchanged.
                Case "rectangle"
                    sChild += "<r "
                    N.MoveToFirstAttribute()

                    Dim sNodeName As String
                    Do
                        sNodeName = N.Name
                        Select Case sNodeName
                            Case "color"
                                sChild += "c=" & Chr(34) & N.Value & Chr(34) & " "
                            Case "penwidth"
                                sChild += "p=" & Chr(34) & N.Value & Chr(34) & " "
                            Case "xy"
                                xy = Split(N.Value, ",")
                                sChild += "x=" & Chr(34) & (CInt(xy(0)) + iColumn_Left).ToString & "," & _
                                        (CInt(xy(1)) + iCurrentDetailTop).ToString & Chr(34) & " "
                            Case "width"
                                sChild += "w=" & Chr(34) & N.Value & Chr(34) & " "
                            Case "height"
                                sChild += "h=" & Chr(34) & N.Value & Chr(34) & " "
                        End Select
                    Loop While N.MoveToNextAttribute()
                    N.MoveToParent()
                    sChild += "/>"

                ' Same as a rectangle, plus a corner radius that Print_Object falls back to 10
                ' without.
                Case "roundrectangle"
                    sChild += "<rr "
                    N.MoveToFirstAttribute()
                    Dim sNodeName As String
                    Do
                        sNodeName = N.Name
                        Select Case sNodeName
                            Case "color"
                                sChild += "c=" & Chr(34) & N.Value & Chr(34) & " "
                            Case "penwidth"
                                sChild += "p=" & Chr(34) & N.Value & Chr(34) & " "
                            Case "radius"
                                sChild += "r=" & Chr(34) & N.Value & Chr(34) & " "
                            Case "xy"
                                xy = Split(N.Value, ",")
                                sChild += "x=" & Chr(34) & (CInt(xy(0)) + iColumn_Left).ToString & "," & _
                                        (CInt(xy(1)) + iCurrentDetailTop).ToString & Chr(34) & " "
                            Case "width"
                                sChild += "w=" & Chr(34) & N.Value & Chr(34) & " "
                            Case "height"
                                sChild += "h=" & Chr(34) & N.Value & Chr(34) & " "
                        End Select
                    Loop While N.MoveToNextAttribute()
                    N.MoveToParent()
                    sChild += "/>"
            End Select
        Loop While N.MoveToNext()
        ' The section element is where callers expect N; Goto_Path later restarts from the root
        ' anyway.
        N.MoveToParent() 'Balik Ke Record

        Generate_Object = ObjHeight

    End Function

    ''' <summary>
    ''' Returns a new 24-bit bitmap scaled by iScale in both directions, keeping the source's DPI
    ''' and drawn with bicubic interpolation: 400×300 at 0.5 becomes 200×150. The caller owns and
    ''' disposes the result.
    ''' </summary>
    Private Function Resize_Image(ByVal img As Image, ByVal iScale As Decimal) As Image

        Dim imgWidth, imgHeight As Integer
        Dim imgNewWidth, imgNewHeight As Integer

        imgWidth = img.Width
        imgHeight = img.Height
        imgNewWidth = CInt(imgWidth * iScale)
        imgNewHeight = CInt(imgHeight * iScale)

        Dim output As New Bitmap(imgNewWidth, imgNewHeight, PixelFormat.Format24bppRgb)
        output.SetResolution(img.HorizontalResolution, img.VerticalResolution)

        Dim g As Graphics = Graphics.FromImage(output)

        g.InterpolationMode = InterpolationMode.HighQualityBicubic
        g.DrawImage(img, New Rectangle(0, 0, imgNewWidth, imgNewHeight), New Rectangle(0, 0, imgWidth, imgHeight), GraphicsUnit.Pixel)
        g.Dispose()
        Return output

    End Function

    ''' <summary>
    ''' Normalises a value before it is stored as an attribute. Numbers get four decimals and a dot,
    ''' e.g. 1234,5 in a comma-decimal culture becomes 1234.5000, so Print_String can parse them
    ''' with ValueAsDouble. Dates become yyyy-MM-ddTHH:mm:ss for ValueAsDateTime. Other text gets
    ''' &amp;, &lt; and " escaped, and an empty number yields an empty string.
    ''' </summary>
    Private Function Get_XML_Value(ByVal sType As String, ByVal sValue As String) As String

        'Special Character Yang Diproses
        '   < Replace Dengan &lt;
        '   & Replace Dengan &amp;
        '   " Replace Dengan &quot;

        Get_XML_Value = ""

        Select Case sType
            Case "number"
                If sValue <> "" Then
                    Get_XML_Value = Replace(Format(CDec(sValue), "##0.0000"), ",", ".")
                End If
            Case "date"
                Get_XML_Value = Format(CDate(sValue), "yyyy-MM-ddTHH:mm:ss")
            Case Else
                'Tags
                Get_XML_Value = Replace(Replace(Replace(sValue, "&", "&amp;"), "<", "&lt;"), Chr(34), "&quot;")
        End Select

    End Function

    ''' <summary>
    ''' Builds one t element from a label's attributes in document order. It returns the label's
    ''' bottom, top plus height, or 0 when the value is empty, so blank labels do not grow the
    ''' section. Order matters: style, font, format, value, width and top must come before height,
    ''' because height is where the font is built and the text measured. Attributes written as
    ''' "x;Field" or, for colors, "x,Field" take their value from that field of the current row.
    ''' </summary>
    Private Function Generate_String(ByVal iCurrentDetailTop As Integer) As Integer

        Dim iScale As Byte = 0
        Dim bBold As Byte = 0
        Dim bItalic As Byte = 0
        Dim bUnderline As Byte = 0
        Dim ObjectWidth As Integer = 0
        Dim ObjectHeight As Integer = 0
        Dim ObjStringHeight As Integer
        Dim iValue As Integer
        Dim iTop As Integer
        Dim iRotate As Integer = 0
        Dim sFormat As String = ""
        Dim sType As String = ""
        Dim bVal As Boolean
        ' Placeholder font; it is disposed and rebuilt when the height attribute is reached, and
        ' disposed again at the end.
        Dim PrintFont As Font = New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point)
        Dim sResult As String = ""
        Dim sResultFormatted As String = ""
        Dim iValue_From_Saved_Class As Integer
        Dim sValue_From_Saved_Class As String
        Dim sText As String = "<t "

        'Pindah Loop dari Class ke Attribute
        N.MoveToFirstAttribute()
        Do
            Select Case N.Name
                ' The style supplies the font, alignment, format and value type. Later attributes
                ' on the same label override them, and the font and alignment persist in shared
                ' fields for following labels.
                Case "style"
                    sText += "s=" & Chr(34) & N.Value & Chr(34) & " "
                    'Jangan Mengacu dari Sini
                    sName_To_Find = N.Value
                    Dim iPos_Style As Integer = Array.FindIndex(Of oStyle)(arrStyle, AddressOf Find_Name)

                    If iPos_Style <> -1 Then
                        sFont_Name = arrStyle(iPos_Style).Font_Name
                        iFont_Size = arrStyle(iPos_Style).Font_Size

                        If arrStyle(iPos_Style).Bold = True Then bBold = 1
                        If arrStyle(iPos_Style).Italic = True Then bItalic = 2
                        If arrStyle(iPos_Style).Underline = True Then bUnderline = 4

                        Select Case arrStyle(iPos_Style).Align
                            Case "bc"
                                strFormat.LineAlignment = StringAlignment.Far
                                strFormat.Alignment = StringAlignment.Center
                            Case "bl"
                                strFormat.LineAlignment = StringAlignment.Far
                                strFormat.Alignment = StringAlignment.Near
                            Case "br"
                                strFormat.LineAlignment = StringAlignment.Far
                                strFormat.Alignment = StringAlignment.Far
                            Case "mc"
                                strFormat.LineAlignment = StringAlignment.Center
                                strFormat.Alignment = StringAlignment.Center
                            Case "ml"
                                strFormat.LineAlignment = StringAlignment.Center
                                strFormat.Alignment = StringAlignment.Near
                            Case "mr"
                                strFormat.LineAlignment = StringAlignment.Center
                                strFormat.Alignment = StringAlignment.Far
                            Case "tc"
                                strFormat.LineAlignment = StringAlignment.Near
                                strFormat.Alignment = StringAlignment.Center
                            Case "tl"
                                strFormat.LineAlignment = StringAlignment.Near
                                strFormat.Alignment = StringAlignment.Near
                            Case "tr"
                                strFormat.LineAlignment = StringAlignment.Near
                                strFormat.Alignment = StringAlignment.Far
                        End Select

                        sFormat = arrStyle(iPos_Style).Format
                        sType = arrStyle(iPos_Style).Type
                    End If
                Case "rotation"
                    sText += "r=" & Chr(34) & N.Value & Chr(34) & " "
                Case "format"
                    'Format Dapat Berasal Dari Field,Variabel,Ext_Var
                    sFormat = Get_Ext_Var(N.Value, "").ToString
                    If sFormat = "0" Then sFormat = N.Value 'Getvariable akan mengeluarkan hasil, longint Nilai 0 Yang Artinya Variabel Bersangkutan Diawali Huruf f Berarti dari Format
                    sText += "f=" & Chr(34) & Get_XML_Value("", sFormat) & Chr(34) & " "
                Case "format_from_field"
                    sFormat = rs.Rows(iRow).Item(N.Value).ToString
                    sText += "f=" & Chr(34) & Get_XML_Value("", sFormat) & Chr(34) & " "
                Case "text"
                    sResult = Get_XML_Value(sType, N.Value)
                    sText += "v=" & Chr(34) & sResult & Chr(34) & " "
                Case "variable"
                    sResult = Get_XML_Value(sType, Get_Variable_Value(N.Value).ToString)
                    sText += "v=" & Chr(34) & sResult & Chr(34) & " "
                ' A field value passes through Get_XML_Value with the style's type, so numeric and
                ' date fields arrive normalised for Print_String.
                Case "field"
                    If iRow = -1 Then
                        sResult = ""
                    Else
                        If IsDBNull(rs.Rows(iRow).Item(N.Value)) = True Then
                            sResult = ""
                        Else
                            sResult = Get_XML_Value(sType, rs.Rows(iRow).Item(N.Value).ToString)
                        End If
                    End If
                    sText += "v=" & Chr(34) & sResult & Chr(34) & " "
                Case "ext_var"
                    sResult = CStr(Get_Ext_Var(N.Value, ""))
                    ' Escaped as text: &, < and the double quote.
                    sText += "v=" & Chr(34) & Get_XML_Value("", sResult) & Chr(34) & " "
                ' Formula values are computed at generation time: page uses the page being built,
                ' now uses the current clock, and pageofpages only leaves a placeholder for the
                ' later pass.
                Case "formula"
                    Dim splitData As String() = Split(N.Value, ";")

                    Select Case splitData(0)
                        Case "page"
                            ' sFormat comes from an earlier style or format attribute; with format
                            ' "0", page 3 reads "Page 3".
                            sResult = "Page " & Format(iCurrent_Generate_Page, sFormat)
                            sText += "v=" & Chr(34) & sResult & Chr(34) & " "
                        Case "now"
                            sResult = Get_XML_Value("date", Now.ToString)
                            sText += "v=" & Chr(34) & sResult & Chr(34) & " "
                        Case "pageofpages"
                            'Format : Page x Of y
                            'Hanya Nomor Page yang Akan Berubah-Ubah
                            bUse_Page_Of_Page = True
                            ' sResult is not empty, so the label still measures, using the text
                            ' "pop", and its height counts toward the section.
                            sResult = "pop"
                            sText += "fo=" & Chr(34) & "pop" & Chr(34) & " "
                    End Select
                ' With "x;Field", the font name comes from that field of the current row;
                ' otherwise the attribute text itself is used.
                Case "font_name"
                    Dim data As String() = Split(N.Value, ";")
                    If data.Length = 1 Then
                        sValue_From_Saved_Class = N.Value
                    Else
                        sValue_From_Saved_Class = rs.Rows(iRow).Item(data(1)).ToString
                    End If
                    sFont_Name = sValue_From_Saved_Class
                    sText += "fn=" & Chr(34) & sFont_Name & Chr(34) & " "
                ' CByte limits the size to 0 through 255; a larger literal or field value throws
                ' here.
                Case "font_size"
                    Dim data As String() = Split(N.Value, ";")

                    If data.Length = 1 Then
                        iValue_From_Saved_Class = N.ValueAsInt
                    Else
                        iValue_From_Saved_Class = CInt(rs.Rows(iRow).Item(data(1)))
                    End If
                    iFont_Size = CByte(iValue_From_Saved_Class)
                    sText += "fs=" & Chr(34) & iFont_Size.ToString & Chr(34) & " "
                Case "bold"
                    Dim data As String() = Split(N.Value, ";")

                    If data.Length = 1 Then
                        bVal = N.ValueAsBoolean
                    Else
                        bVal = CBool(rs.Rows(iRow).Item(data(1)))
                    End If

                    If bVal = True Then bBold = 1
                    sText += "b=" & Chr(34) & Math.Abs(CInt(bVal)).ToString & Chr(34) & " "
                Case "italic"
                    Dim data As String() = Split(N.Value, ";")

                    If data.Length = 1 Then
                        bVal = N.ValueAsBoolean
                    Else
                        bVal = CBool(rs.Rows(iRow).Item(data(1)))
                    End If

                    If bVal = True Then bItalic = 2
                    sText += "i=" & Chr(34) & Math.Abs(CInt(bVal)).ToString & Chr(34) & " "
                Case "underline"
                    Dim data As String() = Split(N.Value, ";")

                    If data.Length = 1 Then
                        bVal = N.ValueAsBoolean
                    Else
                        bVal = CBool(rs.Rows(iRow).Item(data(1)))
                    End If

                    If bVal = True Then bUnderline = 4
                    sText += "u=" & Chr(34) & Math.Abs(CInt(bVal)).ToString & Chr(34) & " "
                Case "align"
                    Dim data As String() = Split(N.Value, ";")

                    If data.Length = 1 Then
                        sValue_From_Saved_Class = N.Value
                    Else
                        sValue_From_Saved_Class = rs.Rows(iRow).Item(data(1)).ToString
                    End If
                    sText += "a=" & Chr(34) & sValue_From_Saved_Class & Chr(34) & " "
                ' Exactly two comma parts mean the second names a field holding the color;
                ' anything else is kept as written, which Print_String accepts as one packed ARGB
                ' integer or four a,r,g,b parts.
                Case "forecolor"
                    Dim data As String() = Split(N.Value, ",")

                    If data.Length <> 2 Then
                        sValue_From_Saved_Class = N.Value
                    Else
                        sValue_From_Saved_Class = rs.Rows(iRow).Item(data(1)).ToString
                    End If

                    sText += "c=" & Chr(34) & sValue_From_Saved_Class & Chr(34) & " "
                ' The variable's value is split on commas: a single part is kept as a packed
                ' integer color, otherwise the first four parts are joined as a,r,g,b.
                Case "var_forecolor"
                    Dim data As String()
                    data = Split(Get_XML_Value(sType, Get_Variable_Value(N.Value).ToString), ",")
                    If data.Length = 1 Then
                        sValue_From_Saved_Class = data(0)
                    Else
                        sValue_From_Saved_Class = data(0) & "," & data(1) & "," & data(2) & "," & data(3)
                    End If
                    sText += "c=" & Chr(34) & sValue_From_Saved_Class & Chr(34) & " "

                Case "backcolor"
                    Dim data As String() = Split(N.Value, ",")

                    If data.Length <> 2 Then
                        sValue_From_Saved_Class = N.Value
                    Else
                        sValue_From_Saved_Class = rs.Rows(iRow).Item(data(1)).ToString
                    End If

                    sText += "bc=" & Chr(34) & sValue_From_Saved_Class & Chr(34) & " "

                Case "var_backcolor"
                    Dim data As String()
                    data = Split(Get_XML_Value(sType, Get_Variable_Value(N.Value).ToString), ",")

                    If data.Length = 1 Then
                        sValue_From_Saved_Class = data(0)
                    Else
                        sValue_From_Saved_Class = data(0) & "," & data(1) & "," & data(2) & "," & data(3)
                    End If

                    sText += "bc=" & Chr(34) & sValue_From_Saved_Class & Chr(34) & " "
                ' Adding iColumn_Left moves the label into the current column.
                Case "left"
                    iValue = N.ValueAsInt + iColumn_Left
                    sText += "l=" & Chr(34) & iValue.ToString & Chr(34) & " "
                Case "width"
                    ObjectWidth = N.ValueAsInt
                    sText += "w=" & Chr(34) & ObjectWidth.ToString & Chr(34) & " "
                ' The top offset is stored here and the height is added to it later, so
                ' ObjectHeight becomes the label's bottom edge within the section.
                Case "top"
                    ObjectHeight = N.ValueAsInt
                    iTop = ObjectHeight + iCurrentDetailTop
                    sText += "t=" & Chr(34) & iTop.ToString & Chr(34) & " "
                Case "height"
                    ' The style flags use FontStyle's bit values, bold 1, italic 2 and underline
                    ' 4, so bold plus underline combine to 5.
                    Dim FontStyle As FontStyle = CType(bBold Or bItalic Or bUnderline, FontStyle)
                    PrintFont.Dispose()
                    PrintFont = New Font(sFont_Name, CSng(iFont_Size), FontStyle, GraphicsUnit.Point)

                    ' The text is formatted the way it will print before measuring: a value of
                    ' 1234.5000 with format #,##0.00 is measured as 1,234.50. For numbers, the dot
                    ' is first replaced with mGeneral.strKoma so CDec can read it.
                    If sFormat = "" Then
                        sResultFormatted = sResult
                    Else
                        If IsNumeric(sResult) = True Then
                            sResultFormatted = Format(CDec(Replace(sResult, ".", mGeneral.strKoma)), sFormat)
                        ElseIf IsDate(sResult) = True Then
                            sResultFormatted = Format(CDate(sResult), sFormat)
                        Else
                            sResultFormatted = sResult
                        End If
                    End If

                    ' The text wraps within ObjectWidth, and the height is rounded to a whole
                    ' unit: 27.6 becomes 28.
                    ObjStringHeight = CInt(Get_Height(sResultFormatted, ObjectWidth, PrintFont))

                    'Bandingkan Dengan Force Height dari Memo
                    Dim data As String() = Split(N.Value, ";")

                    ' The given height, or the height read from a field in the "x;Field" form, is
                    ' a minimum: measured 28 with 20 given keeps 28, while 40 given uses 40. With
                    ' top 5 and height 28 the label's bottom is 33.
                    If data.Length = 1 Then
                        iValue_From_Saved_Class = N.ValueAsInt
                    Else
                        iValue_From_Saved_Class = CInt(rs.Rows(iRow).Item(data(1)))
                    End If

                    If iValue_From_Saved_Class > ObjStringHeight Then
                        ObjStringHeight = iValue_From_Saved_Class
                    End If

                    ObjectHeight += ObjStringHeight
                    sText += "h=" & Chr(34) & ObjStringHeight.ToString & Chr(34) & " "

                Case "border_color"
                    sText += "boc=" & Chr(34) & N.Value & Chr(34) & " "
                Case "border_left"
                    sText += "bl=" & Chr(34) & N.Value & Chr(34) & " "
                Case "border_right"
                    sText += "br=" & Chr(34) & N.Value & Chr(34) & " "
                Case "border_top"
                    sText += "bt=" & Chr(34) & N.Value & Chr(34) & " "
                Case "border_bottom"
                    Dim data As String() = Split(N.Value, ";")

                    If data.Length = 1 Then
                        sValue_From_Saved_Class = N.Value
                    Else
                        sValue_From_Saved_Class = rs.Rows(iRow).Item(data(1)).ToString
                    End If

                    sText += "bb=" & Chr(34) & sValue_From_Saved_Class & Chr(34) & " "
            End Select
        Loop While N.MoveToNextAttribute
        PrintFont.Dispose()
        sText += "/>"

        sChild += sText

        'Balikan Nilai Vertical Setelah Loncat Spasi
        If sResult <> "" Then
            ' The bottom edge is returned only when a value was produced, so an empty field does
            ' not stretch a detail row.
            Generate_String = ObjectHeight
        Else
            Generate_String = 0
        End If

    End Function

#End Region

#Region " Measure String Height "

    ''' <summary>
    ''' Measures the height of text wrapped at iWidth, using the shared StringFormat and the
    ''' 0.01-inch Graphics from Generate_Report, so the result is in layout units. The initial size
    ''' is replaced by the measurement.
    ''' </summary>
    Private Function Get_Height(ByVal StringToPrint As String, ByVal iWidth As Integer, ByVal PrintFont As Font) As Single

        Dim txtSize As New SizeF(iWidth, CInt(PrintFont.GetHeight))
        txtSize = g.MeasureString(StringToPrint, PrintFont, iWidth, strFormat)

        Return txtSize.Height

    End Function

#End Region

#Region " Layout Report "

    ''' <summary>
    ''' Moves N from the document root to report/&lt;sPath&gt;. It returns False when the section is
    ''' absent, in which case N stays on the report element.
    ''' </summary>
    Private Function Goto_Path(ByVal sPath As String) As Boolean
        N.MoveToRoot()
        N.MoveToChild("report", "")
        Goto_Path = N.MoveToChild(sPath, "")
    End Function

    ''' <summary>
    ''' Returns True when a section ending at iTop would pass MaxDetailTop, and then makes room. It
    ''' rolls variables back to their checkpoint, then either moves to the next column at the body
    ''' start or, after the last column, closes the page and opens a new one. Callers must re-run
    ''' Goto_Path and regenerate their section afterwards, because N, sChild and CurrentDetailTop
    ''' have changed.
    ''' </summary>
    Private Function Is_Page_Is_Full(ByVal iTop As Integer) As Boolean
        Is_Page_Is_Full = False

        If iTop > MaxDetailTop Then
            Is_Page_Is_Full = True

            'Before Generate New Page Hearder, Set Current Prev_Value To Value
            'So Variable Value in Section Before Will be Brought to Next Page
            Set_Variable_Current_Value_To_Prev_Value()

            ' Example with 3 columns of width 250: overflowing column 0 moves to column 1 at left
            ' 250, and overflowing column 2 starts a new page at column 0.
            If iCurrent_Column < iMax_Column Then
                'Go To Next Column
                iCurrent_Column += 1
                iColumn_Left = iCurrent_Column * iColumn_Width
                CurrentDetailTop = PageHeaderHeight + StartDetailTop
            Else                'Go To Next Page
                iCurrent_Column = 0
                iColumn_Left = 0
                'Valid Saat Loncat Halaman
                Generate_Page_Footer()
                ' Generate_Page_Header also resets the column, left edge and top, and moves nRpt
                ' into the new page element.
                Generate_Page_Header()
            End If
        End If
    End Function

#End Region

#Region " Read "

    ''' <summary>
    ''' Reads the setting element's attributes into the paper and layout fields, ignoring unknown
    ''' names; values named here replace anything the caller preset.
    ''' </summary>
    Private Sub Read_Setting()
        If Goto_Path("setting") = True Then
            N.MoveToFirstAttribute()
            Do
                Select Case N.Name
                    Case "paper_name"
                        PaperName = N.Value
                    Case "paper_width"
                        PaperWidth = N.ValueAsInt
                    Case "paper_height"
                        PaperHeight = N.ValueAsInt
                    Case "landscape"
                        Landscape = N.ValueAsBoolean
                    Case "column"
                        ' The value is "count,width": "3,250" means three columns 250 units apart,
                        ' stored as last index 2.
                        Dim data As String() = Split(N.Value, ",")
                        iMax_Column = CInt(data(0)) - 1
                        iColumn_Width = CInt(data(1))
                    Case "start_detail_top"
                        StartDetailTop = N.ValueAsInt
                    Case "detail_height"
                        DetailHeight = N.ValueAsInt
                    Case "detail_line_height"
                        DetailLineHeight = N.ValueAsInt
                    Case "page_header_height"
                        PageHeaderHeight = N.ValueAsInt
                    Case "page_footer_height"
                        PageFooterHeight = N.ValueAsInt
                    Case "report_header_height"
                        ReportHeaderHeight = N.ValueAsInt
                    Case "report_footer_height"
                        ReportFooterHeight = N.ValueAsInt
                End Select
            Loop While N.MoveToNextAttribute
            N.MoveToParent()
        End If

    End Sub

    ''' <summary>
    ''' Turns each child of stylesheet into an oStyle, in document order. Colors must be four
    ''' comma-separated numbers in a,r,g,b order, and borders are dash-style numbers, where -1, the
    ''' default, means none. A Get_Ext_Var result of "0" keeps the format text as written.
    ''' </summary>
    Private Sub Read_Style()
        Dim sFormatX As String

        If Goto_Path("stylesheet") = True Then

            N.MoveToFirstChild()
            Do
                iNum_Style += 1
                ReDim Preserve arrStyle(iNum_Style)

                arrStyle(iNum_Style) = New oStyle
                N.MoveToFirstAttribute()
                Do
                    Select Case N.Name
                        Case "name"
                            arrStyle(iNum_Style).Name = N.Value
                        Case "type"
                            arrStyle(iNum_Style).Type = N.Value
                        Case "align"
                            arrStyle(iNum_Style).Align = N.Value
                        Case "format"
                            ' The format is resolved when the style is read, so later changes to
                            ' the same external value do not reach this style.
                            sFormatX = Get_Ext_Var(N.Value, "").ToString
                            If sFormatX = "0" Then sFormatX = N.Value
                            arrStyle(iNum_Style).Format = sFormatX '29 Aug 2006
                        Case "font_name"
                            arrStyle(iNum_Style).Font_Name = N.Value
                        Case "font_size"
                            arrStyle(iNum_Style).Font_Size = CByte(N.Value)
                        Case "bold"
                            arrStyle(iNum_Style).Bold = N.ValueAsBoolean
                        Case "italic"
                            arrStyle(iNum_Style).Italic = N.ValueAsBoolean
                        Case "underline"
                            arrStyle(iNum_Style).Underline = N.ValueAsBoolean
                        Case "fore_color"
                            ArrColor = Split(N.Value, ",")
                            arrStyle(iNum_Style).Fore_Color = Color.FromArgb(CInt(ArrColor(0)), CInt(ArrColor(1)), _
                                                                             CInt(ArrColor(2)), CInt(ArrColor(3)))
                        Case "back_color"
                            ArrColor = Split(N.Value, ",")
                            arrStyle(iNum_Style).Back_Color = Color.FromArgb(CInt(ArrColor(0)), CInt(ArrColor(1)), _
                                                                             CInt(ArrColor(2)), CInt(ArrColor(3)))
                        Case "border_color"
                            ArrColor = Split(N.Value, ",")
                            arrStyle(iNum_Style).Border_Color = Color.FromArgb(CInt(ArrColor(0)), CInt(ArrColor(1)), _
                                                                             CInt(ArrColor(2)), CInt(ArrColor(3)))
                        Case "border_top"
                            arrStyle(iNum_Style).Border_Top = CShort(N.Value)
                        Case "border_bottom"
                            arrStyle(iNum_Style).Border_Bottom = CShort(N.Value)
                        Case "border_left"
                            arrStyle(iNum_Style).Border_Left = CShort(N.Value)
                        Case "border_right"
                            arrStyle(iNum_Style).Border_Right = CShort(N.Value)
                    End Select
                Loop While N.MoveToNextAttribute
                N.MoveToParent()
            Loop While N.MoveToNext()
            N.MoveToParent()
        End If

    End Sub

    ''' <summary>
    ''' Each child of groupsheet becomes the next group level, outermost first, matching the order
    ''' in which Generate_Report compares row fields.
    ''' </summary>
    Private Sub Read_group()
        If Goto_Path("groupsheet") = True Then
            N.MoveToFirstChild()
            Do
                iNum_Group += 1
                ReDim Preserve arrGroup(iNum_Group)

                arrGroup(iNum_Group) = New oGroup
                N.MoveToFirstAttribute()
                Do
                    Select Case N.Name
                        Case "field_name"
                            arrGroup(iNum_Group).Field_Name = N.Value
                        Case "header_height"
                            arrGroup(iNum_Group).Header_Height = N.ValueAsInt
                        Case "header_reverse_height"
                            arrGroup(iNum_Group).Header_Reverse_Height = N.ValueAsInt
                        Case "footer_height"
                            arrGroup(iNum_Group).Footer_Height = N.ValueAsInt
                        Case "footer_line_height"
                            arrGroup(iNum_Group).Footer_Line_Height = N.ValueAsInt
                        Case "footer_reverse_height"
                            arrGroup(iNum_Group).Footer_Reverse_Height = N.ValueAsInt
                        Case "footer_bottom"
                            arrGroup(iNum_Group).Footer_Bottom = N.ValueAsBoolean
                        Case "new_page"
                            arrGroup(iNum_Group).New_Page = N.ValueAsBoolean
                    End Select
                Loop While N.MoveToNextAttribute
                N.MoveToParent()
            Loop While N.MoveToNext()
            N.MoveToParent()
        End If
    End Sub

    ''' <summary>
    ''' Reads each variable's name, type and default. The value forms are "ext_var;name",
    ''' "field;Column", "crlf" for a carriage return and line feed, or a literal; in a literal only
    ''' the text before the first semicolon is kept.
    ''' </summary>
    Private Sub Read_Variable()

        If Goto_Path("variable") = True Then
            N.MoveToFirstChild()
            Do
                iNum_Variable += 1
                ReDim Preserve arrVariable(iNum_Variable)

                arrVariable(iNum_Variable) = New oVariable

                N.MoveToFirstAttribute()
                Do
                    Select Case N.Name
                        Case "name"
                            arrVariable(iNum_Variable).Name = N.Value
                        Case "type"
                            arrVariable(iNum_Variable).Type = N.Value
                        Case "value"
                            Dim data As String() = Split(N.Value, ";")
                            Select Case data(0)

                                Case "ext_var"
                                    arrVariable(iNum_Variable).Default_Value = Get_Ext_Var(data(1), "")
                                Case "field"
                                    ' During Load, iRow is still 0, so a field default comes from
                                    ' the first row of rs.
                                    arrVariable(iNum_Variable).Default_Value = rs.Rows(iRow).Item(data(1))
                                Case "crlf"
                                    arrVariable(iNum_Variable).Default_Value = Chr(13) & Chr(10)
                                Case Else
                                    arrVariable(iNum_Variable).Default_Value = data(0)
                            End Select
                    End Select
                Loop While N.MoveToNextAttribute

                N.MoveToParent()
            Loop While N.MoveToNext()
            N.MoveToParent()
        End If

    End Sub

    ''' <summary>
    ''' Returns the type of the last variable with this name, or an empty string when none matches;
    ''' Read_Expression uses it to choose numeric addition or string concatenation.
    ''' </summary>
    Friend Function Get_Variable_Type(ByVal sVar_Name As String) As String
        Dim i As Integer
        Get_Variable_Type = ""

        For i = 0 To arrVariable.Length - 1
            If arrVariable(i).Name = sVar_Name Then
                Get_Variable_Type = arrVariable(i).Type
            End If
        Next
    End Function

    ''' <summary>
    ''' Resolves a name used in expressions and labels. "field(Qty)" reads column Qty of the current
    ''' row, since Mid takes the text between the parentheses. A defined variable is converted by
    ''' its type, and any other type leaves the result 0. An unknown name loses its first and last
    ''' characters, so "'abc'" yields the literal abc.
    ''' </summary>
    Private Function Get_Variable_Value(ByVal sVar_Name As String) As Object
        Dim i As Integer
        Get_Variable_Value = 0

        ' With no rows, a field reference leaves the result at 0.
        If Strings.Left(sVar_Name, 6) = "field(" Then
            If rs.Rows.Count() > 0 Then
                Get_Variable_Value = rs.Rows(iRow).Item(Mid(sVar_Name, 7, Len(sVar_Name) - 7))
            End If
        Else
            Dim bFound As Boolean = False
            For i = 0 To arrVariable.Length - 1
                If arrVariable(i).Name = sVar_Name Then
                    Select Case arrVariable(i).Type
                        Case "number"
                            Get_Variable_Value = CDec(arrVariable(i).Value)
                        Case "string"
                            Get_Variable_Value = arrVariable(i).Value.ToString
                        Case "boolean"
                            Get_Variable_Value = CBool(arrVariable(i).Value)
                    End Select
                    bFound = True
                    Exit For
                End If
            Next
            ' The literal form needs at least two characters; the outer two are assumed to be
            ' quotes or similar delimiters.
            If bFound = False Then
                Get_Variable_Value = Mid(sVar_Name, 2, Len(sVar_Name) - 2)
            End If
        End If

    End Function

    ''' <summary>
    ''' Stores into the first variable with this name; an unknown name is ignored.
    ''' </summary>
    Private Sub Set_Variable_Value(ByVal sVar_Name As String, ByVal sValue As Object)
        Dim i As Integer

        For i = 0 To arrVariable.Length - 1
            If arrVariable(i).Name = sVar_Name Then
                arrVariable(i).Value = sValue
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rollback half of the checkpoint pair: Is_Page_Is_Full restores the values saved before the
    ''' overflowing section, so the regenerated section starts from the same state.
    ''' </summary>
    Private Sub Set_Variable_Current_Value_To_Prev_Value()
        Dim i As Integer

        If Not IsNothing(arrVariable) Then
            For i = 0 To arrVariable.Length - 1
                arrVariable(i).Value = arrVariable(i).Prev_Value
            Next
        End If
    End Sub

    ''' <summary>
    ''' Checkpoint half of the pair, taken before each detail, group or report footer and group
    ''' header generates its objects.
    ''' </summary>
    Private Sub Set_Variable_Prev_Value_To_Current_Value()
        Dim i As Integer

        If Not IsNothing(arrVariable) Then
            For i = 0 To arrVariable.Length - 1
                arrVariable(i).Prev_Value = arrVariable(i).Value
            Next
        End If
    End Sub

    ''' <summary>
    ''' Runs one command "op;target;p2;p3;..." and stores the result in the target variable.
    ''' Example: "add;total;total;field(Qty)" with total 10 and Qty 3 sets total to 13. Operands
    ''' that look numeric become Decimal; everything else is resolved through Get_Variable_Value.
    ''' </summary>
    Private Sub Read_Expression(ByVal sExp As String)

        Dim Data() As String = Split(sExp, ";")
        Dim i As Integer
        Dim CommandType As String
        Dim CommandParam() As Object
        Dim d() As String
        Dim iStart As Integer

        'Initialize Variable for Each Command
        CommandType = Get_Variable_Type(Data(1))
        ' CommandParam lines up with Data: slot 0 stays empty, slot 1 starts as the target's
        ' current value, and later slots hold operands.
        ReDim CommandParam(Data.Length - 1)
        Dim sResult As Object 'Hold Intermediate Calculated Value

        For i = 1 To Data.Length - 1
            If IsNumeric(Data(i)) = True Then
                CommandParam(i) = CDec(Data(i))
            Else
                CommandParam(i) = Get_Variable_Value(Data(i))
            End If
        Next

        Select Case Data(0)
            Case "assign"
                CommandParam(1) = CommandParam(2)
            ' A number-typed target sums the operands left to right; any other type concatenates
            ' their text, so "add;label;'A';'B'" gives AB.
            Case "add"
                If CommandType = "number" Then
                    sResult = CommandParam(2)
                    For iStart = 3 To CommandParam.Length - 1
                        sResult = To_Decimal(sResult.ToString) + To_Decimal(CommandParam(iStart).ToString)
                    Next
                Else
                    sResult = CommandParam(2)
                    For iStart = 3 To CommandParam.Length - 1
                        sResult = sResult.ToString + CommandParam(iStart).ToString
                    Next
                End If
                CommandParam(1) = sResult
            Case "subtract"
                sResult = CommandParam(2)
                For iStart = 3 To CommandParam.Length - 1
                    sResult = To_Decimal(sResult.ToString) - To_Decimal(CommandParam(iStart).ToString)
                Next
                CommandParam(1) = sResult
            Case "multiply"
                sResult = CommandParam(2)
                For iStart = 3 To CommandParam.Length - 1
                    sResult = To_Decimal(sResult.ToString) * To_Decimal(CommandParam(iStart).ToString)
                Next
                CommandParam(1) = sResult
            ' Division runs left to right: "division;x;100;4;5" gives 5; a zero divisor throws.
            Case "division"
                sResult = CommandParam(2)
                For iStart = 3 To CommandParam.Length - 1
                    sResult = To_Decimal(sResult.ToString) / To_Decimal(CommandParam(iStart).ToString)
                Next
                CommandParam(1) = sResult
            ' Formats the second parameter with the third as its pattern, e.g. value 3.5 with
            ' "0.00" gives 3.50.
            Case "format"
                CommandParam(1) = Format(CommandParam(2), CommandParam(3).ToString)
            Case "ext_var"
                CommandParam(1) = Get_Ext_Var(CommandParam(2).ToString, CommandParam(1).ToString)
            ' The plain forms compare as Decimal and throw on non-numeric text; the $ forms
            ' compare the text.
            Case "equal"
                If CDec(CommandParam(2)) = CDec(CommandParam(3)) Then CommandParam(1) = True Else CommandParam(1) = False
            Case "equal$"
                If CommandParam(2).ToString = CommandParam(3).ToString Then CommandParam(1) = True Else CommandParam(1) = False
            Case "not_equal"
                If CDec(CommandParam(2)) <> CDec(CommandParam(3)) Then CommandParam(1) = True Else CommandParam(1) = False
            Case "not_equal$"
                If CommandParam(2).ToString <> CommandParam(3).ToString Then CommandParam(1) = True Else CommandParam(1) = False
            Case "small"
                If CDec(CommandParam(2)) < CDec(CommandParam(3)) Then CommandParam(1) = True Else CommandParam(1) = False
            Case "big"
                If CDec(CommandParam(2)) > CDec(CommandParam(3)) Then CommandParam(1) = True Else CommandParam(1) = False
            ' "if;target;condition;whenTrue;whenFalse" picks the third or fourth parameter by the
            ' condition's Boolean value.
            Case "if"
                If CBool(CommandParam(2)) = True Then
                    CommandParam(1) = CommandParam(3)
                Else
                    CommandParam(1) = CommandParam(4)
                End If
            ' and is True unless some parameter from the second on is False, and or is True once
            ' any is True; both stop at the first deciding value.
            Case "and"
                CommandParam(1) = True
                For iStart = 2 To CommandParam.Length - 1
                    If CBool(CommandParam(iStart)) = False Then
                        CommandParam(1) = False
                        Exit For
                    End If
                Next
            Case "or"
                CommandParam(1) = False
                For iStart = 2 To CommandParam.Length - 1
                    If CBool(CommandParam(iStart)) = True Then
                        CommandParam(1) = True
                        Exit For
                    End If
                Next
            ' "case;target;key;k1;r1;k2;r2" takes the result after the last key that matches. With
            ' key 2, "...;1;'One';2;'Two'" gives Two, and no match leaves the target at its
            ' current value.
            Case "case"
                For iStart = 3 To CommandParam.Length - 1 Step 2
                    If CommandParam(2).ToString = CommandParam(iStart).ToString Then
                        CommandParam(1) = CommandParam(iStart + 1)
                    End If
                Next
            ' "split;target;text;sep;index" picks the part with that index, counted from 0. Text
            ' A-B-C with '-' and index 1 gives B, while index 3 gives an empty string.
            Case "split"
                d = Split(CommandParam(2).ToString, CommandParam(3).ToString)
                If d.Length > CInt(CommandParam(4)) Then CommandParam(1) = d(CInt(CommandParam(4))) Else CommandParam(1) = ""

        End Select
        ' Every command ends by writing slot 1 back, so commands with no matching branch store the
        ' target's own value again.
        Set_Variable_Value(Data(1), CommandParam(1))
    End Sub

#End Region

#Region " Zoom "

    ''' <summary>
    ''' The preview's StartPage counts from 0, hence the minus one; the same value becomes the
    ''' Current Page print range.
    ''' </summary>
    Private Sub txtCurrent_Page_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCurrent_Page.ValueChanged
        iCurrent_Page = Convert.ToInt32(txtCurrent_Page.Value)
        txtCurrent_Page.Text = iCurrent_Page.ToString
        If Not IsNothing(PPC) Then PPC.StartPage = iCurrent_Page - 1

    End Sub

    ''' <summary>
    ''' Index 0 fits whole pages to the control; the others set fixed zoom factors from 2 down to
    ''' 0.25.
    ''' </summary>
    Private Sub cboZoom_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboZoom.SelectedIndexChanged
        Select Case cboZoom.SelectedIndex
            Case 0
                PPC.AutoZoom = True
            Case 1
                PPC.Zoom = 2
            Case 2
                PPC.Zoom = 1.5
            Case 3
                PPC.Zoom = 1
            Case 4
                PPC.Zoom = 0.75
            Case 5
                PPC.Zoom = 0.5
            Case 6
                PPC.Zoom = 0.25
        End Select
    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

#End Region

#Region " oDoc "

    ''' <summary>
    ''' Chooses the first page by print range and moves nRpt from the root onto that page element.
    ''' The preview's rendering passes through here too, with the default All Pages range unless a
    ''' print dialog changed it.
    ''' </summary>
    Private Sub oDoc_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles oDoc.BeginPrint
        Select Case oDoc.PrinterSettings.PrintRange
            Case Printing.PrintRange.CurrentPage
                iCurrent_Print_Page = iCurrent_Page
            Case Printing.PrintRange.SomePages
                iCurrent_Print_Page = oDoc.PrinterSettings.FromPage
            Case Printing.PrintRange.AllPages
                iCurrent_Print_Page = 1
        End Select

        nRpt.MoveToChild("p" + iCurrent_Print_Page.ToString, "")
    End Sub

    ''' <summary>
    ''' Returns nRpt to the root, so the next preview refresh or print starts from where
    ''' oDoc_BeginPrint expects.
    ''' </summary>
    Private Sub oDoc_EndPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles oDoc.EndPrint
        nRpt.MoveToParent()
    End Sub

    ''' <summary>
    ''' Draws every object on the current page, then decides whether another page follows by moving
    ''' nRpt to the next page element. Print_Object walks the whole child list itself, so the outer
    ''' loop here finishes after one pass.
    ''' </summary>
    Private Sub oDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles oDoc.PrintPage

        nRpt.MoveToFirstChild() ' Move to Class Top
        Do
            Print_Object(e)
        Loop While nRpt.MoveToNext()
        nRpt.MoveToParent()

        ' HasMorePages starts False for each page, so leaving it untouched ends the print job.
        Select Case oDoc.PrinterSettings.PrintRange
            Case Printing.PrintRange.CurrentPage
                e.HasMorePages = False
            Case Printing.PrintRange.SomePages
                ' Example, From 2 To 3: page 2 is below 3, so nRpt moves to p3 and printing
                ' continues; on page 3 the test fails and the job ends.
                If iCurrent_Print_Page < oDoc.PrinterSettings.ToPage Then
                    e.HasMorePages = nRpt.MoveToNext()
                End If
            Case Printing.PrintRange.AllPages
                e.HasMorePages = nRpt.MoveToNext()
        End Select
        iCurrent_Print_Page += 1 'Increment Page Counter
    End Sub

    ''' <summary>
    ''' Draws each object element on the page, dispatching by element name: t for text, l for line,
    ''' r and rr for rectangles, i for images. Color and pen width are locals of this call, so an
    ''' element without its own c or p attribute reuses the previous element's value on the same
    ''' page.
    ''' </summary>
    Private Function Print_Object(ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Integer
        Dim xy() As String = {}
        Dim ObjWidth As Integer = 0
        Dim img As Image = Nothing
        Dim scale As Decimal = CDec(1)
        Dim mstream As MemoryStream
        Dim data As Byte()
        Dim AbsThickness As Short
        Dim ObjHeight As Integer = 0
        Dim thickness_rectangle As Single = 1
        Dim radius As Integer = 10
        Dim c As Color = Color.Black

        With nRpt
            Do
                Select Case .Name
                    Case "t"
                        Print_String(e)
                    Case "l"
                        ' The s value is a dash style, not a thickness; 0 means solid, and a
                        ' missing s gives a solid line.
                        AbsThickness = 0
                        .MoveToFirstAttribute()
                        Do
                            Select Case .Name
                                Case "c"    '23 Aug 2006
                                    ArrColor = Split(.Value, ",")
                                    c = Color.FromArgb(CInt(ArrColor(0)), CInt(ArrColor(1)), _
                                        CInt(ArrColor(2)), CInt(ArrColor(3)))
                                Case "s"
                                    AbsThickness = CByte(.Value)
                                Case "x"
                                    xy = Split(.Value, ",")
                            End Select
                        Loop While .MoveToNextAttribute
                        .MoveToParent()

                        ' Hard margins are subtracted because the printer's drawing origin lies at
                        ' its printable area; the preview uses 0 for both.
                        Print_Line(e, c, AbsThickness, CInt(xy(0)) - PrinterLeftMargin, CInt(xy(1)) - PrinterTopMargin, CInt(xy(2)) - PrinterLeftMargin, CInt(xy(3)) - PrinterTopMargin)
                    Case "r"
                        .MoveToFirstAttribute()
                        Do
                            Select Case .Name
                                Case "c"    '23 Aug 2006
                                    ArrColor = Split(.Value, ",")
                                    c = Color.FromArgb(CInt(ArrColor(0)), CInt(ArrColor(1)), _
                                        CInt(ArrColor(2)), CInt(ArrColor(3)))
                                Case "p"
                                    thickness_rectangle = .ValueAsInt
                                Case "x"
                                    xy = Split(.Value, ",")
                                Case "w"
                                    ObjWidth = .ValueAsInt
                                Case "h"
                                    ObjHeight = .ValueAsInt
                            End Select
                        Loop While .MoveToNextAttribute
                        .MoveToParent()

                        ' The pen width comes from p, or from the previous rectangle on this page,
                        ' starting at 1.
                        Using rPen As New Pen(c, thickness_rectangle)
                            e.Graphics.DrawRectangle(rPen, CInt(xy(0)) - PrinterLeftMargin, CInt(xy(1)) - PrinterTopMargin, ObjWidth, ObjHeight)
                        End Using
                    Case "rr"
                        .MoveToFirstAttribute()

                        Do
                            Select Case .Name
                                Case "c"    '23 Aug 2006
                                    ArrColor = Split(.Value, ",")
                                    c = Color.FromArgb(CInt(ArrColor(0)), CInt(ArrColor(1)), _
                                        CInt(ArrColor(2)), CInt(ArrColor(3)))
                                Case "p"
                                    thickness_rectangle = .ValueAsInt
                                Case "r"
                                    radius = .ValueAsInt
                                Case "x"
                                    xy = Split(.Value, ",")
                                Case "w"
                                    ObjWidth = .ValueAsInt
                                Case "h"
                                    ObjHeight = .ValueAsInt
                            End Select
                        Loop While .MoveToNextAttribute
                        .MoveToParent()

                        Using rPen As New Pen(c, thickness_rectangle)
                            Print_RoundRectangle(e, rPen, CInt(xy(0)) - PrinterLeftMargin, CInt(xy(1)) - PrinterTopMargin, ObjWidth, ObjHeight, radius)
                        End Using

                    ' The decoded image's pixel size is the default, w and h override it, and ps
                    ' scales whatever is set when it is reached: w 200, h 100 and ps 0.5 draw 100
                    ' by 50.
                    Case "i"
                        .MoveToFirstAttribute()
                        Do
                            Select Case .Name
                                Case "d"
                                    If .Value = "" Then
                                        img = Nothing
                                    Else
                                        data = Convert.FromBase64String(.Value)
                                        mstream = New MemoryStream(data)
                                        img = Image.FromStream(mstream)

                                        ObjWidth = img.Width
                                        ObjHeight = img.Height
                                    End If

                                Case "xy"
                                    xy = Split(.Value, ",")
                                Case "w"
                                    ObjWidth = .ValueAsInt
                                Case "h"
                                    ObjHeight = .ValueAsInt
                                Case "ps"
                                    scale = CDec(.ValueAsDouble)
                                    ObjWidth = CInt(ObjWidth * scale)
                                    ObjHeight = CInt(ObjHeight * scale)
                            End Select
                        Loop While .MoveToNextAttribute()
                        ' An empty d, or a zero width or height, draws nothing.
                        If ObjHeight > 0 And ObjWidth > 0 And img IsNot Nothing Then

                            e.Graphics.DrawImage(img, CInt(xy(0)) - PrinterLeftMargin, CInt(xy(1)) - PrinterTopMargin, ObjWidth, ObjHeight)
                        End If
                        If img IsNot Nothing Then
                            img.Dispose()
                            img = Nothing
                            mstream.Dispose()
                        End If
                        .MoveToParent()


                End Select
            Loop While (.MoveToNext())
        End With
    End Function

    ''' <summary>
    ''' Predicate for Array.FindIndex: matches the style whose Name equals sName_To_Find.
    ''' </summary>
    Private Function Find_Name(ByVal s As oStyle) As Boolean
        If s.Name = sName_To_Find Then
            Find_Name = True
        Else
            Find_Name = False
        End If
    End Function

    ''' <summary>
    ''' Draws one t element. It reads the attributes written by Generate_String in order, builds the
    ''' font when h arrives, then draws borders, background and text inside the box, rotated when r
    ''' is set. The style's values come first and later attributes override them.
    ''' </summary>
    Private Function Print_String(ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Integer

        Dim bBold As Byte = 0
        Dim bItalic As Byte = 0
        Dim bUnderline As Byte = 0
        Dim x As Integer
        Dim y As Integer
        Dim ObjWidth As Integer
        Dim ObjHeight As Integer
        Dim iRotate As Integer = 0
        Dim PrintFont As Font = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point)
        Dim sResult As String = ""
        Dim cFore_Color, cBack_Color, cBorder_Color As Color
        cFore_Color = Color.Black
        cBack_Color = Color.White
        cBorder_Color = Color.Black
        Dim BorderTop As Short = -1
        Dim BorderBottom As Short = -1
        Dim BorderLeft As Short = -1
        Dim BorderRight As Short = -1

        Dim sFormat As String = ""
        Dim sType As String = ""
        Dim iPos As Integer
        Dim sValue As String = ""

        With nRpt
            .MoveToFirstAttribute()
            Do
                Select Case .Name
                    ' The style sets defaults for font, alignment, format, type, colors and
                    ' borders; only a style found by name applies.
                    Case "s"
                        'Jangan Mengacu dari Sini
                        sName_To_Find = .Value
                        iPos = Array.FindIndex(Of oStyle)(arrStyle, AddressOf Find_Name)

                        If iPos <> -1 Then
                            sFont_Name = arrStyle(iPos).Font_Name
                            iFont_Size = arrStyle(iPos).Font_Size

                            If arrStyle(iPos).Bold = True Then bBold = 1
                            If arrStyle(iPos).Italic = True Then bItalic = 2
                            If arrStyle(iPos).Underline = True Then bUnderline = 4

                            Select Case arrStyle(iPos).Align
                                Case "bc"
                                    strFormat.LineAlignment = StringAlignment.Far
                                    strFormat.Alignment = StringAlignment.Center
                                Case "bl"
                                    strFormat.LineAlignment = StringAlignment.Far
                                    strFormat.Alignment = StringAlignment.Near
                                Case "br"
                                    strFormat.LineAlignment = StringAlignment.Far
                                    strFormat.Alignment = StringAlignment.Far
                                Case "mc"
                                    strFormat.LineAlignment = StringAlignment.Center
                                    strFormat.Alignment = StringAlignment.Center
                                Case "ml"
                                    strFormat.LineAlignment = StringAlignment.Center
                                    strFormat.Alignment = StringAlignment.Near
                                Case "mr"
                                    strFormat.LineAlignment = StringAlignment.Center
                                    strFormat.Alignment = StringAlignment.Far
                                Case "tc"
                                    strFormat.LineAlignment = StringAlignment.Near
                                    strFormat.Alignment = StringAlignment.Center
                                Case "tl"
                                    strFormat.LineAlignment = StringAlignment.Near
                                    strFormat.Alignment = StringAlignment.Near
                                Case "tr"
                                    strFormat.LineAlignment = StringAlignment.Near
                                    strFormat.Alignment = StringAlignment.Far
                            End Select

                            sFormat = arrStyle(iPos).Format
                            sType = arrStyle(iPos).Type
                            cFore_Color = arrStyle(iPos).Fore_Color
                            cBack_Color = arrStyle(iPos).Back_Color
                            cBorder_Color = arrStyle(iPos).Border_Color
                            BorderTop = arrStyle(iPos).Border_Top
                            BorderBottom = arrStyle(iPos).Border_Bottom
                            BorderLeft = arrStyle(iPos).Border_Left
                            BorderRight = arrStyle(iPos).Border_Right
                        End If
                    Case "r"
                        iRotate = .ValueAsInt
                    Case "f"
                        sFormat = .Value
                    Case "v"
                        ' With a format and a value, number and date types are parsed back from
                        ' their normalised forms: v 1234.5000 with f #,##0.00 prints 1,234.50.
                        ' Without a type, the text is printed as stored.
                        If sFormat = "" Or .Value = "" Then
                            sResult = .Value
                        Else
                            Select Case sType
                                Case "number"
                                    sResult = Format(.ValueAsDouble, sFormat)
                                Case "date"
                                    sResult = Format(.ValueAsDateTime, sFormat)
                                Case Else
                                    sResult = .Value
                            End Select
                        End If

                        'Catatan :
                        'Kalu Memanfaatkan Title Report Agak Sulit Soalnya Sudah Diproses
                        'Varibel-Variabel Lainnya.
                        'Replace Di sini Tidak Memberikan Hasil yang Maksimal

                    Case "fn"
                        sFont_Name = .Value
                    Case "fs"
                        iFont_Size = CByte(.Value)
                    Case "b"
                        If .ValueAsBoolean = True Then bBold = 1
                    Case "i"
                        If .ValueAsBoolean = True Then bItalic = 2
                    Case "u"
                        If .ValueAsBoolean = True Then bUnderline = 4
                    Case "a"
                        Select Case .Value
                            Case "bc"
                                strFormat.LineAlignment = StringAlignment.Far
                                strFormat.Alignment = StringAlignment.Center
                            Case "bl"
                                strFormat.LineAlignment = StringAlignment.Far
                                strFormat.Alignment = StringAlignment.Near
                            Case "br"
                                strFormat.LineAlignment = StringAlignment.Far
                                strFormat.Alignment = StringAlignment.Far
                            Case "mc"
                                strFormat.LineAlignment = StringAlignment.Center
                                strFormat.Alignment = StringAlignment.Center
                            Case "ml"
                                strFormat.LineAlignment = StringAlignment.Center
                                strFormat.Alignment = StringAlignment.Near
                            Case "mr"
                                strFormat.LineAlignment = StringAlignment.Center
                                strFormat.Alignment = StringAlignment.Far
                            Case "tc"
                                strFormat.LineAlignment = StringAlignment.Near
                                strFormat.Alignment = StringAlignment.Center
                            Case "tl"
                                strFormat.LineAlignment = StringAlignment.Near
                                strFormat.Alignment = StringAlignment.Near
                            Case "tr"
                                strFormat.LineAlignment = StringAlignment.Near
                                strFormat.Alignment = StringAlignment.Far
                        End Select
                    ' One number is taken as a packed ARGB integer; otherwise four parts give
                    ' alpha, red, green and blue.
                    Case "c"    '23 Aug 2006
                        ArrColor = Split(.Value, ",")
                        If ArrColor.Length = 1 Then
                            cFore_Color = Color.FromArgb(CInt(ArrColor(0)))
                        Else
                            cFore_Color = Color.FromArgb(CInt(ArrColor(0)), CInt(ArrColor(1)), _
                                                         CInt(ArrColor(2)), CInt(ArrColor(3)))
                        End If
                    Case "bc"
                        ArrColor = Split(.Value, ",")
                        If ArrColor.Length = 1 Then
                            cBack_Color = Color.FromArgb(CInt(ArrColor(0)))
                        Else
                            cBack_Color = Color.FromArgb(CInt(ArrColor(0)), CInt(ArrColor(1)), _
                                                         CInt(ArrColor(2)), CInt(ArrColor(3)))
                        End If
                    Case "l"
                        ' Hard margins shift the box so it lands at the same paper position as in
                        ' the layout.
                        x = .ValueAsInt - PrinterLeftMargin
                    Case "w"
                        ObjWidth = .ValueAsInt
                    Case "t"
                        y = .ValueAsInt - PrinterTopMargin
                    Case "h"
                        ' The font is built from whatever name, size and style flags have been set
                        ' by this point, including values left by the previous text.
                        Dim FontStyle As FontStyle = CType(bBold Or bItalic Or bUnderline, FontStyle)
                        PrintFont.Dispose()
                        PrintFont = New Font(sFont_Name, CSng(iFont_Size), FontStyle, GraphicsUnit.Point)
                        ObjHeight = .ValueAsInt
                    Case "boc"
                        ArrColor = Split(.Value, ",")
                        cBorder_Color = Color.FromArgb(CInt(ArrColor(0)), CInt(ArrColor(1)), _
                                                    CInt(ArrColor(2)), CInt(ArrColor(3)))
                    Case "bl"
                        BorderLeft = CType(.Value, Short)
                    Case "br"
                        BorderRight = CType(.Value, Short)
                    Case "bt"
                        BorderTop = CType(.Value, Short)
                    Case "bb"
                        BorderBottom = CType(.Value, Short)

                End Select
            Loop While (.MoveToNextAttribute = True)
            .MoveToParent() 'Balik Lagi Ke Element
        End With

        ' RotateTransform turns the whole drawing surface by iRotate degrees, so the box's corner
        ' is remapped into the rotated frame below and the rotation is undone at the end.
        e.Graphics.RotateTransform(iRotate)

        Dim x1, y1 As Integer

        ' Example: x 100, y 300, StartDetailTop 20 and a rotation of 90 give x1 280 and y1 -100;
        ' 180 gives -100 and -280. Any other angle uses x and y unchanged.
        Select Case iRotate
            Case 90
                x1 = y - StartDetailTop
                y1 = -x
            Case 180
                x1 = -x
                y1 = -y + StartDetailTop
            Case 270
                x1 = -y + StartDetailTop
                y1 = x
            Case Else
                x1 = x
                y1 = y
        End Select

        ' Each border is drawn only when its value is not -1; the value is passed to Print_Line as
        ' a dash style.
        If BorderTop <> -1 Then
            Print_Line(e, cBorder_Color, BorderTop, x1, y1, x1 + ObjWidth, y1)
        End If
        If BorderBottom <> -1 Then
            Print_Line(e, cBorder_Color, BorderBottom, x1, y1 + ObjHeight, x1 + ObjWidth, y1 + ObjHeight)
        End If
        If BorderLeft <> -1 Then
            Print_Line(e, cBorder_Color, BorderLeft, x1, y1, x1, y1 + ObjHeight)
        End If
        If BorderRight <> -1 Then
            Print_Line(e, cBorder_Color, BorderRight, x1 + ObjWidth, y1, x1 + ObjWidth, y1 + ObjHeight)
        End If

        'Gambar Background Color Dulu
        If cBack_Color <> Color.White Then
            ' White counts as no background, so only other colors are filled, after the borders
            ' and before the text.
            Using bgBrush As New SolidBrush(cBack_Color)
                e.Graphics.FillRectangle(bgBrush, x1, y1, ObjWidth, ObjHeight)
            End Using
        End If
        'Kalu Sresult Berupa String Kosong, DrawString Menyebabkan Aplication Error
        If sResult <> "" Then
            ' The text is drawn in the box using the shared alignment; NoClip lets it extend past
            ' the box's edges.
            Dim br As New SolidBrush(cFore_Color)
            Dim r As New RectangleF(x1, y1, ObjWidth, ObjHeight)
            e.Graphics.DrawString(sResult, PrintFont, br, r, strFormat)
            r = Nothing
            br.Dispose()
        End If
        PrintFont.Dispose()
        ' Undoing the rotation keeps later objects on the page unrotated.
        e.Graphics.RotateTransform(-iRotate)      'Rotate Kembali Gambar
    End Function

    ''' <summary>
    ''' Draws a one-unit line whose DashStyle is the LineStyle number; a negative style draws
    ''' nothing.
    ''' </summary>
    Private Sub Print_Line(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal BackColor As Color, ByVal LineStyle As Short, ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer)
        If LineStyle >= 0 Then
            Dim cPen As New Pen(BackColor)
            'Kemungkinan Kalu Lanscape Self Defined Garisnya Terbalik
            'CONTOH_XDF >> 10 14 0 6 0:solid;1:dash;2:dot;3:dashdot
            cPen.DashStyle = CType(LineStyle, System.Drawing.Drawing2D.DashStyle)
            e.Graphics.DrawLine(cPen, x1, y1, x2, y2)
            cPen.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Straight edges stop Radius short of each corner, and quarter arcs fill the corners inside
    ''' Diameter-sized squares. For x 0, y 0, width 200, height 100 and radius 10, the top edge runs
    ''' from 10 to 190, and the upper-left arc sits in the square (0,0,20,20), sweeping 90 degrees
    ''' from 180.
    ''' </summary>
    Private Sub Print_RoundRectangle(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal cPen As Pen, ByVal x As Integer, ByVal y As Integer, ByVal Width As Integer, ByVal Height As Integer, ByVal Radius As Integer)
        'Draw The Parallel Line (4 Line)

        Dim Diameter As Integer = Radius * 2
        e.Graphics.DrawLine(cPen, x + Radius, y, x + Width - Radius, y)
        e.Graphics.DrawLine(cPen, x, y + Radius, x, y + Height - Radius)
        e.Graphics.DrawLine(cPen, x + Radius, y + Height, x + Width - Radius, y + Height)
        e.Graphics.DrawLine(cPen, x + Width, y + Radius, x + Width, y + Height - Radius)

        'Draw The Corners
        'Upper left
        e.Graphics.DrawArc(cPen, x, y, Diameter, Diameter, 180, 90)
        'Upper right
        e.Graphics.DrawArc(cPen, x + Width - Diameter, y, Diameter, Diameter, 270, 90)
        'Bottom left
        e.Graphics.DrawArc(cPen, x, y + Height - Diameter, Diameter, Diameter, 90, 90)
        'Finally the Bottom right
        e.Graphics.DrawArc(cPen, x + Width - Diameter, y + Height - Diameter, Diameter, Diameter, 0, 90)
    End Sub

#End Region

    ''' <summary>
    ''' One group level. Current_Value holds the last field value seen as text, Nothing when the
    ''' group is closed. Footer_Printed True means closed, False means a header has opened the group
    ''' and its footer is still due.
    ''' </summary>
    Public Class oGroup
        Friend Field_Name As String
        Friend Header_Height As Integer
        Friend Header_Reverse_Height As Integer = 0
        Friend Footer_Height As Integer
        Friend Footer_Line_Height As Integer
        Friend Footer_Reverse_Height As Integer = 0
        Friend Footer_Bottom As Boolean
        Friend New_Page As Boolean
        Friend Current_Value As String
        Friend Footer_Printed As Boolean = True
    End Class

    ''' <summary>
    ''' One named text style. Colors default to black text on white, Format holds the already
    ''' resolved format string, and each border is a dash style, where -1 means no border.
    ''' </summary>
    Public Class oStyle
        Friend Name As String
        Friend Type As String
        Friend Align As String
        Friend Format As String
        Friend FormatFlags As StringFormatFlags
        Friend Font_Name As String
        Friend Font_Size As Byte
        Friend Bold As Boolean
        Friend Italic As Boolean
        Friend Underline As Boolean
        Friend Fore_Color As Color = Color.Black
        Friend Back_Color As Color = Color.White
        Friend Border_Color As Color = Color.Black
        Friend Border_Top As Short = CType(-1, Short)
        Friend Border_Bottom As Short = CType(-1, Short)
        Friend Border_Left As Short = CType(-1, Short)
        Friend Border_Right As Short = CType(-1, Short)
    End Class

    ''' <summary>
    ''' One report variable. Value is current, Prev_Value is the checkpoint restored when a section
    ''' overflows, and Default_Value is reloaded into both at the start of every generation.
    ''' </summary>
    Public Class oVariable
        Friend Name As String
        Friend Default_Value As Object
        Friend Prev_Value As Object
        Friend Value As Object
        Friend Type As String
    End Class

End Class

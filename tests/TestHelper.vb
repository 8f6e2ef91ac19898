Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh seeded database opened as the start opens it, and a way to act
''' inside the modal dialogs and message boxes that the forms show.
''' </summary>
Module TestHelper

    ''' <summary>Opens a new database file in a folder of its own, seeded and with its settings read, as admin.</summary>
    Sub Open_Fresh_Database()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            f.Dispose()
        Next
        If Create_Data.cn IsNot Nothing Then Create_Data.cn.Close()
        sDBPath = IO.Path.Combine(IO.Path.GetTempPath(), "ixvotia-" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(sDBPath)
        sDB = "test.sdf"
        Open_Database()
        Load_Setting()
        sUser_ID = "1" : sUser_Code = "admin" : bAdmin = True
    End Sub

    ''' <summary>
    ''' Runs act once ready() holds, from a timer of this thread's message loop, so it runs inside
    ''' the modal dialog that the code under test opens after this call.
    ''' </summary>
    Sub When_Ready(ByVal ready As Func(Of Boolean), ByVal act As Action)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If Not ready() Then Exit Sub
                               t.Stop()
                               t.Dispose()
                               act()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Answers the next message box with answer; the returned function gives its message.</summary>
    Function Answer_MsgBox(ByVal answer As DialogResult) As Func(Of String)
        Dim sText As String = Nothing
        When_Ready(Function() Message_Box() IsNot Nothing,
                   Sub()
                       Dim f As Form = Message_Box()
                       sText = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f).ToString
                       f.DialogResult = answer
                   End Sub)
        Return Function() sText
    End Function

    Private Function Message_Box() As Form
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType.Name = "MessageBoxForm")
    End Function

    ''' <summary>The program's default form instances (My.Forms) of this thread.</summary>
    ReadOnly Property Forms As IXVOTIA.My.MyProject.MyForms
        Get
            Return IXVOTIA.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Clicks with the mouse, through the X server as a user does, at a point of control (its middle
    ''' when none is given), then lets the program take the click and all that it opens.
    ''' </summary>
    Sub Click(ByVal c As Control, Optional ByVal p As Drawing.Point? = Nothing)
        Pump(100)
        Dim s As Drawing.Point = c.PointToScreen(If(p, New Drawing.Point(c.Width \ 2, c.Height \ 2)))
        Process.Start("xdotool", "mousemove --sync " & s.X & " " & s.Y & " click 1").WaitForExit()
        Pump(500)
    End Sub

    Private Sub Pump(ByVal iMilliseconds As Integer)
        Dim tEnd As Date = Now.AddMilliseconds(iMilliseconds)
        Do While Now < tEnd
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Clicks a grid cell in its middle, where a check box or a button stands.</summary>
    Sub Click_Cell(ByVal g As DataGridView, ByVal sColumn As String, ByVal iRow As Integer)
        Dim r As Drawing.Rectangle = g.GetCellDisplayRectangle(g.Columns(sColumn).Index, iRow, False)
        Click(g, New Drawing.Point(r.X + r.Width \ 2, r.Y + r.Height \ 2))
    End Sub

    ''' <summary>Makes a cell current, types text into its editor and ends the edit, as Enter does.</summary>
    Sub Type_In_Cell(ByVal g As DataGridView, ByVal sColumn As String, ByVal iRow As Integer, ByVal sText As String)
        g.CurrentCell = g(sColumn, iRow)
        g.BeginEdit(True)
        g.EditingControl.Text = sText
        g.EndEdit()
    End Sub

    ''' <summary>The rows that a query returns now.</summary>
    Function Rows(ByVal strSQL As String) As DataRowCollection
        Return Get_DataSource(strSQL).Rows
    End Function

End Module

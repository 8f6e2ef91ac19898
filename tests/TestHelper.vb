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

    ''' <summary>The rows that a query returns now.</summary>
    Function Rows(ByVal strSQL As String) As DataRowCollection
        Return Get_DataSource(strSQL).Rows
    End Function

End Module

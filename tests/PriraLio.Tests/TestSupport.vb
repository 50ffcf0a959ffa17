Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A database folder made from stubs/fibase.sql, which the program's globals point at, and
''' plain SQL on it to set up and check a test.
''' </summary>
Public Class TestDatabase
    Implements IDisposable

    Public ReadOnly Folder As String

    ' With fi.mdb made too, as the splash leaves it, unless only fibase.mdb is wanted.
    Public Sub New(Optional ByVal withFi As Boolean = True)
        Folder = Path.Combine(Path.GetTempPath(), "priralio-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Folder)
        Dim sDir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(sDir, "stubs", "fibase.sql"))
            sDir = Path.GetDirectoryName(sDir)
        Loop
        Run(File.ReadAllText(Path.Combine(sDir, "stubs", "fibase.sql")), "fibase.mdb")
        If withFi Then File.Copy(Path.Combine(Folder, "fibase.mdb"), Path.Combine(Folder, "fi.mdb"))
        sDbasepath = Folder
        dbname = Folder & "\fi.mdb"
    End Sub

    Public Sub Execute(ByVal sql As String, ParamArray values() As Object)
        Run(sql, "fi.mdb", values)
    End Sub

    Public Function Query(ByVal sql As String, ParamArray values() As Object) As DataTable
        Return Run(sql, "fi.mdb", values)
    End Function

    Private Function Run(ByVal sql As String, ByVal sFile As String, ParamArray values() As Object) As DataTable
        Dim dt As New DataTable
        Using con As New SqliteConnection("Data Source=" & Path.Combine(Folder, sFile))
            con.Open()
            Using cmd As New SqliteCommand(sql, con)
                For Each v In values
                    cmd.Parameters.Add(New SqliteParameter With {.Value = v})
                Next
                dt.Load(cmd.ExecuteReader())
            End Using
        End Using
        Return dt
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            frm.Dispose()
        Next
        SqliteConnection.ClearAllPools()
        Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>
''' Answers each message box that the code shows while it lives, and keeps its text.
''' </summary>
Public Class MessageBoxes
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Public Answer As DialogResult
    Private WithEvents mTimer As New Timer With {.Interval = 50}

    Public Sub New(Optional ByVal answer As DialogResult = DialogResult.OK)
        Me.Answer = answer
        mTimer.Start()
    End Sub

    Private Sub mTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mTimer.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name = "MessageBoxForm").ToList()
            If box.DialogResult = DialogResult.None Then
                Texts.Add(CStr(box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                box.DialogResult = Answer
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Dispose()
    End Sub
End Class

''' <summary>
''' Does what a user does in a modal form of type T once it shows, while the code that showed it waits.
''' </summary>
Public Class WhenShown(Of T As Form)
    Implements IDisposable

    Private WithEvents mTimer As New Timer With {.Interval = 50}
    Private ReadOnly mAction As Action(Of T)
    Private mError As Exception

    Public Sub New(ByVal action As Action(Of T))
        mAction = action
        mTimer.Start()
    End Sub

    Private Sub mTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mTimer.Tick
        Dim frm As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible)
        If frm Is Nothing Then Exit Sub
        mTimer.Stop()
        Try
            mAction(frm)
        Catch ex As Exception
            mError = ex
            frm.Close()
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Dispose()
        If mError IsNot Nothing Then Throw New Exception("The action in " & GetType(T).Name & " failed", mError)
    End Sub
End Class

''' <summary>
''' What a user's click does to a control.
''' </summary>
Public Module UserClicks

    Public Sub RaiseClick(ByVal control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ' The mouse goes down on the row, then Click is raised.
    Public Sub ClickRow(ByVal grid As FlexCell.Grid, ByVal iRow As Integer)
        Raise(grid, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, CInt((iRow + 0.5) * (grid.Font.Height + 4)), 0))
        RaiseClick(grid)
    End Sub

    Private Sub Raise(ByVal control As Control, ByVal sMethod As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(sMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub
End Module

Imports System.Collections.Concurrent
Imports System.Drawing.Printing
Imports Mono.Data.Sqlite
Imports System.IO
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: every test runs its body on one STA thread, where the program's default form
''' instances live; message boxes are read and answered from a timer; a fresh database is made
''' from the shipped schema.
''' </summary>
Public Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uiThread As Thread

    ''' <summary>Texts of the message boxes shown since the last Fresh.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Answers given to the next message boxes, in turn; OK when empty.</summary>
    Public ReadOnly Answers As New Queue(Of DialogResult)
    ''' <summary>Work done on the next modal forms that are not message boxes, in turn.</summary>
    Public ReadOnly Dialogs As New Queue(Of Action(Of Form))
    Private ReadOnly seen As New HashSet(Of Form)
    Private dialogFailure As Exception
    Private WithEvents closer As System.Windows.Forms.Timer

    ''' <summary>The program's default form instances (My.Forms of MyMinimart).</summary>
    Friend Function App() As Global.MyMinimart.My.MyProject.MyForms
        Return Global.MyMinimart.My.MyProject.Forms
    End Function

    Public Sub Run(ByVal body As Action)
        If uiThread Is Nothing Then
            uiThread = New Thread(Sub()
                                      For Each a In work.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.IsBackground = True
            uiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim
        work.Add(Sub()
                     Try
                         If closer Is Nothing Then
                             closer = New System.Windows.Forms.Timer With {.Interval = 50}
                             closer.Start()
                         End If
                         dialogFailure = Nothing
                         body()
                         failure = dialogFailure
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Sub closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles closer.Tick
        seen.RemoveWhere(Function(f) Not f.Visible)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            ElseIf f.Modal AndAlso f.Visible AndAlso Dialogs.Count > 0 AndAlso seen.Add(f) Then
                ' Run from the dialog's own message loop, not inside this tick, so that the timer
                ' goes on closing the message boxes the work shows.
                Dim work = Dialogs.Dequeue()
                f.BeginInvoke(Sub()
                                  Try
                                      work(f)
                                  Catch ex As Exception
                                      If dialogFailure Is Nothing Then dialogFailure = ex
                                      f.Close()
                                  End Try
                              End Sub)
            End If
        Next
    End Sub

    ''' <summary>Raises a protected On... event method, found by its name and the argument's type.</summary>
    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>Raises a control's Click as a mouse click does.</summary>
    Public Sub Click(ByVal c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Raises a control's KeyPress as typing the character does.</summary>
    Public Sub Press(ByVal c As Control, ByVal ch As Char)
        Raise(c, "OnKeyPress", New KeyPressEventArgs(ch))
    End Sub

    ''' <summary>Selects a grid row and double-clicks it.</summary>
    Public Sub DoubleClick(ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(0)
        Raise(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, row))
    End Sub

    Private Class Paper
        Inherits PrintController
        Public ReadOnly Page As New Bitmap(850, 1170)
        Public Overrides Function OnStartPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs) As Graphics
            Return Graphics.FromImage(Page)
        End Function
    End Class

    ''' <summary>Prints a document through its own PrintPage handler onto one bitmap (every page on it).</summary>
    Public Function Drawn(ByVal doc As PrintDocument) As Bitmap
        Dim paper As New Paper
        doc.PrintController = paper
        doc.Print()
        Return paper.Page
    End Function

    ''' <summary>Whether anything is drawn in the box.</summary>
    Public Function Ink(ByVal page As Bitmap, ByVal x0 As Integer, ByVal y0 As Integer, ByVal x1 As Integer, ByVal y1 As Integer) As Boolean
        Return Enumerable.Range(y0, y1 - y0).Any(Function(y) Enumerable.Range(x0, x1 - x0).Any(Function(x) page.GetPixel(x, y).A > 0))
    End Function

    ''' <summary>
    ''' Points the program at a new database in a temporary folder, made from the shipped schema,
    ''' and clears the recorded messages; Setting.txt beside the test assembly names it.
    ''' </summary>
    Public Function Fresh(Optional ByVal copy As Integer = 0) As String
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Dispose()
        Next
        Messages.Clear()
        Answers.Clear()
        Dialogs.Clear()
        Dim folder = Path.Combine(Path.GetTempPath(), "mm" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim db = Path.Combine(folder, "MyMinimart.db")
        File.WriteAllText(Path.Combine(Application.StartupPath, "Setting.txt"), db & "," & copy)
        Global.MyMinimart.My.MyApplication.load_setting()
        login_name = "ผู้ดูแลระบบ" : login_id = "admin"
        permit_product = "1" : permit_member = "1" : permit_return = "1" : permit_cost = "1" : permit_nouse = "0"
        Return db
    End Function

    ''' <summary>Runs SQL on the current database file: a scalar for a query, Nothing otherwise.</summary>
    Public Function Sql(ByVal text As String, ParamArray values() As Object) As Object
        Using conn As New SqliteConnection("Data Source=" & db_path)
            conn.Open()
            Using cmd As New SqliteCommand(text, conn)
                For Each v In values
                    cmd.Parameters.Add(New SqliteParameter With {.Value = v})
                Next
                If text.TrimStart().StartsWith("select", StringComparison.OrdinalIgnoreCase) Then Return cmd.ExecuteScalar()
                cmd.ExecuteNonQuery()
                Return Nothing
            End Using
        End Using
    End Function
End Module

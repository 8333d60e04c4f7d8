<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A test class's own SQL Server stand-in: started on a free port with a fresh database, with the
''' program's connection string pointed at it. Its queries read the database back.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Private ReadOnly server As Process

    Public Sub New()
        Dim root As String = Path.GetDirectoryName(GetType(StandIn).Assembly.Location)
        Do Until Directory.Exists(Path.Combine(root, "stubs"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        Loop
        Dim dll As String = Path.Combine(root, "stubs", "SqlServerStandIn", "bin", "Release", "net10.0", "SqlServerStandIn.dll")
        Dim database As String = Path.Combine(Path.GetTempPath(), "abs-test-" & Guid.NewGuid().ToString("N") & ".db")
        server = Process.Start(New ProcessStartInfo("dotnet", """" & dll & """ """ & database & """ 0") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim port As String = server.StandardOutput.ReadLine().Split(" "c).Last()
        AdvancedBusinessSolution.My.MySettings.Default("ABSConnectionString") = "Data Source=127.0.0.1," & port & ";Initial Catalog=ABS;User ID=abs;Password=abs"
    End Sub

    ''' <summary>Runs SQL whose values are @p0, @p1, ... and returns its first result set.</summary>
    Public Function Query(ByVal sql As String, ParamArray values() As Object) As DataTable
        Using connection As New SqlConnection(AdvancedBusinessSolution.My.MySettings.Default.ABSConnectionString)
            Dim command As New SqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim result As New DataTable
            connection.Open()
            result.Load(command.ExecuteReader())
            Return result
        End Using
    End Function

    ''' <summary>The first value of the first row, or Nothing.</summary>
    Public Function Scalar(ByVal sql As String, ParamArray values() As Object) As Object
        Dim result As DataTable = Query(sql, values)
        Return If(result.Rows.Count = 0, Nothing, result.Rows(0)(0))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Screens.CloseAll()
        server.Kill()
    End Sub
End Class

''' <summary>A test class on its own stand-in; the screens a test opened are closed after it.</summary>
Public MustInherit Class ScreenTest
    Implements IClassFixture(Of StandIn), IDisposable

    Protected ReadOnly db As StandIn

    Protected Sub New(ByVal db As StandIn)
        Me.db = db
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class

''' <summary>Drives the program's screens as a user would: links, buttons, grid clicks, message boxes.</summary>
Public Module Screens

    Public Function MainMenu() As AdvancedBusinessSolution.MainMenu
        Dim menu As AdvancedBusinessSolution.MainMenu = AdvancedBusinessSolution.My.MyProject.Forms.MainMenu
        menu.Show()
        Application.DoEvents()
        Return menu
    End Function

    Public Sub Click(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Application.DoEvents()
    End Sub

    ''' <summary>Types the text into the field, as a user does after clicking into it.</summary>
    Public Sub Type(ByVal field As Control, ByVal text As String)
        field.Select()
        field.Text = text
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the button; focus moves to it, so the field that had it is validated.</summary>
    Public Sub Press(ByVal button As Control)
        button.Select()
        Application.DoEvents()
        CType(button, IButtonControl).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Makes the cell current and clicks its content, as a mouse click on it does.</summary>
    Public Sub ClickCell(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
        Application.DoEvents()
    End Sub

    ''' <summary>The values of a column in the grid's rows, as bound.</summary>
    Public Function Column(ByVal grid As DataGridView, ByVal name As String) As List(Of Object)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CType(r.DataBoundItem, DataRowView)(name)).ToList()
    End Function

    ''' <summary>The newest open screen of the type.</summary>
    Public Function Opened(Of T As Form)() As T
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ''' <summary>Runs the action, answers the message box that it shows and returns the box's text.</summary>
    Public Function AnswerMessage(ByVal action As Action) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                                   If box Is Nothing Then Return
                                   timer.Stop()
                                   text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                   box.Close()
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Application.DoEvents()
        Return text
    End Function

    Public Sub CloseAll()
        For Each screen As Form In Application.OpenForms.Cast(Of Form)().ToList()
            screen.Dispose()
        Next
        Application.DoEvents()
    End Sub
End Module

Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a new database made from DB.sql in a folder of its own, which the program's
''' |DataDirectory| then names, and answers the dialogs that the forms open while it acts.
''' </summary>
Module TestHelpers
    Public Sub NewDatabase()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DB.sql")))
        Con.Close()
        Con.Open()
    End Sub

    Private Function Connect() As SqliteConnection
        Dim connection As New SqliteConnection("Data Source=" & Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "DB.mdb"))
        connection.Open()
        Return connection
    End Function

    ''' <summary>Runs SQL on the test's database, its ? markers bound to the values in order.</summary>
    Public Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As SqliteConnection = Connect(), command As New SqliteCommand(sql, connection)
            For Each value As Object In values
                command.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Rows(ByVal sql As String) As DataTable
        Using connection As SqliteConnection = Connect(), adapter As New SqliteDataAdapter(sql, connection)
            Dim table As New DataTable()
            adapter.Fill(table)
            Return table
        End Using
    End Function

    ''' <summary>
    ''' Runs the action while a timer answers each modal dialog that opens: a message box by the
    ''' button named next in answers (OK once they run out), any other dialog by closing it. Returns
    ''' the message of each box, or the type name of each other dialog, in the order they opened.
    ''' </summary>
    Public Function Answering(ByVal action As Action, ByVal ParamArray answers() As String) As List(Of String)
        Dim shown As New List(Of String)()
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToList()
                    If dialog.GetType().Name = "MessageBoxForm" Then
                        shown.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)))
                        Dim answer As String = If(shown.Count <= answers.Length, answers(shown.Count - 1), "OK")
                        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = answer).PerformClick()
                    Else
                        shown.Add(dialog.GetType().Name)
                        dialog.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return shown
    End Function

    ''' <summary>Raises a control's event as a user would, through its protected On… method.</summary>
    Public Sub Raise(ByVal control As Control, ByVal onMethod As String, ByVal e As EventArgs)
        control.GetType().GetMethod(onMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {e})
    End Sub
End Module

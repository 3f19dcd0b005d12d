' Helpers of the tests: a fresh database from the shipped schema, and answers to the program's
' message boxes, which a timer on the test's own thread reads and closes so that no test hangs.
Friend Class Program
    Implements IDisposable

    Public ReadOnly Forms As MyProject.MyForms = MyProject.Forms
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As New Queue(Of DialogResult)
    Private WithEvents ticker As New Timer With {.Interval = 20}

    ' Starts on the seeded database, with the log in screen shown as the program starts it.
    Public Sub New(ParamArray answerList As DialogResult())
        con.ConnectionString = dbProvider & dbSource
        con.Open()
        Using command As New Npgsql.NpgsqlCommand("DROP SCHEMA public CASCADE; CREATE SCHEMA public; " & IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "first_database.sql")), con.connection)
            command.ExecuteNonQuery()
        End Using
        con.Close()
        For Each answer In answerList
            answers.Enqueue(answer)
        Next
        For Each form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        Forms.log_in_screen.Show()
        ticker.Start()
    End Sub

    ' Fills the log in screen and presses its button.
    Public Sub LogIn(name As String, password As String)
        Forms.log_in_screen.username_txt.Text = name
        Forms.log_in_screen.password_txt.Text = password
        Forms.log_in_screen.log_in_btn.PerformClick()
    End Sub

    ' Selects a row of a list as a click does.
    Public Sub Pick(list As ListView, index As Integer)
        list.Items(index).Selected = True
        list.FocusedItem = list.Items(index)
    End Sub

    ' The texts of a list's rows, one string a row with its columns joined by |.
    Public Function Rows(list As ListView) As String()
        Return list.Items.Cast(Of ListViewItem).Select(Function(item) String.Join("|", item.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(cell) cell.Text))).ToArray()
    End Function

    Private Sub ticker_Tick(sender As Object, e As EventArgs) Handles ticker.Tick
        For Each form In Application.OpenForms.Cast(Of Form).ToList()
            Dim text = form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If text IsNot Nothing AndAlso form.Visible Then
                Messages.Add(text.GetValue(form))
                form.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
    End Sub
End Class

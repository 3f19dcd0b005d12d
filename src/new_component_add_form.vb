''' <summary>
''' Validates the component fields and builds an INSERT into Component_Table, which dbConnect runs.
''' It then zeroes the shared recordCount, closes con, hides the form and reruns the order form's
''' load handler.
''' </summary>
Public Class new_component_add_form

    Private Sub component_submit_btn_Click(sender As Object, e As EventArgs) Handles component_submit_btn.Click
        Dim query As String
        If component_ID.Text = "" Then
            MsgBox("You must enter an IS name for the component")
        ElseIf Len(component_ID.Text) <> 16 Then
            MsgBox("The ISO identifier for the component must be 16 characters long")
        ElseIf component_cost.Text = "" Then
            MsgBox("You must enter a cost per piece")
        ElseIf component_time.Text = "" Then
            MsgBox("You must enter an estimate for time")
        Else
            ' With no name entered, the ID text fills Component_Name as well.
            If component_name.Text = "" Then
                ' Single quotes are doubled so text such as O'Brien stays inside its SQL string
                ' literal.
                query = "INSERT INTO Component_Table (Component_ID, Component_Name, Cost, Component_Time) VALUES ('" & component_ID.Text.Replace("'", "''") & "','" & component_ID.Text.Replace("'", "''") & "','" & component_cost.Text.Replace("'", "''") & "','" & component_time.Text.Replace("'", "''") & "')"
            Else
                query = "INSERT INTO Component_Table (Component_ID, Component_Name, Cost, Component_Time) VALUES ('" & component_ID.Text.Replace("'", "''") & "','" & component_name.Text.Replace("'", "''") & "','" & component_cost.Text.Replace("'", "''") & "','" & component_time.Text.Replace("'", "''") & "')"
            End If
            dbConnect(query, "new_component")
            ' Only a saved component closes the form; after a message it stays open to be corrected.
            recordCount = 0
            con.Close()
            Me.Hide()
            ' The load handler is called directly, with new placeholder sender and arguments.
            new_order_add_form.new_order_window_Load(New Object, New EventArgs())
        End If
    End Sub

    Private Sub Back_btn_Click(sender As Object, e As EventArgs) Handles Back_btn.Click
        ' Hiding keeps this instance, so any typed text is still there when the form is shown
        ' again.
        Me.Hide()
    End Sub

End Class

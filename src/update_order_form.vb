''' <summary>
''' Shows one order row from the shared data set, picked by x_pos, and lets the user change its
''' deadline, test result and comment. Each change is done in two steps: a button reveals hidden
''' editing controls, then a set button checks the input, sends an UPDATE string to dbConnect and
''' hides the controls again. The deadline update keys on the Order_ID shown in the list view. The
''' test-result and comment updates key on the item focused in main_window's order_table, so that
''' selection must still exist when they run.
''' </summary>
Public Class update_order_form

    Private Sub update_order_form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        update_order_lstview.Items.Clear()
        ' Builds a single list item from columns 0 to 9 of row x_pos: column 0 becomes the item
        ' text and the rest become subitems. Later handlers read SubItems(0), which is the item
        ' text, as the Order_ID.
        update_order_lstview.Items.Add(ds.Tables("Order_Table").Rows(x_pos).Item(0))
        update_order_lstview.Items(0).SubItems.Add(ds.Tables("Order_Table").Rows(x_pos).Item(1))
        update_order_lstview.Items(0).SubItems.Add(ds.Tables("Order_Table").Rows(x_pos).Item(2))
        update_order_lstview.Items(0).SubItems.Add(ds.Tables("Order_Table").Rows(x_pos).Item(3))
        update_order_lstview.Items(0).SubItems.Add(ds.Tables("Order_Table").Rows(x_pos).Item(4))
        update_order_lstview.Items(0).SubItems.Add(ds.Tables("Order_Table").Rows(x_pos).Item(5))
        update_order_lstview.Items(0).SubItems.Add(ds.Tables("Order_Table").Rows(x_pos).Item(6))
        update_order_lstview.Items(0).SubItems.Add(ds.Tables("Order_Table").Rows(x_pos).Item(7))
        update_order_lstview.Items(0).SubItems.Add(ds.Tables("Order_Table").Rows(x_pos).Item(8))
        update_order_lstview.Items(0).SubItems.Add(ds.Tables("Order_Table").Rows(x_pos).Item(9))
    End Sub

    Private Sub change_deadline_btn_Click(sender As Object, e As EventArgs) Handles change_deadline_btn.Click
        x = update_order_lstview.Items(0).SubItems(0).Text
        ' The selected deadline is not read back here. The shared connection is closed straight
        ' after the query.
        dbConnect("SELECT deadline FROM Order_Table WHERE Order_ID = " & x, "current_deadline")
        con.Close()
        new_deadline_picker.Visible = True
        set_btn.Visible = True
    End Sub

    Private Sub set_btn_Click(sender As Object, e As EventArgs) Handles set_btn.Click
        ' The date must be strictly after today, so choosing today's date is rejected with the
        ' message.
        If new_deadline_picker.Value.Date > Date.Today Then
            dbConnect("UPDATE Order_Table SET Deadline = '" & Format(new_deadline_picker.Value, "dd/MM/yyyy") & "' WHERE Order_ID = " & update_order_lstview.Items(0).SubItems(0).Text, "new_deadline") 'Udpates the deadline into the Order_Table in the databse
            set_btn.Visible = False
            new_deadline_picker.Visible = False
        Else
            MsgBox("The date you tried to enter was invalid.")
        End If

    End Sub

    Private Sub back_btn_Click(sender As Object, e As EventArgs) Handles back_btn.Click
        ' Calls the main window's Load handler directly so that its view is refreshed before this
        ' form closes.
        main_window.main_window_Load(New Object, New EventArgs())
        Me.Close()
    End Sub

    Private Sub change_test_result_btn_Click(sender As Object, e As EventArgs) Handles change_test_result_btn.Click
        order_test_label.Visible = True
        order_test_result.Visible = True
        new_state_cmb.Visible = True
        set2_btn.Visible = True
        ' Column 6 holds the stored test result, which is also compared against the chosen state
        ' when setting.
        order_test_result.Text = ds.Tables("Order_Table").Rows(x_pos).Item(6)
    End Sub

    Private Sub set2_btn_Click(sender As Object, e As EventArgs) Handles set2_btn.Click
        If new_state_cmb.Text = "" Then
            MsgBox("Select a state for the test")
        ElseIf (new_state_cmb.Text = "Passed" And ds.Tables("Order_Table").Rows(x_pos).Item(6) = True) Or (new_state_cmb.Text = "Failed" And ds.Tables("Order_Table").Rows(x_pos).Item(6) = False) Then
            order_test_label.Visible = False
            order_test_result.Text = ""
            order_test_result.Visible = False
            new_state_cmb.Visible = False
            set2_btn.Visible = False
        Else
            Dim test_passed As Boolean
            ' Any non-empty text other than "Passed", such as "Failed", is stored as False.
            If new_state_cmb.Text = "Passed" Then
                test_passed = True
            Else
                test_passed = False
            End If
            ' x_pos is re-read from the main window's focused row, so this form's later reads
            ' follow that row.
            x_pos = main_window.order_table.FocusedItem.Index
            MsgBox(main_window.order_table.FocusedItem.Text)
            dbConnect("UPDATE Order_Table SET Test_Passed = " & test_passed & " WHERE Order_ID = " & main_window.order_table.FocusedItem.Text, "new_test_result")
            MsgBox(test_passed)
            order_test_label.Visible = False
            order_test_result.Text = ""
            order_test_result.Visible = False
            new_state_cmb.Visible = False
            set2_btn.Visible = False
        End If
    End Sub

    Private Sub comment_btn_Click(sender As Object, e As EventArgs) Handles comment_btn.Click
        comment_btn.Visible = True
        comment_txt.Visible = True
        comment_txt.Text = ds.Tables("Order_Table").Rows(x_pos).Item(9)
        set3_btn.Visible = True
    End Sub

    Private Sub set3_btn_Click(sender As Object, e As EventArgs) Handles set3_btn.Click
        comment_btn.Visible = True
        comment_txt.Visible = False
        set3_btn.Visible = False
        Dim x As String
        If comment_txt.Text = "" Then
            x = "UPDATE Order_Table SET Comments = 'None' WHERE Order_ID = " & main_window.order_table.FocusedItem.Text 'The comment is set to None if the comment is empty
        Else
            ' Single quotes are doubled so that the comment stays within the quoted SQL literal;
            ' for example, it's becomes it''s.
            x = "UPDATE Order_Table SET Comments = '" & comment_txt.Text.Replace("'", "''") & "' WHERE Order_ID = " & main_window.order_table.FocusedItem.Text 'comment updated with what the user entered if it isn't empty
        End If
        dbConnect(x, "new_comment")
    End Sub
End Class

Public Class main_window

    'When main window opens it resizes and repositions elements within the screen
    Public Sub main_window_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'resizes screen according to screen
        Me.Bounds = Screen.GetWorkingArea(Me)
        'If the currently logged in member is a guest some functionality is hidden from them
        '                                     as they do not have permission to edit the database.
        If access_level = "Guest" Then
            'Buttons are hidden as the user is a guest
            new_order_btn.Visible = False
            ' Only the editing buttons are hidden. Guests can still check order progress and log
            ' out.
            update_order_btn.Visible = False
            organise_machines_btn.Visible = False
            cancel_order_btn.Visible = False
        End If
        'calls procedure which loads orders into table
        load_order_table()
        'depending on screen size different elements must be resized in correspondance to the proportions of the screen
        order_table.Width = Me.Width - 288
        ' Buttons sit 30 pixels to the right of the table, which starts at 28. For example, a
        ' width of 1440 gives a table width of 1152 and a button Left of 1210.
        new_order_btn.Left = 28 + order_table.Width + 30
        update_order_btn.Left = 28 + order_table.Width + 30
        cancel_order_btn.Left = 28 + order_table.Width + 30
        organise_machines_btn.Left = 28 + order_table.Width + 30
        check_order_progress.Left = 28 + order_table.Width + 30
        log_out_btn.Left = 28 + order_table.Width + 30

    End Sub
    'this procedure gets all orders with the appropriate information from the database
    Public Sub load_order_table()

        'method written as a procedure is called upon to clear all records from the dataset, connect to the accss database file and extract records via an sql command
        ds.Clear()
        ' Rows must come back sorted by Order_ID because the next-ID search below stops at the
        ' first mismatch.
        dbConnect("SELECT Order_Table.Order_ID, Customer_Table.Customer_Name, Order_Table.Deadline, Order_Table.Component_ID, Component_Table.Component_Name, Order_Table.Quantity, " _
                  & "Order_Table.Test_Passed, Order_Table.Number_Made, Order_Table.Finished, Order_Table.Comments " _
                  & "FROM ((Order_Table INNER JOIN Customer_Table ON Customer_Table.Customer_ID = Order_Table.Customer_ID) INNER JOIN Component_Table ON Component_Table.Component_ID = Order_Table.Component_ID) " _
                  & "ORDER BY Order_Table.Order_ID ASC", "Order_Table")

        'calculate record count and clear listview to prevent records being repeated
        recordCount = ds.Tables("Order_Table").Rows.Count
        ' The list is cleared first so that reloading after a delete does not append duplicate
        ' rows.
        order_table.Items.Clear()
        ' xCounter is the row index for both the ListView item and the dataset row, so it must
        ' start at 0.
        xCounter = 0

        'a temporary array is used for use in determining the next available Order ID as this table is not autonumbered
        Dim order_number(recordCount) As String

        'while records that have not been retrieved from the database remain the code below continues to load data into the order_table
        While xCounter <> recordCount

            'The code must add a new line before it can fill in the columns
            order_table.Items.Add(ds.Tables("Order_Table").Rows(xCounter).Item(0))
            'For each item record is added to the end of the column
            order_table.Items(xCounter).SubItems.Add(ds.Tables("Order_Table").Rows(xCounter).Item(1))
            ' The subitem order must match the SELECT column order and the ten column headers.
            order_table.Items(xCounter).SubItems.Add(ds.Tables("Order_Table").Rows(xCounter).Item(2))
            order_table.Items(xCounter).SubItems.Add(ds.Tables("Order_Table").Rows(xCounter).Item(3))
            order_table.Items(xCounter).SubItems.Add(ds.Tables("Order_Table").Rows(xCounter).Item(4))
            order_table.Items(xCounter).SubItems.Add(ds.Tables("Order_Table").Rows(xCounter).Item(5))
            order_table.Items(xCounter).SubItems.Add(ds.Tables("Order_Table").Rows(xCounter).Item(6))
            order_table.Items(xCounter).SubItems.Add(ds.Tables("Order_Table").Rows(xCounter).Item(7))
            order_table.Items(xCounter).SubItems.Add(ds.Tables("Order_Table").Rows(xCounter).Item(8))
            order_table.Items(xCounter).SubItems.Add(ds.Tables("Order_Table").Rows(xCounter).Item(9))

            'add the Order ID to the temporary table for use in determining the next available ID
            order_number(xCounter) = order_table.Items(xCounter).SubItems(0).Text

            'as items are retireved they are progressively added to the table
            xCounter = xCounter + 1

        End While

        'selects next number which has no record in the database
        order_count = 1
        ' Finds the lowest Order ID, counting from 1, that has no record. This relies on the
        ' ascending ORDER BY. For example, IDs 1, 2, 4 give an order_count of 3.
        For x As Integer = 0 To recordCount
            If order_count = order_number(x) Then
                order_count = order_count + 1
            Else
                ' Setting x past recordCount ends the For loop at the first gap, so later IDs are
                ' never compared.
                x = recordCount + 1
            End If
        Next

        'connection to the database is closed
        con.Close()


    End Sub

    'this guides the user to the functionality of organising the machines in the database
    Private Sub organise_machines_btn_Click(sender As Object, e As EventArgs) Handles organise_machines_btn.Click
        machine_window.Show()
        refresh_machines = True
    End Sub

    'this guides the user to a new order creation form to add a new order
    Private Sub new_order_btn_Click(sender As Object, e As EventArgs) Handles new_order_btn.Click

        new_order_add_form.Show()
        Me.Close()
    End Sub

    'this transfers the user to the update order form in order to update information for an order
    Private Sub update_order_btn_Click(sender As Object, e As EventArgs) Handles update_order_btn.Click

        'before proceeding the user's must select an order to modify
        If order_table.SelectedItems.Count = 1 Then
            ' x and x_pos are set before update_order_form is shown, since they hold the chosen
            ' order's ID and list position.
            x = order_table.SelectedItems(0).Text
            x_pos = order_table.SelectedItems(0).Index
            update_order_form.Show()
        Else
            MsgBox("Select an order to proceed")
        End If

    End Sub

    'this logs a user out of Orders Plus and returns to the login screen
    Private Sub Log_Out_btn_Click(sender As Object, e As EventArgs) Handles log_out_btn.Click

        'the confirmation box prompts the user if they would like to log out
        Dim x As Integer = MsgBox("Are you sure you want to log out?", vbYesNo)
        'if the user would like to remain logged in then the procedure is exited, otherwise the window proceeds to log out the user
        If x = vbNo Then
            Exit Sub
        Else
            log_in_screen.Show()
            ' The main window is hidden rather than closed while the login screen is shown.
            Me.Hide()
        End If


    End Sub

    'this cancels a order, however it does so from when the program was accessed so if there have been changes
    '                                                         then they will not be shown
    Private Sub cancel_order_btn_Click(sender As Object, e As EventArgs) Handles cancel_order_btn.Click

        'before proceeding the user must select an order
        If order_table.SelectedItems.Count = 0 Then
            ' A value of 0 stands for "no selection", and the x > 0 test below treats it that way.
            x = 0
        Else
            x = order_table.SelectedItems(0).Text
        End If
        'the program will only remove an order if the user selects an order
        If x > 0 Then
            'confirmation prompts the user in case they by accident click on the cancel order button
            Dim z As Integer = MsgBox("Are you sure you want to cancel this order?", vbYesNo)
            'if the user decides not to delete the order the procedure will exit
            If z = vbNo Then
                ' x is cleared back to "no selection" before leaving.
                x = 0
                Exit Sub
            Else
                'the database is accessed via sql command which finds the record by order ID and deletes it
                dbConnect("DELETE FROM Order_Table " _
                          & "WHERE Order_ID = " & x, "Order_table")
                'after the delete request is achieved the database is closed
                con.Close()
                ' The reload drops the deleted row from the list and recalculates order_count, so
                ' a freed ID can be reused.
                load_order_table()
            End If
        Else
            MsgBox("To cancel an order you must select one.")
        End If

    End Sub
    'this runs the function that checks all the orders and determines if notifications need to be outwardly shown to alert the user which orders are approaching their deadline and which have passed their deadline
    Private Sub check_order_progress_Click(sender As Object, e As EventArgs) Handles check_order_progress.Click

        ' visual_message is True only for this call and is set back to False straight after.
        visual_message = True
        check_order_deadline_urgency(visual_message)
        visual_message = False

    End Sub

End Class

''' <summary>
''' Lets the user point a machine at a different order and set how many parts it should make. On
''' load, a list view is filled with every order joined to its customer and component, showing the
''' quantity still outstanding. The change button validates the typed quantity and the selected row,
''' updates the Machine_Table row, then returns to machine_window. The form relies on the shared
''' dbConnect, ds, con, recordCount and xCounter.
''' </summary>
Public Class machine_order_set_form

    Private Sub change_machine_order_btn_Click(sender As Object, e As EventArgs) Handles change_machine_order_btn.Click
        machine_order_change_lstview.Visible = True
        Label4.Visible = True
        produce_box.Visible = True
    End Sub

    Private Sub back_btn_Click(sender As Object, e As EventArgs) Handles back_btn.Click
        ' Calls machine_window's load handler directly so it rereads its data before this form
        ' hides.
        machine_window.machine_window_Load(New Object, New EventArgs)
        Me.Hide()
    End Sub

    Private Sub machine_order_set_form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dbConnect("SELECT Order_Table.Order_ID, Customer_Table.Customer_Name, Component_Table.Component_ID, Component_Table.Component_Name, Order_Table.Quantity, Order_Table.Number_Made FROM ((Order_Table INNER JOIN Customer_Table ON Customer_Table.Customer_ID = Order_Table.Customer_ID) INNER JOIN Component_Table ON Component_Table.Component_ID = Order_Table.Component_ID) ORDER BY Order_Table.Order_ID ASC", "Machine_Details2")
        ' The row count bounds the loop below; with zero rows the list stays empty.
        recordCount = ds.Tables("Machine_Details2").Rows.Count()
        machine_order_change_lstview.Items.Clear()
        ' Resetting keeps each item index equal to its row index, which the SubItems calls rely
        ' on.
        xCounter = 0
        While Not xCounter = recordCount
            machine_order_change_lstview.Items.Add(ds.Tables("Machine_Details2").Rows(xCounter)(0))
            machine_order_change_lstview.Items(xCounter).SubItems.Add(ds.Tables("Machine_Details2").Rows(xCounter)(1))
            machine_order_change_lstview.Items(xCounter).SubItems.Add(ds.Tables("Machine_Details2").Rows(xCounter)(2))
            machine_order_change_lstview.Items(xCounter).SubItems.Add(ds.Tables("Machine_Details2").Rows(xCounter)(3))
            ' Remaining quantity is Quantity minus Number_Made, e.g. 50 ordered and 20 made shows
            ' 30.
            machine_order_change_lstview.Items(xCounter).SubItems.Add(ds.Tables("Machine_Details2").Rows(xCounter)(4) - ds.Tables("Machine_Details2").Rows(xCounter)(5))
            xCounter = xCounter + 1
        End While
        con.Close()
    End Sub

    Private Sub change_btn_Click(sender As Object, e As EventArgs) Handles change_btn.Click
        Dim check_input As Boolean
        check_input = IsNumeric(produce_box.Text)
        ' IsNumeric also accepts "2.5", which CInt below rounds to 2.
        If produce_box.Text = "" Or Not check_input Then
            MsgBox("The quantity to be produced you've entered is not a number.")
        ElseIf machine_order_change_lstview.SelectedItems.Count = 0 Then
            MsgBox("You must select a component")
        Else
            ' The order ID comes from the selected row's first column, and the machine ID from the
            ' caption, so "Machine 4" becomes 4.
            dbConnect("UPDATE Machine_Table SET Order_ID = " & machine_order_change_lstview.SelectedItems(0).SubItems.Item(0).Text & ", " &
                  "Number_To_Do = " & CInt(produce_box.Text) & " WHERE Machine_ID = " & Replace(Me.Text, "Machine ", ""), "Update_Machine_Details")
            con.Close()
            Me.Hide()
            machine_window.machine_window_Load(New Object, New EventArgs)
            machine_window.Show()
        End If
    End Sub
End Class

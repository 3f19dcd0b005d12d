Imports System.Windows.Forms.Screen

Public Class machine_window
    Private Sub machine_back_button_Click(sender As Object, e As EventArgs) Handles machine_back_button.Click
        ' Hide keeps this instance, so showing it again does not rerun Load or refresh the machine
        ' list.
        Me.Hide()
    End Sub

    Private Sub Machine1_Click(sender As Object, e As EventArgs) Handles Machine1.Click
        machine_order_change_form_load(0)
    End Sub

    Public Sub machine_window_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' This uses the working area of the screen the form is on.
        Me.Bounds = Screen.GetWorkingArea(Me) 'This maximises the form
        'This gets information about each machine, and places it in the listview
        dbConnect("SELECT * FROM Machine_Table", "machine_details")
        recordCount = ds.Tables("machine_details").Rows.Count
        xCounter = 0
        machine_details.Items.Clear()
        ' Clear comes first so that Items(xCounter) is the row just added. With zero rows the loop
        ' is skipped.
        Do Until xCounter = recordCount
            machine_details.Items.Add(ds.Tables("machine_details").Rows(xCounter).Item(0))
            machine_details.Items(xCounter).SubItems.Add(ds.Tables("machine_details").Rows(xCounter).Item(1))
            xCounter += 1
        Loop
        con.Close()
        load_machine()
    End Sub

    Public Sub load_machine()
        'This gets the row in the machine_details listview, and pairs it with a specific button. 
        'This part of the subroutine name the buttons, and displays which order they are processing
        machine_details.Items(0).Selected = True 'the reason that the next statement is machine_details.items(0).selected is because this gets the information from the listview that is not public on the form.
        ' Selecting an item adds it to SelectedItems without clearing earlier ones, so after
        ' Items(k) is selected, SelectedItems(k) is that same row. Each read depends on all lower
        ' rows already being selected, and fewer than ten rows throws.
        Machine1.Text = "Machine 1" & vbNewLine & "Order " & machine_details.SelectedItems(0).SubItems(1).Text 'This lists the order the machine is processing
        machine_details.Items(1).Selected = True
        Machine2.Text = "Machine 2" & vbNewLine & "Order " & machine_details.SelectedItems(1).SubItems(1).Text
        machine_details.Items(2).Selected = True
        Machine3.Text = "Machine 3" & vbNewLine & "Order " & machine_details.SelectedItems(2).SubItems(1).Text
        machine_details.Items(3).Selected = True
        Machine4.Text = "Machine 4" & vbNewLine & "Order " & machine_details.SelectedItems(3).SubItems(1).Text
        machine_details.Items(4).Selected = True
        Machine5.Text = "Machine 5" & vbNewLine & "Order " & machine_details.SelectedItems(4).SubItems(1).Text
        machine_details.Items(5).Selected = True
        Machine6.Text = "Machine 6" & vbNewLine & "Order " & machine_details.SelectedItems(5).SubItems(1).Text
        machine_details.Items(6).Selected = True
        Machine7.Text = "Machine 7" & vbNewLine & "Order " & machine_details.SelectedItems(6).SubItems(1).Text
        machine_details.Items(7).Selected = True
        Machine8.Text = "Machine 8" & vbNewLine & "Order " & machine_details.SelectedItems(7).SubItems(1).Text
        machine_details.Items(8).Selected = True
        Machine9.Text = "Machine 9" & vbNewLine & "Order " & machine_details.SelectedItems(8).SubItems(1).Text
        machine_details.Items(9).Selected = True
        Machine10.Text = "Machine 10" & vbNewLine & "Order " & machine_details.SelectedItems(9).SubItems(1).Text
        ' The list only feeds the button captions and the order form, so it is hidden once they
        ' are filled.
        machine_details.Visible = False
    End Sub

    Private Sub Machine2_Click(sender As Object, e As EventArgs) Handles Machine2.Click
        machine_order_change_form_load(1)
    End Sub

    Private Sub Machine3_Click(sender As Object, e As EventArgs) Handles Machine3.Click
        machine_order_change_form_load(2)
    End Sub

    Private Sub Machine4_Click(sender As Object, e As EventArgs) Handles Machine4.Click
        machine_order_change_form_load(3)
    End Sub

    Private Sub Machine5_Click(sender As Object, e As EventArgs) Handles Machine5.Click
        machine_order_change_form_load(4)
    End Sub

    Private Sub Machine6_Click(sender As Object, e As EventArgs) Handles Machine6.Click
        machine_order_change_form_load(5)
    End Sub

    Private Sub Machine7_Click(sender As Object, e As EventArgs) Handles Machine7.Click
        machine_order_change_form_load(6)
    End Sub

    Private Sub Machine8_Click(sender As Object, e As EventArgs) Handles Machine8.Click
        machine_order_change_form_load(7)
    End Sub

    Private Sub Machine9_Click(sender As Object, e As EventArgs) Handles Machine9.Click
        machine_order_change_form_load(8)
    End Sub

    Private Sub Machine10_Click(sender As Object, e As EventArgs) Handles Machine10.Click
        machine_order_change_form_load(9)
    End Sub

    Private Sub Auto_organise_Click(sender As Object, e As EventArgs) Handles Auto_organise.Click
        ' The flag is False only for this call and is set back to True before the scheduling form
        ' opens.
        visual_message = False
        check_order_deadline_urgency(visual_message)
        visual_message = True
        auto_organise_form.Show()
    End Sub
    'this function only exists to reduce code duplication
    Public Sub machine_order_change_form_load(n)
        ' The main window's reload empties every table of ds, so the machine rows are read again.
        refresh_machine_orders("machine_details", "SELECT * FROM Machine_Table")
        machine_order_set_form.Show()
        ' n is the zero-based row, so Machine 1 passes 0. Rows(n) in ds matches Items(n) because
        ' the list was filled in row order.
        machine_order_set_form.order_being_processed_lbl.Text = "ID " & machine_details.Items(n).SubItems(1).Text
        machine_order_set_form.number_left_to_make_on_machine.Text = ds.Tables("machine_details").Rows(n).Item(2)
        machine_order_set_form.Text = "Machine " & machine_details.Items(n).SubItems(0).Text
    End Sub
End Class

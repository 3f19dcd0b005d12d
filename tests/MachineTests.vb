''' <summary>
''' Drives the machine window, its per-machine form, auto organise and the operator form over the
''' seeded machines: machines 1 and 3 each hold 2500 of order 1, machine 2 holds 150 of order 2, and
''' the rest hold order 0 with nothing left. Captions reads the ten buttons in machine order.
''' MachineRows reads the shared ds table machine_details as it was last filled, so it is checked
''' only once the auto-organise form has been closed. Each test passes Program the DialogResult
''' answers for the prompts it expects, and compares program.Messages in order with everything
''' shown.
''' </summary>
Public Class MachineTests

    ' The ten machine buttons' captions, one line each.
    Private Shared Function Captions(window As machine_window) As String()
        ' vbNewLine is swapped for a space so that a two-line caption compares as "Machine 1 Order
        ' 1"; the array order puts machine 1 at index 0 and machine 4 at index 3.
        Return {window.Machine1, window.Machine2, window.Machine3, window.Machine4, window.Machine5, window.Machine6, window.Machine7,
                window.Machine8, window.Machine9, window.Machine10}.Select(Function(button) button.Text.Replace(vbNewLine, " ")).ToArray()
    End Function

    ' The machine window's rows of Machine_Table, one line each with its columns joined by |.
    Private Shared Function MachineRows() As String()
        ' From the asserted rows, the columns read machine number, order ID and count left, so
        ' "4|3|100" is machine 4 with 100 of order 3.
        Return ds.Tables("machine_details").Rows.Cast(Of DataRow).Select(Function(row) String.Join("|", row.ItemArray)).ToArray()
    End Function

    <Fact>
    Public Sub Machine_window_shows_each_machines_order_and_back_hides_it()
        Using program As New Program()
            program.LogIn("manager", "manager")
            program.Forms.main_window.organise_machines_btn.PerformClick()
            ' Machines 4 to 10 start on order 0, which later rows show with a count of 0.
            Assert.Equal({"Machine 1 Order 1", "Machine 2 Order 2", "Machine 3 Order 1", "Machine 4 Order 0", "Machine 5 Order 0", "Machine 6 Order 0",
                          "Machine 7 Order 0", "Machine 8 Order 0", "Machine 9 Order 0", "Machine 10 Order 0"}, Captions(program.Forms.machine_window))
            program.Forms.machine_window.machine_back_button.PerformClick()
            Assert.False(program.Forms.machine_window.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Change_sets_the_chosen_machines_order_and_number()
        Using program As New Program()
            program.LogIn("manager", "manager")
            program.Forms.main_window.organise_machines_btn.PerformClick()
            Dim window = program.Forms.machine_window
            window.Machine2.PerformClick()
            Dim form = program.Forms.machine_order_set_form
            ' Clicking a machine fills the form with that machine's name, order ID and count left.
            Assert.Equal({"Machine 2", "ID 2", "150"}, {form.Text, form.order_being_processed_lbl.Text, form.number_left_to_make_on_machine.Text})
            form.change_machine_order_btn.PerformClick()
            ' Each row's last column is the order's quantity less the number made: 6000 − 1000 =
            ' 5000, 200 − 50 = 150, 100 − 0 = 100 and 50 − 50 = 0.
            Assert.Equal({"1|Harlow Precision Ltd|ISO4017-M8X40-A2|Hex bolt M8x40|5000", "2|Fenwick Marine|DIN912-M6X25-129|Socket cap screw M6x25|150",
                          "3|Birch Agricultural|ISO4032-M10-8-ZN|Hex nut M10|100", "4|Fenwick Marine|ISO7089-10-200HV|Washer 10mm|0"}, program.Rows(form.machine_order_change_lstview))
            ' A count that is not a number is refused with the not-a-number message before
            ' anything is stored.
            form.produce_box.Text = "forty"
            form.change_btn.PerformClick()
            ' 40 with no row picked gives the component message; the 40 stays in produce_box and
            ' is used by both changes in the loop, as machine 10's count of 40 shows.
            form.produce_box.Text = "40"
            form.change_btn.PerformClick()

            ' The list rows are in order ID order, so row 2 is order 3 and row 1 is order 2; the
            ' same form is reused without reopening its list.
            For Each change In {(window.Machine4, 2), (window.Machine10, 1)}
                change.Item1.PerformClick()
                program.Pick(form.machine_order_change_lstview, change.Item2)
                form.change_btn.PerformClick()
            Next
            Assert.Equal({"Machine 1 Order 1", "Machine 2 Order 2", "Machine 3 Order 1", "Machine 4 Order 3", "Machine 5 Order 0", "Machine 6 Order 0",
                          "Machine 7 Order 0", "Machine 8 Order 0", "Machine 9 Order 0", "Machine 10 Order 2"}, Captions(window))
            ' Reopening machine 10 reads its new order ID 2 and count 40, not machine 2's 150.
            window.Machine10.PerformClick()
            Assert.Equal({"Machine 10", "ID 2", "40"}, {form.Text, form.order_being_processed_lbl.Text, form.number_left_to_make_on_machine.Text})
            Assert.Equal({"The quantity to be produced you've entered is not a number.", "You must select a component"}, program.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Machine_button_reads_its_row_again_after_the_main_window_reloads()
        Using program As New Program()
            program.LogIn("manager", "manager")
            program.Forms.main_window.organise_machines_btn.PerformClick()
            program.Forms.machine_window.machine_back_button.PerformClick()
            ' The trip through the new-order form and back reloads the main window, and the
            ' machine form opened next must still read machine 1's own row.
            program.Forms.main_window.new_order_btn.PerformClick()
            program.Forms.new_order_add_form.back_btn.PerformClick()
            program.Forms.main_window.organise_machines_btn.PerformClick()
            program.Forms.machine_window.Machine1.PerformClick()
            Dim form = program.Forms.machine_order_set_form
            Assert.Equal({"Machine 1", "ID 1", "2500"}, {form.Text, form.order_being_processed_lbl.Text, form.number_left_to_make_on_machine.Text})
            form.change_machine_order_btn.PerformClick()
            ' Row 2 is order 3, so machine 1 moves to order 3 with 100, and its caption is rebuilt
            ' from the changed row.
            program.Pick(form.machine_order_change_lstview, 2)
            form.produce_box.Text = "100"
            form.change_btn.PerformClick()
            Assert.Equal("Machine 1 Order 3", Captions(program.Forms.machine_window)(0))
        End Using
    End Sub

    <Fact>
    Public Sub Unused_machines_get_no_order_when_every_order_is_on_a_machine()
        Using program As New Program()
            program.LogIn("manager", "manager")
            program.Forms.main_window.organise_machines_btn.PerformClick()
            ' Putting order 3 on machine 4 leaves no order with work left that is off a machine,
            ' since order 4 has 0 left.
            program.Forms.machine_window.Machine4.PerformClick()
            Dim form = program.Forms.machine_order_set_form
            form.change_machine_order_btn.PerformClick()
            program.Pick(form.machine_order_change_lstview, 2)
            form.produce_box.Text = "100"
            form.change_btn.PerformClick()
            program.Forms.machine_window.Auto_organise.PerformClick()
            ' Reuse has nothing to place and shows the waiting message; the rows stay as they were
            ' set, with machines 5 to 10 still on order 0 with 0.
            program.Forms.auto_organise_form.reuse_unused_machine.PerformClick()
            program.Forms.auto_organise_form.back_btn.PerformClick()
            Assert.Equal({"1|1|2500", "2|2|150", "3|1|2500", "4|3|100", "5|0|0", "6|0|0", "7|0|0", "8|0|0", "9|0|0", "10|0|0"}, MachineRows())
            program.Forms.machine_window.Auto_organise.PerformClick()
            ' Both shows the same waiting message again and then shares order 1, so the message
            ' appears once for each button.
            program.Forms.auto_organise_form.both_btn.PerformClick()
            program.Forms.auto_organise_form.back_btn.PerformClick()
            ' Check for both goes on to reallocate the overdue order 1, in shares of 1280, onto machine 5,
            ' and the 1160 left over onto machine 6.
            Assert.Equal({"1|1|1280", "2|2|150", "3|1|1280", "4|3|100", "5|1|1280", "6|1|1160", "7|0|0", "8|0|0", "9|0|0", "10|0|0"}, MachineRows())
            Assert.Equal({"There are no orders waiting for a machine.", "There are no orders waiting for a machine."}, program.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Auto_organise_gives_orders_to_unused_and_overdue_machines()
        Using program As New Program()
            program.LogIn("manager", "manager")
            program.Forms.main_window.organise_machines_btn.PerformClick()
            program.Forms.machine_window.Auto_organise.PerformClick()
            Dim form = program.Forms.auto_organise_form
            ' All three buttons are pressed on one form, and the rows below are checked only after
            ' back closes it.
            form.both_btn.PerformClick()
            form.reuse_unused_machine.PerformClick()
            form.resort_for_overdue_orders.PerformClick()
            form.back_btn.PerformClick()
            ' Machine 4 takes order 3, the only one on no machine, and keeps it; then the overdue order 1
            ' takes a share of 2 working days at 16 hours and 90 s a piece on each candidate until its
            ' 5000 are given.
            Assert.Equal({"1|1|1280", "2|2|150", "3|1|1280", "4|3|100", "5|1|1280", "6|1|1160", "7|0|0", "8|0|0", "9|0|0", "10|0|0"}, MachineRows())
            ' The shares are 2 × 16 × 3600 s / 90 s = 1280 each on machines 1, 3 and 5, 3840 in
            ' all, and 5000 − 3840 = 1160 goes on machine 6; machine 4's caption is rebuilt for
            ' order 3.
            Assert.Equal("Machine 4 Order 3", Captions(program.Forms.machine_window)(3))
            Assert.Equal({"There are no orders waiting for a machine.", "There are no orders waiting for a machine."}, program.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Late_orders_are_shared_without_negative_counts_or_a_machine_twice()
        ' The single Yes answers the cancel confirmation.
        Using program As New Program(DialogResult.Yes)
            program.LogIn("manager", "manager")
            ' Order 1 is cancelled and its ID goes to 1000 washers due tomorrow, so machines 1 and 3,
            ' still on order 1, are on the late order.
            program.Pick(program.Forms.main_window.order_table, 0)
            program.Forms.main_window.cancel_order_btn.PerformClick()
            program.Forms.main_window.new_order_btn.PerformClick()
            Dim order = program.Forms.new_order_add_form
            order.customer_cmb.SelectedIndex = 0
            ' Component row 3 is the 30-second washer used in the share worked out below.
            program.Pick(order.Order_Component_lst, 3)
            order.deadline_picker.Value = Date.Today.AddDays(1)
            order.quantity_txt.Text = "1000"
            order.submit_btn.PerformClick()
            ' Machine 2 has none left of order 2, which has days to spare, so it is a candidate both ways.
            program.Forms.main_window.organise_machines_btn.PerformClick()
            program.Forms.machine_window.Machine2.PerformClick()
            program.Forms.machine_order_set_form.change_machine_order_btn.PerformClick()
            ' Row 1 is order 2, and a count of 0 leaves machine 2 on order 2 with nothing left to
            ' make.
            program.Pick(program.Forms.machine_order_set_form.machine_order_change_lstview, 1)
            program.Forms.machine_order_set_form.produce_box.Text = "0"
            program.Forms.machine_order_set_form.change_btn.PerformClick()
            program.Forms.machine_window.Auto_organise.PerformClick()
            ' Resort runs on its own, so machines 4 to 10 stay on order 0. In the rows below,
            ' machine 3 stops at 0 rather than going below it, and machine 2 appears once, still
            ' on order 2.
            program.Forms.auto_organise_form.resort_for_overdue_orders.PerformClick()
            program.Forms.auto_organise_form.back_btn.PerformClick()
            ' One working day still gives a share, 57600 s / 30 s = 1920, and machine 1 takes the 1000
            ' that is less.
            Assert.Equal({"1|1|1000", "2|2|0", "3|1|0", "4|0|0", "5|0|0", "6|0|0", "7|0|0", "8|0|0", "9|0|0", "10|0|0"}, MachineRows())
        End Using
    End Sub

    <Fact>
    Public Sub Auto_organise_says_when_no_order_is_behind()
        Using program As New Program(DialogResult.Yes)
            program.LogIn("manager", "manager")
            ' Cancelling order 1, the only late order in the seeded data, leaves nothing behind;
            ' the Yes given to Program answers the confirmation.
            program.Pick(program.Forms.main_window.order_table, 0)
            program.Forms.main_window.cancel_order_btn.PerformClick()
            program.Forms.main_window.organise_machines_btn.PerformClick()
            program.Forms.machine_window.Auto_organise.PerformClick()
            ' Resort then shows the behind-schedule notice instead of changing any machine.
            program.Forms.auto_organise_form.resort_for_overdue_orders.PerformClick()
            Assert.Equal({"Are you sure you want to cancel this order?",
                          "There are no orders behind schedule. If you want to make a manual modification, you may do so by clicking on the specific machine."}, program.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Operator_entries_lower_the_machine_and_raise_the_order()
        ' Six OK answers cover the six notices shown before log-out, and No then Yes answer the
        ' two log-out prompts.
        Using program As New Program(DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.No, DialogResult.Yes)
            program.LogIn("operator", "operator")
            Dim form = program.Forms.operator_form
            form.load_machine_data_btn.PerformClick()
            ' Machine 11 is refused with the same notice as making no choice at all.
            form.machine_cmb.Text = "11"
            form.load_machine_data_btn.PerformClick()
            form.machine_cmb.Text = "1"
            form.load_machine_data_btn.PerformClick()
            Assert.Equal({"1", "2500"}, {form.order_lbl.Text, form.number_to_make_lbl.Text})
            ' Submitting with the count empty, and then as letters, gives the two count notices in
            ' that order.
            form.submit_btn.PerformClick()
            form.number_made_txt.Text = "ten"
            form.submit_btn.PerformClick()
            ' 500 goes on machine 1 and 300 on machine 3, and each entry is answered with the same
            ' notice.
            For Each entry In {("1", "500"), ("3", "300")}
                form.machine_cmb.Text = entry.Item1
                form.load_machine_data_btn.PerformClick()
                form.number_made_txt.Text = entry.Item2
                form.submit_btn.PerformClick()
            Next
            form.machine_cmb.Text = "3"
            form.load_machine_data_btn.PerformClick()
            ' Machine 3 now has 2500 − 300 = 2200 of order 1 left.
            Assert.Equal({"1", "2200"}, {form.order_lbl.Text, form.number_to_make_lbl.Text})

            ' The first log-out is answered No and keeps the form; the second, answered Yes, hides
            ' it.
            form.log_out_btn.PerformClick()
            Assert.True(form.Visible)
            form.log_out_btn.PerformClick()
            Assert.False(form.Visible)
            program.LogIn("manager", "manager")
            ' Order 1's made count is 1000 + 500 + 300 = 1800, which is 30% of 6000.
            Assert.EndsWith("|6000|True|1800|30%|None", program.Rows(program.Forms.main_window.order_table)(0))
            Assert.Equal({"Please select the machine.", "Please select the machine.", "You must enter the number that has been produced.", "Letters are not numbers. The quantity must be expressed numerically.",
                          "Done first", "Done first", "Are you sure you want to log out?", "Are you sure you want to log out?"}, program.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Operator_over_production_warns_and_keeps_the_percentage()
        ' The two OK answers cover the over-production warning and the update notice, and Yes
        ' answers the log-out.
        Using program As New Program(DialogResult.OK, DialogResult.OK, DialogResult.Yes)
            program.LogIn("operator", "operator")
            program.Forms.operator_form.machine_cmb.Text = "2"
            program.Forms.operator_form.load_machine_data_btn.PerformClick()
            program.Forms.operator_form.number_made_txt.Text = "200"
            ' 200 exceeds machine 2's 150 and gives the warning; the reload shows 150 unchanged.
            program.Forms.operator_form.submit_btn.PerformClick()
            program.Forms.operator_form.load_machine_data_btn.PerformClick()
            Assert.Equal("150", program.Forms.operator_form.number_to_make_lbl.Text)
            ' 100 more than machine 1's 2500 are accepted, as machine 3 has 2500 of the same order left,
            ' and come off machine 3.
            program.Forms.operator_form.machine_cmb.Text = "1"
            program.Forms.operator_form.load_machine_data_btn.PerformClick()
            program.Forms.operator_form.number_made_txt.Text = "2600"
            program.Forms.operator_form.submit_btn.PerformClick()
            program.Forms.operator_form.machine_cmb.Text = "3"
            program.Forms.operator_form.load_machine_data_btn.PerformClick()
            ' 2500 − 100 = 2400 is left on machine 3.
            Assert.Equal("2400", program.Forms.operator_form.number_to_make_lbl.Text)
            program.Forms.operator_form.log_out_btn.PerformClick()
            program.LogIn("manager", "manager")
            Assert.Equal({"Contact your manager. Too many components have been made.", "Details have been updated.", "Are you sure you want to log out?"}, program.Messages)
            ' 1000 + 2600 = 3600 made, which is 60% of 6000.
            Assert.EndsWith("|6000|True|3600|60%|None", program.Rows(program.Forms.main_window.order_table)(0))
            ' Order 2's made count goes from 50 to 250 while its percentage stays at 25%.
            Assert.EndsWith("|200|True|250|25%|Rush if possible", program.Rows(program.Forms.main_window.order_table)(1))
        End Using
    End Sub
End Class

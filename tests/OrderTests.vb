''' <summary>
''' Drives order handling from the main window: adding orders, adding new customers and components
''' from the order form, updating a chosen order, cancelling, and the behind-schedule check. Each
''' test starts a Program on the four seeded orders and acts through button clicks and picks. It
''' then compares order_table rows, with columns joined by |, and program.Messages in order. The
''' last test calls check_order_deadline_urgency itself and reads the shared deadline_array, where
''' column 0 holds the order ID and column 2 the working days of work left.
''' </summary>
Public Class OrderTests

    <Fact>
    Public Sub New_orders_take_the_lowest_free_ID_and_are_listed()
        Using program As New Program()
            program.LogIn("manager", "manager")
            For Each quantity In {"40", "60"}
                program.Forms.main_window.new_order_btn.PerformClick()
                Dim form = program.Forms.new_order_add_form
                ' Index 2 is the third seeded customer and row 3 is the washer; both quantities
                ' use the same choices.
                form.customer_cmb.SelectedIndex = 2
                program.Pick(form.Order_Component_lst, 3)
                form.deadline_picker.Value = Date.Today.AddDays(20)
                form.quantity_txt.Text = quantity
                form.submit_btn.PerformClick()
            Next
            Dim rows = program.Rows(program.Forms.main_window.order_table)
            Assert.Equal(6, rows.Length)
            ' The seeded IDs are 1 to 4, so the new orders get 5 and then 6. Each starts untested,
            ' with 0 made, 0% and a None comment.
            Assert.Equal("5|Birch Agricultural|" & CStr(Date.Today.AddDays(20)) & "|ISO7089-10-200HV|Washer 10mm|40|False|0|0%|None", rows(4))
            Assert.StartsWith("6|Birch Agricultural|", rows(5))
            Assert.True(program.Forms.main_window.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub New_order_checks_show_their_messages_and_back_returns()
        Using program As New Program()
            program.LogIn("manager", "manager")
            program.Forms.main_window.new_order_btn.PerformClick()
            Dim form = program.Forms.new_order_add_form
            ' Each submit shows True or False for the quantity check and then the first missing
            ' item, checked in the order quantity, customer, deadline, component; blank, ten and
            ' 1/2 all give False.
            form.submit_btn.PerformClick()
            form.quantity_txt.Text = "ten"
            form.submit_btn.PerformClick()
            form.quantity_txt.Text = "1/2"
            form.submit_btn.PerformClick()
            form.quantity_txt.Text = "10"
            form.submit_btn.PerformClick()
            ' A name that is typed but not in the list still counts as no customer.
            form.customer_cmb.Text = "Nobody"
            form.submit_btn.PerformClick()
            form.customer_cmb.SelectedIndex = 0
            ' A deadline of today is refused; three days ahead passes, and the component check is
            ' reached.
            form.deadline_picker.Value = Date.Today
            form.submit_btn.PerformClick()
            form.deadline_picker.Value = Date.Today.AddDays(3)
            form.submit_btn.PerformClick()
            ' Back adds nothing, so the table still has the four seeded orders.
            form.back_btn.PerformClick()
            Assert.Equal({"False", "You must enter a quantity", "False", "You must enter a quantity", "False", "You must enter a quantity", "True", "You must select a customer",
                          "True", "You must select a customer", "True", "Invalid deadline", "True", "You must select a component"}, program.Messages)
            Assert.True(program.Forms.main_window.Visible)
            Assert.Equal(4, program.Forms.main_window.order_table.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub New_customers_and_components_can_be_picked_in_the_same_order_form()
        Using program As New Program()
            ' Customer 1 and its orders were deleted, so the customer IDs are 0 and 2.
            dbConnect("DELETE FROM Order_Table WHERE Customer_ID = 1", "deleted")
            ' With customer 1 gone, its orders 2 and 4 go too, leaving orders 1 and 3, so the next
            ' new order takes ID 2.
            dbConnect("DELETE FROM Customer_Table WHERE Customer_ID = 1", "deleted")
            program.LogIn("manager", "manager")
            program.Forms.main_window.new_order_btn.PerformClick()
            Dim form = program.Forms.new_order_add_form
            For Each name In {"Ashby Tools", "Cole Pumps"}
                form.Add_New_Customer_btn.PerformClick()
                program.Forms.new_customer_add_form.customer_name.Text = name
                program.Forms.new_customer_add_form.customer_address.Text = "1 High Street"
                program.Forms.new_customer_add_form.customer_phone.Text = "01234 555000"
                ' Each new customer is added to the open order form's list, after the two
                ' customers that are left.
                program.Forms.new_customer_add_form.add_customer_btn.PerformClick()
            Next
            For Each id In {"ISO4762-M5X16-A4", "ISO4762-M5X20-A4"}
                form.Add_New_Component_btn.PerformClick()
                program.Forms.new_component_add_form.component_ID.Text = id
                program.Forms.new_component_add_form.component_cost.Text = "0.2"
                program.Forms.new_component_add_form.component_time.Text = "60"
                ' Each new component ID is 16 characters and goes into the component list, giving
                ' 4 + 2 = 6 rows.
                program.Forms.new_component_add_form.component_submit_btn.PerformClick()
            Next
            Assert.Equal({"Harlow Precision Ltd", "Birch Agricultural", "Ashby Tools", "Cole Pumps"}, form.customer_cmb.Items.Cast(Of String))
            Assert.Equal(6, form.Order_Component_lst.Items.Count)

            form.customer_cmb.Text = "Cole Pumps"
            ' The new component is found by its text rather than by a fixed row.
            program.Pick(form.Order_Component_lst, form.Order_Component_lst.Items.Cast(Of ListViewItem).First(Function(item) item.Text = "ISO4762-M5X20-A4").Index)
            form.deadline_picker.Value = Date.Today.AddDays(9)
            form.quantity_txt.Text = "25"
            form.submit_btn.PerformClick()
            ' Order 2 sits between orders 1 and 3 in the table, and the component ID shows in both
            ' the ID and name columns.
            Assert.StartsWith("2|Cole Pumps|" & CStr(Date.Today.AddDays(9)) & "|ISO4762-M5X20-A4|ISO4762-M5X20-A4|25|", program.Rows(program.Forms.main_window.order_table)(1))
        End Using
    End Sub

    <Fact>
    Public Sub Customer_and_component_forms_keep_their_checks()
        Using program As New Program()
            program.LogIn("manager", "manager")
            program.Forms.main_window.new_order_btn.PerformClick()
            ' Each form stays open after its message, and saves once what is missing is filled in.
            program.Forms.new_order_add_form.Add_New_Customer_btn.PerformClick()
            Dim customer = program.Forms.new_customer_add_form
            customer.customer_name.Text = "Dale Forge"
            ' A missing address keeps the customer form open and shows its notice.
            customer.add_customer_btn.PerformClick()
            Assert.True(customer.Visible)
            customer.customer_address.Text = "3 Forge Row"
            customer.customer_phone.Text = "01234 555111"
            customer.add_customer_btn.PerformClick()
            program.Forms.new_order_add_form.Add_New_Component_btn.PerformClick()
            Dim component = program.Forms.new_component_add_form
            component.component_ID.Text = "ISO4762-M5X16"
            ' A 13-character ID is refused; the 16-character ID below is accepted.
            component.component_submit_btn.PerformClick()
            Assert.True(component.Visible)
            component.component_ID.Text = "ISO4762-M5X16-A4"
            component.component_cost.Text = "0.2"
            component.component_time.Text = "60"
            component.component_submit_btn.PerformClick()
            Assert.Equal({"You must enter an address for the customer", "The ISO identifier for the component must be 16 characters long"}, program.Messages)
            ' The new customer follows the three seeded ones at index 3, and the component list
            ' grows from 4 rows to 5.
            Assert.Equal("Dale Forge", program.Forms.new_order_add_form.customer_cmb.Items(3))
            Assert.Equal(5, program.Forms.new_order_add_form.Order_Component_lst.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Updates_are_stored_and_listed_once_the_form_closes()
        Using program As New Program()
            program.LogIn("manager", "manager")
            ' With no order picked, the update button only shows the select notice.
            program.Forms.main_window.update_order_btn.PerformClick()
            For Each change In {(1, "Failed", ""), (2, "Passed", "Deburr edges")}
                program.Pick(program.Forms.main_window.order_table, change.Item1)
                program.Forms.main_window.update_order_btn.PerformClick()
                Dim form = program.Forms.update_order_form
                form.change_deadline_btn.PerformClick()
                ' Twelve hours from today is refused. Then 40 days plus the row number is set: 41
                ' days for order 2 and 42 for order 3.
                form.new_deadline_picker.Value = Date.Today.AddHours(12)
                form.set_btn.PerformClick()
                form.new_deadline_picker.Value = Date.Today.AddDays(40 + change.Item1)
                form.set_btn.PerformClick()
                form.change_test_result_btn.PerformClick()
                form.new_state_cmb.Text = change.Item2
                ' Setting the result shows the order ID and the new test flag, with Failed giving
                ' False and Passed giving True.
                form.set2_btn.PerformClick()
                form.comment_btn.PerformClick()
                ' An empty comment leaves order 2 showing None.
                form.comment_txt.Text = change.Item3
                form.set3_btn.PerformClick()
                form.back_btn.PerformClick()
            Next
            ' The table shows each change once its form has been closed by back.
            Dim rows = program.Rows(program.Forms.main_window.order_table)
            Assert.Equal("2|Fenwick Marine|" & CStr(Date.Today.AddDays(41)) & "|DIN912-M6X25-129|Socket cap screw M6x25|200|False|50|25%|None", rows(1))
            Assert.Equal("3|Birch Agricultural|" & CStr(Date.Today.AddDays(42)) & "|ISO4032-M10-8-ZN|Hex nut M10|100|True|0|0%|Deburr edges", rows(2))
            Assert.Equal({"Select an order to proceed", "The date you tried to enter was invalid.", "2", "False",
                          "The date you tried to enter was invalid.", "3", "True"}, program.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Cancel_deletes_on_yes_and_keeps_on_no()
        ' The answers, in turn: OK for the no-selection notice, then No, Yes and Yes for the three
        ' confirmations.
        Using program As New Program(DialogResult.OK, DialogResult.No, DialogResult.Yes, DialogResult.Yes)
            program.LogIn("manager", "manager")
            Dim window = program.Forms.main_window
            window.cancel_order_btn.PerformClick()
            program.Pick(window.order_table, 1)
            window.cancel_order_btn.PerformClick()
            ' The No answer keeps order 2.
            Assert.Equal(4, window.order_table.Items.Count)
            ' Row 1 stays selected after the No, so this Yes cancels order 2; row 1 is then order
            ' 3, which the last click cancels.
            window.cancel_order_btn.PerformClick()
            program.Pick(window.order_table, 1)
            window.cancel_order_btn.PerformClick()
            Assert.Equal({"1", "4"}, window.order_table.Items.Cast(Of ListViewItem).Select(Function(item) item.Text))
            ' order_count follows the deletions: 4 − 2 = 2.
            Assert.Equal(2, order_count)
            Assert.Equal({"To cancel an order you must select one.", "Are you sure you want to cancel this order?",
                          "Are you sure you want to cancel this order?", "Are you sure you want to cancel this order?"}, program.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Check_progress_names_late_orders_or_says_all_are_on_track()
        ' OK answers the first behind-schedule notice, and Yes answers the cancel confirmation.
        Using program As New Program(DialogResult.OK, DialogResult.Yes)
            program.LogIn("manager", "manager")
            Dim window = program.Forms.main_window
            ' With the seeded data, only order 1 is behind.
            window.check_order_progress.PerformClick()
            program.Pick(window.order_table, 0)
            window.cancel_order_btn.PerformClick()
            ' Once order 1 is cancelled, no order is behind.
            window.check_order_progress.PerformClick()
            ' A new order 1 due in 8 days, 5 working days less 3, needs 12792 bolts of 90 s, plus 5 hours, over
            ' 16 hours a day: 20.3 days, which is just more than 2 days × 10, so it is behind.
            window.new_order_btn.PerformClick()
            program.Forms.new_order_add_form.customer_cmb.SelectedIndex = 0
            program.Pick(program.Forms.new_order_add_form.Order_Component_lst, 0)
            program.Forms.new_order_add_form.deadline_picker.Value = Date.Today.AddDays(8)
            program.Forms.new_order_add_form.quantity_txt.Text = "12792"
            ' This submit gives the True quantity notice that sits between the two progress
            ' messages.
            program.Forms.new_order_add_form.submit_btn.PerformClick()
            program.Forms.main_window.check_order_progress.PerformClick()
            Assert.Equal({"The following order(s) are behind schedule:" & vbCrLf & "1", "Are you sure you want to cancel this order?", "All orders are on track.", "True",
                          "The following order(s) are behind schedule:" & vbCrLf & "1"}, program.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Work_left_on_an_order_counts_its_own_test_result()
        Using program As New Program()
            ' Called with no log-in; the rows follow the seeded orders, so row 0 is order 1 and
            ' row 2 is order 3.
            check_order_deadline_urgency(False)
            ' Order 1 passed its test: 90 s for each of 5000 pieces, plus 3 hours, over 16 hours a day.
            Assert.Equal({"1", "8"}, {deadline_array(0, 0).ToString(), CDbl(deadline_array(0, 2)).ToString(Globalization.CultureInfo.InvariantCulture)})
            ' Order 3 is untested, so it gets two hours more: 45 s for each of 100 pieces, plus 5 hours.
            Assert.Equal({"3", "0.390625"}, {deadline_array(2, 0).ToString(), CDbl(deadline_array(2, 2)).ToString(Globalization.CultureInfo.InvariantCulture)})
        End Using
    End Sub
End Class

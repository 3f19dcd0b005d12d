Public Class new_order_add_form

    Private Customer As String
    Private order_index As Integer

    Public Sub new_order_window_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dbConnect("SELECT Component_ID, Cost, Component_Name FROM Component_Table", "component_table") ' Selects a record about all the pieces of hardware from the database

        recordCount = ds.Tables("component_table").Rows.Count ' Calculates how many records there are about the different kinds of components available
        xCounter = 0

        Order_Component_lst.Items.Clear() ' Clears anything from the Order_Component_lst

        While xCounter <> recordCount
            Order_Component_lst.Items.Add(ds.Tables("component_table").Rows(xCounter)(0)) ' Adds the Component_ID into the list of available components
            Order_Component_lst.Items(xCounter).SubItems.Add(ds.Tables("component_table").Rows(xCounter)(1)) ' Adds the specific hardware cost into the list of available components as a sub item
            Order_Component_lst.Items(xCounter).SubItems.Add(ds.Tables("component_table").Rows(xCounter)(2)) ' Adds the specific hardware name into the list of available components as a sub item
            xCounter = xCounter + 1
        End While

        con.Close()

        dbConnect("SELECT Customer_Name FROM Customer_Table ORDER BY Customer_ID ASC", "customer_table") ' Selects a record from the database about all the current customer names

        xCounter = 0
        recordCount = ds.Tables("customer_table").Rows.Count() ' Calculates how many customer names there are in total
        customer_cmb.Items.Clear() ' Clears the customers listed before, so a reload does not list them twice
        customer_cmb.Text = "Select a customer" ' and no customer stays chosen without its place in the list

        While xCounter <> recordCount
            customer_cmb.Items.Add(ds.Tables("customer_table").Rows(xCounter)(0)) ' Add each customer record into the combobox
            xCounter = xCounter + 1
        End While

        con.Close()

    End Sub

    Private Sub Add_New_Customer_btn_Click(sender As Object, e As EventArgs) Handles Add_New_Customer_btn.Click
        new_customer_add_form.Show()
    End Sub

    Private Sub Add_New_Component_btn_Click(sender As Object, e As EventArgs) Handles Add_New_Component_btn.Click
        new_component_add_form.Show() ' Runs the new_component_add_form.vb form (Used to add a new type of hardware into the system)
    End Sub

    Private Sub submit_btn_Click(sender As Object, e As EventArgs) Handles submit_btn.Click
        MsgBox(validates(quantity_txt.Text, "Number", -1))

        If Not validates(quantity_txt.Text, "Number", -1) Then ' If the quantity entered is invalid, run the code below
            MsgBox("You must enter a quantity") ' Display error message
        ElseIf customer_cmb.FindStringExact(customer_cmb.Text) = -1 Then ' If the customer_cmb combobox holds no customer's name, chosen or typed, run the code between the elseif and elseif
            MsgBox("You must select a customer") ' Display error message
        ElseIf deadline_picker.Text = "" Or deadline_picker.Value.Date = Date.Today Or deadline_picker.Value.Date < Date.Today Then ' Validation check
            MsgBox("Invalid deadline") ' Display error message
        ElseIf Order_Component_lst.SelectedItems.Count = 0 Then ' If the lst has nothing selected inside it, show an error
            MsgBox("You must select a component") ' Display error message
        Else
            Debug.Print(deadline_picker.Value)
            Dim deadline As String = ""
            deadline = Format(deadline_picker.Value, "dd/MM/yyyy")
            Dim componentID As String = Order_Component_lst.SelectedItems(0).SubItems(0).Text
            ' Customer IDs are read in the order of the names in customer_cmb, so a name's place
            ' in the list is the place of its ID.
            dbConnect("SELECT Customer_ID FROM Customer_Table ORDER BY Customer_ID ASC", "customer_IDs")

            dbConnect("INSERT INTO Order_Table (Order_ID, Customer_ID, Deadline, Component_ID, Quantity, Finished, Comments) VALUES ('" & order_count & "','" & ds.Tables("customer_IDs").Rows(customer_cmb.FindStringExact(customer_cmb.Text)).Item(0) & "','" & deadline & "','" & componentID.Replace("'", "''") & "','" & quantity_txt.Text.Replace("'", "''") & "', '0%','None')", "order_table")
            con.Close()

            Me.Hide()
            main_window.Show()

        End If
    End Sub

    Private Sub back_btn_Click(sender As Object, e As EventArgs) Handles back_btn.Click
        Me.Hide()
        main_window.Show()
    End Sub
End Class

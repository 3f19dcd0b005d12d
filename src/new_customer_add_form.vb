Public Class new_customer_add_form
    Private Sub add_customer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles add_customer_btn.Click
        Dim SQL As String

        ' Checks run in order, and only the first missing required field is reported.
        If (customer_name.Text = "") Then
            MsgBox("You must enter a name for the customer")
        ElseIf (customer_address.Text = "") Then
            MsgBox("You must enter an address for the customer")
        ElseIf (customer_phone.Text = "") Then
            MsgBox("You must enter a phone number for the customer")
        Else

            Call dbConnect("SELECT * FROM Customer_Table", "Customer_Table")
            ' The new Customer_ID follows the highest one stored, so a gap left by a deleted row
            ' is not reused; with IDs 0 to 4 stored, the new customer gets ID 5, and the first gets 0.
            recordCount = ds.Tables("Customer_Table").Rows.Count 'get number of records
            If recordCount > 0 Then recordCount = ds.Tables("Customer_Table").Compute("Max(Customer_ID)", "") + 1
            con.Close()
            ' An empty email leaves Customer_Email out of the column list instead of storing an
            ' empty string.
            If (customer_email.Text = "") Then
                ' Each single quote is doubled so text like it's stays inside its SQL literal as
                ' it''s.
                SQL = "INSERT INTO Customer_Table (Customer_ID, Customer_Name, Customer_Address, Customer_Phone)" + " VALUES ('" + CStr(recordCount) + "','" + Replace(customer_name.Text, "'", "''") + "','" + Replace(customer_address.Text, "'", "''") + "','" + Replace(customer_phone.Text, "'", "''") + "')"
            Else
                SQL = "INSERT INTO Customer_Table (Customer_ID, Customer_Name, Customer_Address, Customer_Phone, Customer_Email)" + " VALUES ('" + CStr(recordCount) + "','" + Replace(customer_name.Text, "'", "''") + "','" + Replace(customer_address.Text, "'", "''") + "','" + Replace(customer_phone.Text, "'", "''") + "','" + Replace(customer_email.Text, "'", "''") + "')"
            End If

            Call dbConnect(SQL, "new_customer")

            ' Only a saved customer closes the form; after a message it stays open to be corrected.
            recordCount = 0 'set record count back to 0
            con.Close() 'close connection
            Me.Hide()
            new_order_add_form.new_order_window_Load(New Object, New EventArgs())
        End If

    End Sub

    Private Sub back_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles back_btn.Click
        Me.Hide()
    End Sub
End Class

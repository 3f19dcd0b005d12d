Public Class operator_form

    Private Sub load_machine_data_btn_Click(sender As Object, e As EventArgs) Handles load_machine_data_btn.Click
        Dim machineId As Integer
        'If the combobox is empty when the user clicks the "Done" button, the following message will display...
        If machine_cmb.Text = "" Then
            MsgBox("Please select the machine.")
            Exit Sub
        ElseIf Not Integer.TryParse(machine_cmb.Text, machineId) OrElse Not machine_cmb.Items.Contains(machine_cmb.Text) Then 'a number that is not one of the listed machines is refused too
            MsgBox("Please select the machine.")
            Exit Sub
        Else 'IF the above is not true, the details of the selected machine will be loaded to the following labels: 
            ' machineId is a parsed Integer, so only digits reach the SQL text.
            dbConnect("SELECT * FROM Machine_Table WHERE Machine_ID = " & machineId, "Particular_Machine_Details")
        End If
        ' SELECT * is read by position: Item(0) Machine_ID, Item(1) Order_ID, Item(2)
        ' Number_To_Do. Only a listed machine reaches here, so Rows(0) is its row.
        order_lbl.Text = ds.Tables("Particular_Machine_Details").Rows(0).Item(1)
        number_to_make_lbl.Text = ds.Tables("Particular_Machine_Details").Rows(0).Item(2)
        'the inactive labels and textbox will now become active in a bid to gain the number of components the operator has created. 
        Label3.Visible = True
        Label4.Visible = True
        Label5.Visible = True
        order_lbl.Visible = True
        number_made_txt.Visible = True
        number_to_make_lbl.Visible = True
        submit_btn.Visible = True
    End Sub

    Private Sub log_out_btn_Click(sender As Object, e As EventArgs) Handles log_out_btn.Click
        Dim logOutAnswer As Integer = MsgBox("Are you sure you want to log out?", vbYesNo)
        If logOutAnswer = vbNo Then Exit Sub 'this will check against the last msgbox. if the user refuses to log out (selects 'No') the sub procedure would be 'exit'ed
        log_in_screen.Show() 'Otherwise, the log in form will be opened...
        Me.Hide() 'and this one will close.
    End Sub

    ''' <summary>
    ''' Works from the machine row cached by the last Done click, which is not reloaded after the
    ''' updates. Hiding the inputs at the end forces a fresh load before the next entry.
    ''' </summary>
    Private Sub submit_btn_Click(sender As Object, e As EventArgs) Handles submit_btn.Click
        Dim counter As Integer
        'Message will be displayed to warn the user to enter a value...
        If number_made_txt.Text = "" Then
            MsgBox("You must enter the number that has been produced.")
        ElseIf IsNumeric(number_made_txt.Text) = False Then 'a validation procedure in which it will check if the textbox contains a numeric value
            MsgBox("Letters are not numbers. The quantity must be expressed numerically.")
        Else 'Or above not true...
            ' Remaining for this machine minus the entry, e.g. 50 to do and 20 made gives 30.
            counter = ds.Tables("Particular_Machine_Details").Rows(0).Item(2) - number_made_txt.Text 'the number left for this machine to make
            ' Read before the updates below; Item(0) is Quantity and Item(1) is Number_Made, by
            ' SELECT order.
            dbConnect("SELECT Quantity, Number_Made FROM Order_Table WHERE Order_ID = " & ds.Tables("Particular_Machine_Details").Rows(0).Item(1), "Order_Table")
            If counter >= 0 Then
                dbConnect("UPDATE Machine_Table SET Number_To_Do = " & counter & " WHERE Machine_ID = " & ds.Tables("Particular_Machine_Details").Rows(0).Item(0), "update_machine")
                MsgBox("Done first")
            Else 'Or if more have been made than this machine had to make, execute the following
                dbConnect("SELECT Number_To_Do, Machine_ID FROM Machine_Table WHERE Order_ID = " & ds.Tables("Particular_Machine_Details").Rows(0).Item(1), "same_order_machines")
                recordCount = ds.Tables("same_order_machines").Rows.Count
                xCounter = 0
                Do Until xCounter = recordCount 'the following will loop until the counter has been checked through as many times as the no. of machines of the same order 
                    counter += ds.Tables("same_order_machines").Rows(xCounter).Item(0) 'the value in the specific machine will be added to the 'total'
                    xCounter += 1
                Loop
                ' After the loop counter has gained every same-order machine's Number_To_Do; this
                ' machine's own is taken back out. E.g. -10 on this machine's 40 with another's 15
                ' gives 45, then 5, so the other machines can absorb the surplus.
                counter = counter - ds.Tables("Particular_Machine_Details").Rows(0).Item(2)
                If counter < 0 Then
                    MsgBox("Contact your manager. Too many components have been made.")
                Else
                    MsgBox("Details have been updated.")
                    dbConnect("UPDATE Machine_Table SET Number_To_Do = 0 WHERE Machine_ID = " & ds.Tables("Particular_Machine_Details").Rows(0).Item(0), "updated_machine_table")
                    ' The surplus comes off the order's other machines in turn, none below 0.
                    Dim surplus As Integer = number_made_txt.Text - ds.Tables("Particular_Machine_Details").Rows(0).Item(2)
                    xCounter = 0
                    Do Until xCounter = recordCount Or surplus <= 0
                        If ds.Tables("same_order_machines").Rows(xCounter).Item(1) <> ds.Tables("Particular_Machine_Details").Rows(0).Item(0) Then
                            Dim command As New OleDb.OleDbCommand("UPDATE Machine_Table SET Number_To_Do = ? WHERE Machine_ID = ?", con)
                            command.Parameters.AddWithValue("Number_To_Do", Math.Max(ds.Tables("same_order_machines").Rows(xCounter).Item(0) - surplus, 0))
                            command.Parameters.AddWithValue("Machine_ID", ds.Tables("same_order_machines").Rows(xCounter).Item(1))
                            con.Open()
                            command.ExecuteNonQuery()
                            con.Close()
                            surplus -= ds.Tables("same_order_machines").Rows(xCounter).Item(0)
                        End If
                        xCounter += 1
                    Loop
                End If
            End If
            ' Runs for every valid entry, whichever branch ran above.
            dbConnect("UPDATE Order_Table SET Number_Made = " & ds.Tables("Order_Table").Rows(0).Item(1) + number_made_txt.Text & " WHERE Order_ID = " & ds.Tables("Particular_Machine_Details").Rows(0).Item(1), "updated_order")
            ' Made plus entry over Quantity, e.g. (30 + 20) / 200 * 100 gives 25%.
            If counter >= 0 Then dbConnect("UPDATE Order_Table SET Finished = '" & ((ds.Tables("Order_Table").Rows(0).Item(1) + number_made_txt.Text) / ds.Tables("Order_Table").Rows(0).Item(0)) * 100 & "%' WHERE Order_ID = " & ds.Tables("Particular_Machine_Details").Rows(0).Item(1), "updated_order_percent")
            'if the figure is less than 0, the percent will not be updated
            Label3.Visible = False
            Label4.Visible = False
            Label5.Visible = False
            order_lbl.Visible = False
            number_made_txt.Visible = False
            number_to_make_lbl.Visible = False
            submit_btn.Visible = False
        End If
    End Sub
End Class

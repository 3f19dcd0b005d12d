Imports System.Data.OleDb

Public Class auto_organise_form
    Private Sub reuse_unused_machine_Click(sender As Object, e As EventArgs) Handles reuse_unused_machine.Click
        set_new_orders_for_unused_machines()
    End Sub

    Private Sub resort_for_overdue_orders_Click(sender As Object, e As EventArgs) Handles resort_for_overdue_orders.Click
        resort_for_overdue_order()
    End Sub
    Private Sub both_btn_Click(sender As Object, e As EventArgs) Handles both_btn.Click
        set_new_orders_for_unused_machines()
        resort_for_overdue_order()
    End Sub


    Private Sub back_btn_Click(sender As Object, e As EventArgs) Handles back_btn.Click
        ' Reloads machine_window before closing so that it reads the machine table again after any
        ' updates made here.
        machine_window.machine_window_Load(New Object(), New EventArgs())
        Me.Close()
    End Sub
    Public Sub set_new_orders_for_unused_machines()
        ' Machines with nothing left to do are the ones that receive a pending order.
        dbConnect("SELECT * FROM Machine_Table WHERE Number_To_Do = 0", "unused_machines")
        If ds.Tables("unused_machines").Rows.Count = 0 Then
            MsgBox("There are no unused machines.")
        Else
            recordCount = ds.Tables("unused_machines").Rows.Count
            dbConnect("SELECT Order_ID, Number_To_Do FROM Machine_Table WHERE Number_To_Do > 0", "being_processed_order_IDs")

            Dim y As Integer = 0
            Dim x As Integer = 0
            Dim z As Integer = 0
            xCounter = 0
            ' Issues one UPDATE for each unused machine.
            While xCounter < ds.Tables("unused_machines").Rows.Count

                ' Skips deadline_array entries whose order is already on a busy machine. On a
                ' match, y restarts at 0 so the next candidate is checked against every busy row.
                ' A blank deadline_array entry is its end: every unfinished order is already on a
                ' machine, so the remaining unused machines get none.
                Do While y < ds.Tables("being_processed_order_IDs").Rows.Count And deadline_array(x, 0).ToString <> ""
                    If deadline_array(x, 0) = ds.Tables("being_processed_order_IDs").Rows(y).Item(0) Then
                        x += 1
                        y = 0
                    Else
                        y += 1
                    End If
                Loop
                If deadline_array(x, 0).ToString = "" Then
                    MsgBox("There are no orders waiting for a machine.")
                    Exit Sub
                End If
                Dim y_sql_statement As String
                z = 0
                ' Finds the Order_Time_Due_Table row for the chosen order. The amount set is
                ' column 3 minus column 4, for example 120 - 45 = 75.
                Do While deadline_array(x, 0) <> ds.Tables("Order_Time_Due_Table").Rows(z).Item(0)
                    z += 1
                Loop
                y_sql_statement = "UPDATE Machine_Table SET Order_ID = " & deadline_array(x, 0) & ", Number_To_Do = " & ds.Tables("Order_Time_Due_Table").Rows(z).Item(3) - (ds.Tables("Order_Time_Due_Table").Rows(z).Item(4)) & " WHERE Machine_ID = " & ds.Tables("unused_machines").Rows(xCounter).Item(0)
                dbConnect(y_sql_statement, "updated_machine_table")
                ' The next unused machine looks for the next order, checked again against every busy row.
                x += 1
                y = 0
                xCounter += 1
            End While
        End If
    End Sub
    Public Sub resort_for_overdue_order()
        ' An empty first order ID means no order is behind schedule.
        If overdue_orders(0, 0).ToString = "" Then
            MsgBox("There are no orders behind schedule. If you want to make a manual modification, you may do so by clicking on the specific machine.")
            Exit Sub
        End If
        For i As Integer = 0 To overdue_orders_counter - 1
            ' The machine rows are read again, so that machines given an order since the machine
            ' window opened, or for an earlier overdue order, count as they are now.
            update_machine_workload_array()
            Dim array_to_update(0 To 4) As Object
            Dim acceptable_machines(0 To 9) As Object
            Dim acceptable_machines_counter As Integer = 0
            For j As Integer = 0 To 9
                ' Candidate machines are the ones already on this order or with column 2 at 0.
                If machine_workload_array(j, 1) = overdue_orders(i, 0) Or machine_workload_array(j, 2) = 0 Then
                    acceptable_machines(acceptable_machines_counter) = j
                    acceptable_machines_counter += 1
                End If
            Next

            For p As Integer = 0 To ds.Tables("Order_Time_Due_Table").Rows.Count - 1
                ' Machines on orders where deadline_array column 1 minus column 2 exceeds 10 are
                ' also added as candidates, unless they are candidates already.
                If Int(deadline_array(p, 1)) - Int(deadline_array(p, 2)) > 10 Then
                    For s As Integer = 0 To 9
                        If machine_workload_array(s, 1) = deadline_array(p, 0) And Array.IndexOf(acceptable_machines, s) = -1 Then
                            acceptable_machines(acceptable_machines_counter) = s
                            acceptable_machines_counter += 1
                        End If
                    Next
                End If
            Next

            array_to_update(0) = overdue_orders(i, 0)
            array_to_update(1) = overdue_orders(i, 1)
            For k As Integer = 0 To ds.Tables("Order_Time_Due_Table").Rows.Count - 1
                If ds.Tables("Order_Time_Due_Table").Rows(k).Item(0) = overdue_orders(i, 0) Then
                    Dim y As Date
                    y = ds.Tables("Order_Time_Due_Table").Rows(k).Item(1)
                    ' Counts working days left, leaving out 2 days and keeping 5 of every 7. For
                    ' example, 30 days gives Int(28 / 7 * 5) = 20. A deadline that is past or too
                    ' close for a whole working day still gives one.
                    array_to_update(2) = Int(((y - DateTime.Now).Days - 2) / 7 * 5)
                    If array_to_update(2) < 1 Then array_to_update(2) = 1
                    array_to_update(3) = ds.Tables("Order_Time_Due_Table").Rows(k).Item(3) - ds.Tables("Order_Time_Due_Table").Rows(k).Item(4)
                    ' Sets the share for each machine to working days × 16 hours × 3600 s, divided
                    ' by column 2. For example, 20 × 57600 / 60 = 19200.
                    array_to_update(4) = Int((array_to_update(2) * 16 * 3600) / ds.Tables("Order_Time_Due_Table").Rows(k).Item(2))

                End If
            Next
            ' Each candidate in turn takes up to one share, or what remains when that is less,
            ' which is deducted from the remaining amount. Once nothing remains, machines still on
            ' this order are set to 0.
            For j As Integer = 0 To acceptable_machines_counter - 1
                If array_to_update(3) < array_to_update(4) Then array_to_update(4) = array_to_update(3)
                If array_to_update(3) = 0 Then
                    If machine_workload_array(acceptable_machines(j), 1) = array_to_update(0) Then
                        dbConnect("UPDATE Machine_Table SET Number_To_Do = 0 WHERE Machine_ID = " & machine_workload_array(acceptable_machines(j), 0), "whatever")
                    End If

                ElseIf machine_workload_array(acceptable_machines(j), 2) > array_to_update(4) Then
                    dbConnect("UPDATE Machine_Table SET Order_ID = " & array_to_update(0) & ", Number_To_Do = " & array_to_update(4) & " WHERE Machine_ID = " & machine_workload_array(acceptable_machines(j), 0), "whatever")
                    array_to_update(3) -= array_to_update(4)
                ElseIf machine_workload_array(acceptable_machines(j), 2) <= array_to_update(4) Then
                    If array_to_update(3) >= array_to_update(4) Then
                        dbConnect("UPDATE Machine_Table SET Order_ID = " & array_to_update(0) & ", Number_To_Do = " & array_to_update(4) & " WHERE Machine_ID = " & machine_workload_array(acceptable_machines(j), 0), "whatever")
                        array_to_update(3) -= array_to_update(4)
                    ElseIf machine_workload_array(acceptable_machines(j), 1) = array_to_update(0) Then
                        dbConnect("UPDATE Machine_Table SET Number_To_Do = " & array_to_update(3) & " WHERE Machine_ID = " & machine_workload_array(acceptable_machines(j), 0), "whatever")
                        array_to_update(3) = 0
                    End If
                End If
            Next

        Next
    End Sub
End Class

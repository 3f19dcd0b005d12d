Imports System.Data.OleDb
Module open_database
    Public con As New OleDbConnection
    Public da As OleDbDataAdapter
    Public ds As New DataSet
    Public dbProvider As String = "PROVIDER=Microsoft.Jet.OLEDB.4.0;"
    Public dbSource As String = "Data Source = first_database.mdb"
    Public recordCount As Integer
    Public xCounter As Integer
    Dim title As String
    Dim sql As String
    ''' <summary>
    ''' Column 0 holds the order ID, column 1 the working days left, and column 2 the days of work
    ''' needed, all in ascending deadline order.
    ''' </summary>
    Public deadline_array(9999, 2)
    Public visual_message As Boolean = True
    Public time_needed_sum As Double = 0
    ''' <summary>
    ''' Column 0 holds the order ID, and column 1 the running total minus the days left.
    ''' </summary>
    Public overdue_orders(999, 1)
    Public overdue_orders_counter As Integer = 0
    Public machine_workload_array(9, 4)


    Public Function dbConnect(ByVal sql, ByVal title)
        con.ConnectionString = dbProvider & dbSource
        con.Open()
        da = New OleDbDataAdapter(sql, con)
        ' Each fill starts from no table of this title, so it holds only this query's rows and columns.
        If ds.Tables.Contains(title) Then ds.Tables.Remove(title)
        ' A failed query still closes the connection, so the next call can open it.
        Try
            da.Fill(ds, title)
        Finally
            con.Close()
        End Try
        Return ds
    End Function

    'Will be used to check if there are any past orders that are overdue. Return value is the deadline_array -> sorted array of delivery dates in ascending order.

    Public Function check_order_deadline_urgency(ByVal visual_message)
        overdue_orders_counter = 0

        'populate array with X number of blank rows(arrays in VB are static)
        Dim overdue_reset As Integer = 0
        ' Every row is blanked on each call so no entry from an earlier run survives. A blank row
        ' 0 later means no order was flagged.
        Do
            overdue_orders(overdue_reset, 0) = ""
            overdue_orders(overdue_reset, 1) = ""
            overdue_reset = overdue_reset + 1
        Loop Until overdue_reset > 999

        ' Each unfinished order needs its own row, so there can be at most 10000 of them.
        Dim number_reset As Integer = 0
        Do
            deadline_array(number_reset, 0) = ""
            deadline_array(number_reset, 1) = ""
            deadline_array(number_reset, 2) = ""
            number_reset = number_reset + 1
        Loop Until number_reset > 9999


        'Create a new DataTable that will contain values for order deadline, component_time, quantity made, quantity, in the order that has the latest deadline coming first(DESC)
        Try
            ' Fill appends to an existing table, so old rows are cleared first. On the first call
            ' the table does not exist yet, and the exception from the missing table is swallowed.
            ds.Tables("Order_Time_Due_Table").Rows.Clear()
        Catch ex As Exception
        End Try
        ' Later code reads columns by position: 0 Order_ID, 1 Deadline, 2 Component_Time, 3
        ' Quantity, 4 Number_Made, 6 Test_Passed. Reordering this SELECT breaks those reads.
        dbConnect("SELECT Order_Table.Order_ID, Order_Table.Deadline, Component_Table.Component_Time, Order_Table.Quantity, Order_Table.Number_Made, Order_Table.Component_ID, Order_Table.Test_Passed FROM Order_Table INNER JOIN Component_Table ON Component_Table.Component_ID = Order_Table.Component_ID WHERE Finished <> '100%' ORDER BY Order_Table.Deadline DESC", "Order_Time_Due_Table")


        'Check for any past due orders that are overdue(number of records)
        recordCount = ds.Tables("Order_Time_Due_Table").Rows.Count

        'Create a time sorted array(ascending order) containing the Deadline of all the corresponding order numbers in the Order_Time_Due_Table.
        Dim time_sort_array(recordCount - 1) As Date
        'Reset xCounter as the loop variable
        xCounter = 0
        'Do-loop to add the deadline DATE values to the time_sort_array array
        Do Until xCounter = recordCount
            time_sort_array(xCounter) = ds.Tables("Order_Time_Due_Table").Rows(xCounter)(1)
            xCounter = xCounter + 1
        Loop

        'call the Array.Sort method provided by VB, in this case, sorts the time_sort_array ARRAY by ascending order
        Array.Sort(time_sort_array)

        'INITIALISE AN ARRAYLIST AS MULTIDIMENSIONAL - comparing the deadline to the time delta.
        'FIRST COLUMN - UNIQUE ORDER ID, SECOND COLUMN - NUMBER OF DAYS LEFT UNTIL DEADLINE
        Dim order_sort_arraylist As New ArrayList
        Dim time_delta As New ArrayList
        Dim time_needed As New ArrayList
        Dim deadline As New ArrayList
        Dim test_passed As New ArrayList
        Dim current_deadline_arraylist As Date

        'Assign values to the order_sort_arraylist
        xCounter = 0
        Do Until xCounter = recordCount
            current_deadline_arraylist = ds.Tables("Order_Time_Due_Table").Rows(xCounter)(1)
            order_sort_arraylist.Add(ds.Tables("Order_Time_Due_Table").Rows(xCounter)(0))
            ' Calendar days to the deadline, scaled to five working days per week, less a
            ' three-day margin. For example, 14 days gives 14 / 7 * 5 - 3 = 7.
            time_delta.Add((((current_deadline_arraylist - Date.Now).Days) / 7 * 5) - 3) 'numeric - numeric = numeric
            ' Component_Time times the quantity still to make, converted from seconds to hours,
            ' plus three hours. For example, 120 s × (50 - 20) = 3600 s, which gives 1 + 3 = 4 h.
            time_needed.Add((((ds.Tables("Order_Time_Due_Table").Rows(xCounter)(2)) * ((ds.Tables("Order_Time_Due_Table").Rows(xCounter)(3)) - (ds.Tables("Order_Time_Due_Table").Rows(xCounter)(4)))) / 60 / 60) + 3)
            deadline.Add(current_deadline_arraylist)
            test_passed.Add(ds.Tables("Order_Time_Due_Table").Rows(xCounter)(6))
            xCounter = xCounter + 1
        Loop

        Dim current_counter As Integer = 0
        xCounter = 0

        ' Each sorted deadline takes the first remaining order with that date. Removing the
        ' matched order means orders with equal deadlines land in separate rows.
        Do Until xCounter = recordCount
            For current_counter = 0 To order_sort_arraylist.Count - 1
                If time_sort_array(xCounter) = deadline(current_counter) Then
                    deadline_array(xCounter, 0) = order_sort_arraylist(current_counter)
                    deadline_array(xCounter, 1) = time_delta(current_counter)
                    If test_passed(current_counter) = False Then 'if test not passed
                        ' An untested order gets two extra hours, and /16 turns hours into days.
                        ' For example, (4 + 2) / 16 = 0.375.
                        deadline_array(xCounter, 2) = ((time_needed(current_counter)) + 2) / 16
                    Else
                        deadline_array(xCounter, 2) = (time_needed(current_counter)) / 16 'Two hours break for meals, 8 hours per day
                    End If
                    order_sort_arraylist.removeAt(current_counter)
                    time_delta.removeAt(current_counter)
                    time_needed.removeAt(current_counter)
                    deadline.removeAt(current_counter)
                    test_passed.removeAt(current_counter)
                    ' Pushing the counter to Count ends the For loop after a removal, so the
                    ' shifted lists are not indexed again.
                    current_counter = order_sort_arraylist.count 'IMPORTANT TO KEEP WITH LEN OF THE ARRAYS
                End If
            Next current_counter
            xCounter = xCounter + 1
        Loop


        'works out if the component(s) over or under cycle time by comparing the time taken for the current order number to the screen time.
        xCounter = 0
        time_needed_sum = 0

        ' The sum runs in ascending deadline order, so each order is judged against the work of
        ' every earlier-due order as well.
        Do Until xCounter = recordCount
            time_needed_sum = deadline_array(xCounter, 2) + time_needed_sum
            ' For example, a running total of 40 against 3 days left gives 40 / 10 = 4 > 3, so the
            ' order is flagged.
            If (time_needed_sum / 10) > deadline_array(xCounter, 1) Then
                overdue_orders(overdue_orders_counter, 0) = deadline_array(xCounter, 0)
                overdue_orders(overdue_orders_counter, 1) = (time_needed_sum) - deadline_array(xCounter, 1)
                overdue_orders_counter = 1 + overdue_orders_counter

            End If

            xCounter = xCounter + 1
        Loop

        Dim message As String



        If visual_message = True Then

            If overdue_orders(0, 0).ToString <> "" Then
                message = ""
                For message_counter As Integer = 0 To overdue_orders_counter Step +1
                    message = overdue_orders(message_counter, 0) & ", " & message
                Next
                MsgBox("The following order(s) are behind schedule:" & vbCrLf & message.Substring(2, Len(message) - 4))
            Else
                MsgBox("All orders are on track.")

            End If
        End If
        update_machine_workload_array()
        Return deadline_array


    End Function

    ''' <summary>
    ''' Column 0 holds machine numbers 1 to 10. Columns 1 and 2 come from Machine_Table, and columns
    ''' 3 and 4 from a matching order. Order_Time_Due_Table must already be loaded, and
    ''' Machine_Table needs at least ten rows.
    ''' </summary>
    Public Function update_machine_workload_array()
        'This function will also be called from the form1 module and will be called once when the dropdown comboboxes load in. 
        'NOTE: All equipment is currently assumed to be working, but project can be adapted to reflect machine status.

        'Declare a max or no. of machines = 10
        'Declare a 2D-Array 10, 5 that holds machine_ID without dupes, current task, task estimated completion time(minutes), order number, date that work / estimated date of completion will commence/begin for the machine.

        Dim machine_x As Integer = 1 '10 machines. machine_x = loop variable starts at 1 and counts to 10

        Do
            'add values from 1..10 in first column of array-> machine_ID from table machines. machine no. = Machine_ID
            machine_workload_array(machine_x - 1, 0) = machine_x
            machine_x = machine_x + 1
        Loop Until machine_x > 10

        'Logic -> Machine_ID column from Machine_Table in equals to the Machine_ID in Order_Time_Due_Table. Both values EQUAL. -> pos machine_workload_array(count, 1). Count the number of rows in the order_time_due_table.
        'WORKS OUT AMOUNT OF CYCLES, times 60 times 60, divide by screen time = TIME SPENT ON SAME MACHINE. -> POS machine_workload_array(count, 2)
        'Date applicable to a particular order = PLAN = DATE SAME AS FOR MACHINE. -> POS machine_workload_array(count, 3)


        dbConnect("SELECT * FROM Machine_Table", "machines")
        Dim machine_counter As Integer = 0
        Dim order_time_due_table_counter As Integer

        Do
            machine_workload_array(machine_counter, 1) = ds.Tables("machines").Rows(machine_counter)(1)
            machine_workload_array(machine_counter, 2) = ds.Tables("machines").Rows(machine_counter)(2)
            'Nested for-loop for handling multiple orders on the same machine.

            For order_time_due_table_counter = 0 To ds.Tables("Order_Time_Due_Table").Rows.Count - 1
                'Condition for adding orders to a machine.
                If ds.Tables("machines").Rows(machine_counter)(1) = ds.Tables("Order_Time_Due_Table").Rows(order_time_due_table_counter)(0) Then
                    ' A later matching order overwrites an earlier one, so only the last match per
                    ' machine is kept.
                    machine_workload_array(machine_counter, 3) = ((ds.Tables("Order_Time_Due_Table").Rows(order_time_due_table_counter)(2)) * (ds.Tables("machines").Rows(machine_counter)(2))) / 60 / 60
                    machine_workload_array(machine_counter, 4) = ds.Tables("Order_Time_Due_Table").Rows(order_time_due_table_counter)(1)
                End If
            Next
            machine_counter = machine_counter + 1
        Loop Until machine_counter > 9

        'Clear all values from the table to avoid superfluous results
        ds.Tables("machines").Rows.Clear()
        Return 0

    End Function

End Module

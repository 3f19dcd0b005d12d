' Holds state shared across forms; refresh_machine_orders runs its query through dbConnect only
' while refresh_machines is True.
Imports System.Data.OleDb

Module global_variables
    Public access_level As String
    Public order_count As Integer
    Public x As Integer
    Public x_pos As Integer
    Public current_machine_order_ID As String

    Public refresh_machines As Boolean
    Public Function refresh_machine_orders(title, sql)
        If refresh_machines = True Then
            dbConnect(sql, title)
        End If

        ' da is returned even when the query was skipped.
        Return da
    End Function
End Module

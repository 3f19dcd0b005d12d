Public Class log_in_screen

    'checks the entered user name and password against each user in the login table
    Private Sub log_in_btn_Click(sender As Object, e As EventArgs) Handles log_in_btn.Click

        'both boxes must be filled in before the database is searched
        If username_txt.Text = "" Or password_txt.Text = "" Then
            MsgBox("You must enter a user name and a password")
            Exit Sub
        End If

        dbConnect("SELECT User_Name, User_Password, Access_Level FROM Login_Table", "login_table")
        con.Close()
        recordCount = ds.Tables("login_table").Rows.Count
        xCounter = 0

        'each user is compared in turn until one matches both boxes
        While xCounter <> recordCount
            If ds.Tables("login_table").Rows(xCounter).Item(0) = username_txt.Text And ds.Tables("login_table").Rows(xCounter).Item(1) = password_txt.Text Then
                access_level = ds.Tables("login_table").Rows(xCounter).Item(2)
                password_txt.Text = ""
                If access_level = "Operator" Then
                    operator_form.Show()
                Else
                    'the main window is made anew so that it loads the buttons and orders for this user
                    My.Forms.main_window = Nothing
                    main_window.Show()
                End If
                Me.Hide()
                Exit Sub
            End If
            xCounter = xCounter + 1
        End While

        MsgBox("The user name or password is incorrect")

    End Sub
End Class

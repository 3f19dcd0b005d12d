Public Class LogInTests

    <Fact>
    Public Sub Guest_logs_out_and_manager_gets_a_fresh_main_window()
        Using program As New Program(DialogResult.Yes)
            program.LogIn("guest", "guest")
            Assert.Equal("Guest", access_level)
            Assert.False(MyProject.Forms.log_in_screen.Visible)
            Assert.True(MyProject.Forms.main_window.Visible)
            Assert.False(MyProject.Forms.main_window.new_order_btn.Visible)
            Assert.True(MyProject.Forms.main_window.check_order_progress.Visible)

            MyProject.Forms.main_window.log_out_btn.PerformClick()
            Assert.True(MyProject.Forms.log_in_screen.Visible)
            program.LogIn("manager", "manager")

            Assert.Equal("Manager", access_level)
            Assert.True(MyProject.Forms.main_window.new_order_btn.Visible)
            Assert.True(MyProject.Forms.main_window.organise_machines_btn.Visible)
            Assert.Equal({"1", "2", "3", "4"}, MyProject.Forms.main_window.order_table.Items.Cast(Of ListViewItem).Select(Function(item) item.Text))
            Assert.Equal({"Are you sure you want to log out?"}, program.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Operator_gets_the_operator_form()
        Using program As New Program()
            program.LogIn("operator", "operator")
            Assert.Equal("Operator", access_level)
            Assert.True(MyProject.Forms.operator_form.Visible)
            Assert.False(MyProject.Forms.log_in_screen.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Wrong_password_or_empty_box_is_refused()
        Using program As New Program()
            program.LogIn("manager", "operator")
            program.LogIn("", "manager")
            Assert.Equal({"The user name or password is incorrect", "You must enter a user name and a password"}, program.Messages)
            Assert.True(MyProject.Forms.log_in_screen.Visible)
            Assert.Empty(Application.OpenForms.OfType(Of main_window))
        End Using
    End Sub
End Class

''' <summary>
''' Logs in through Program with the seeded users and checks where each access level lands, that a
''' later user gets a fresh main window, and which messages refused attempts show. Each test owns
''' one Program in a Using block and reads the shared access_level together with the forms'
''' visibility. The DialogResult values passed to Program answer its confirmation prompts in turn:
''' here No and then Yes for the two log-out clicks.
''' </summary>
Public Class LogInTests

    <Fact>
    Public Sub Guest_logs_out_and_manager_gets_a_fresh_main_window()
        Using program As New Program(DialogResult.No, DialogResult.Yes)
            program.LogIn("guest", "guest")
            Assert.Equal("Guest", access_level)
            Assert.False(program.Forms.log_in_screen.Visible)
            Assert.True(program.Forms.main_window.Visible)
            Assert.False(program.Forms.main_window.new_order_btn.Visible)
            Assert.True(program.Forms.main_window.check_order_progress.Visible)

            ' This click is answered No, so nothing closes; the second click is answered Yes and
            ' brings back the log-in screen.
            program.Forms.main_window.log_out_btn.PerformClick()
            Assert.True(program.Forms.main_window.Visible)
            Assert.False(program.Forms.log_in_screen.Visible)
            program.Forms.main_window.log_out_btn.PerformClick()
            Assert.True(program.Forms.log_in_screen.Visible)
            ' The log-in screen sets main_window to Nothing before showing it, so the manager sees
            ' a new window with the new-order and organise buttons that the guest's window hid.
            program.LogIn("manager", "manager")

            Assert.Equal("Manager", access_level)
            Assert.True(program.Forms.main_window.new_order_btn.Visible)
            Assert.True(program.Forms.main_window.organise_machines_btn.Visible)
            Dim day = Function(days As Integer) CStr(Date.Today.AddDays(days))
            Assert.Equal({"1|Harlow Precision Ltd|" & day(6) & "|ISO4017-M8X40-A2|Hex bolt M8x40|6000|True|1000|17%|None",
                          "2|Fenwick Marine|" & day(30) & "|DIN912-M6X25-129|Socket cap screw M6x25|200|True|50|25%|Rush if possible",
                          "3|Birch Agricultural|" & day(60) & "|ISO4032-M10-8-ZN|Hex nut M10|100|False|0|0%|None",
                          "4|Fenwick Marine|" & day(10) & "|ISO7089-10-200HV|Washer 10mm|50|True|50|100%|Delivered"}, program.Rows(program.Forms.main_window.order_table))
            Assert.Equal({"Are you sure you want to log out?", "Are you sure you want to log out?"}, program.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Operator_gets_the_operator_form()
        Using program As New Program()
            program.LogIn("operator", "operator")
            Assert.Equal("Operator", access_level)
            Assert.True(program.Forms.operator_form.Visible)
            Assert.False(program.Forms.log_in_screen.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Wrong_password_or_empty_box_is_refused()
        Using program As New Program()
            program.LogIn("manager", "operator")
            ' A blank user name is refused before the login table is read, which gives the second
            ' message.
            program.LogIn("", "manager")
            Assert.Equal({"The user name or password is incorrect", "You must enter a user name and a password"}, program.Messages)
            Assert.True(program.Forms.log_in_screen.Visible)
            Assert.Empty(Application.OpenForms.OfType(Of main_window))
        End Using
    End Sub
End Class

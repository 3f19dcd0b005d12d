<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class update_order_form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.change_deadline_btn = New System.Windows.Forms.Button()
        Me.comment_btn = New System.Windows.Forms.Button()
        Me.change_test_result_btn = New System.Windows.Forms.Button()
        Me.update_order_lstview = New System.Windows.Forms.ListView()
        Me.Order_ID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Customer_Name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Deadline = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Component_ID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Component_Name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Quantity = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Test_Passed = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Number_Made = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Finished = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Comments = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.set_btn = New System.Windows.Forms.Button()
        Me.new_deadline_picker = New System.Windows.Forms.DateTimePicker()
        Me.back_btn = New System.Windows.Forms.Button()
        Me.order_test_label = New System.Windows.Forms.Label()
        Me.order_test_result = New System.Windows.Forms.Label()
        Me.set2_btn = New System.Windows.Forms.Button()
        Me.new_state_cmb = New System.Windows.Forms.ComboBox()
        Me.comment_txt = New System.Windows.Forms.TextBox()
        Me.set3_btn = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'change_deadline_btn
        '
        Me.change_deadline_btn.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.change_deadline_btn.Location = New System.Drawing.Point(220, 304)
        Me.change_deadline_btn.Name = "change_deadline_btn"
        Me.change_deadline_btn.Size = New System.Drawing.Size(106, 44)
        Me.change_deadline_btn.TabIndex = 1
        Me.change_deadline_btn.Text = "Change deadline"
        Me.change_deadline_btn.UseVisualStyleBackColor = True
        '
        'comment_btn
        '
        Me.comment_btn.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comment_btn.Location = New System.Drawing.Point(608, 304)
        Me.comment_btn.Name = "comment_btn"
        Me.comment_btn.Size = New System.Drawing.Size(108, 44)
        Me.comment_btn.TabIndex = 3
        Me.comment_btn.Text = "Edit comment"
        Me.comment_btn.UseVisualStyleBackColor = True
        '
        'change_test_result_btn
        '
        Me.change_test_result_btn.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.change_test_result_btn.Location = New System.Drawing.Point(391, 304)
        Me.change_test_result_btn.Name = "change_test_result_btn"
        Me.change_test_result_btn.Size = New System.Drawing.Size(106, 44)
        Me.change_test_result_btn.TabIndex = 2
        Me.change_test_result_btn.Text = "Test result"
        Me.change_test_result_btn.UseVisualStyleBackColor = True
        '
        'update_order_lstview
        '
        Me.update_order_lstview.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Order_ID, Me.Customer_Name, Me.Deadline, Me.Component_ID, Me.Component_Name, Me.Quantity, Me.Test_Passed, Me.Number_Made, Me.Finished, Me.Comments})
        Me.update_order_lstview.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.update_order_lstview.FullRowSelect = True
        Me.update_order_lstview.Location = New System.Drawing.Point(14, 193)
        Me.update_order_lstview.Name = "update_order_lstview"
        Me.update_order_lstview.Size = New System.Drawing.Size(945, 87)
        Me.update_order_lstview.TabIndex = 4
        Me.update_order_lstview.UseCompatibleStateImageBehavior = False
        Me.update_order_lstview.View = System.Windows.Forms.View.Details
        '
        'Order_ID
        '
        Me.Order_ID.Text = "Order ID"
        '
        'Customer_Name
        '
        Me.Customer_Name.Text = "Customer"
        Me.Customer_Name.Width = 74
        '
        'Deadline
        '
        Me.Deadline.Text = "Deadline"
        Me.Deadline.Width = 75
        '
        'Component_ID
        '
        Me.Component_ID.Text = "Component ID"
        Me.Component_ID.Width = 91
        '
        'Component_Name
        '
        Me.Component_Name.Text = "Component Name"
        Me.Component_Name.Width = 105
        '
        'Quantity
        '
        Me.Quantity.Text = "Quantity"
        Me.Quantity.Width = 78
        '
        'Test_Passed
        '
        Me.Test_Passed.Text = "Test Passed"
        Me.Test_Passed.Width = 85
        '
        'Number_Made
        '
        Me.Number_Made.Text = "Number_Manufactured"
        Me.Number_Made.Width = 138
        '
        'Finished
        '
        Me.Finished.Text = "Finished"
        Me.Finished.Width = 73
        '
        'Comments
        '
        Me.Comments.Text = "Comments"
        Me.Comments.Width = 159
        '
        'set_btn
        '
        Me.set_btn.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set_btn.Location = New System.Drawing.Point(220, 464)
        Me.set_btn.Name = "set_btn"
        Me.set_btn.Size = New System.Drawing.Size(106, 44)
        Me.set_btn.TabIndex = 5
        Me.set_btn.Text = "Set"
        Me.set_btn.UseVisualStyleBackColor = True
        Me.set_btn.Visible = False
        '
        'new_deadline_picker
        '
        Me.new_deadline_picker.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.new_deadline_picker.Location = New System.Drawing.Point(126, 401)
        Me.new_deadline_picker.Name = "new_deadline_picker"
        Me.new_deadline_picker.Size = New System.Drawing.Size(200, 23)
        Me.new_deadline_picker.TabIndex = 6
        Me.new_deadline_picker.Visible = False
        '
        'back_btn
        '
        Me.back_btn.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.back_btn.Location = New System.Drawing.Point(848, 464)
        Me.back_btn.Name = "back_btn"
        Me.back_btn.Size = New System.Drawing.Size(103, 44)
        Me.back_btn.TabIndex = 7
        Me.back_btn.Text = "Close"
        Me.back_btn.UseVisualStyleBackColor = True
        '
        'order_test_label
        '
        Me.order_test_label.AutoSize = True
        Me.order_test_label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.order_test_label.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.order_test_label.Location = New System.Drawing.Point(351, 373)
        Me.order_test_label.Name = "order_test_label"
        Me.order_test_label.Size = New System.Drawing.Size(93, 20)
        Me.order_test_label.TabIndex = 8
        Me.order_test_label.Text = "Current state:"
        Me.order_test_label.Visible = False
        '
        'order_test_result
        '
        Me.order_test_result.AutoSize = True
        Me.order_test_result.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.order_test_result.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.order_test_result.Location = New System.Drawing.Point(455, 375)
        Me.order_test_result.Name = "order_test_result"
        Me.order_test_result.Size = New System.Drawing.Size(2, 18)
        Me.order_test_result.TabIndex = 9
        Me.order_test_result.Visible = False
        '
        'set2_btn
        '
        Me.set2_btn.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set2_btn.Location = New System.Drawing.Point(406, 464)
        Me.set2_btn.Name = "set2_btn"
        Me.set2_btn.Size = New System.Drawing.Size(106, 44)
        Me.set2_btn.TabIndex = 10
        Me.set2_btn.Text = "Set"
        Me.set2_btn.UseVisualStyleBackColor = True
        Me.set2_btn.Visible = False
        '
        'new_state_cmb
        '
        Me.new_state_cmb.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.new_state_cmb.FormattingEnabled = True
        Me.new_state_cmb.Items.AddRange(New Object() {"Passed", "Failed"})
        Me.new_state_cmb.Location = New System.Drawing.Point(391, 401)
        Me.new_state_cmb.Name = "new_state_cmb"
        Me.new_state_cmb.Size = New System.Drawing.Size(121, 26)
        Me.new_state_cmb.TabIndex = 11
        Me.new_state_cmb.Visible = False
        '
        'comment_txt
        '
        Me.comment_txt.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comment_txt.Location = New System.Drawing.Point(562, 370)
        Me.comment_txt.Multiline = True
        Me.comment_txt.Name = "comment_txt"
        Me.comment_txt.Size = New System.Drawing.Size(202, 71)
        Me.comment_txt.TabIndex = 12
        Me.comment_txt.Visible = False
        '
        'set3_btn
        '
        Me.set3_btn.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set3_btn.Location = New System.Drawing.Point(608, 464)
        Me.set3_btn.Name = "set3_btn"
        Me.set3_btn.Size = New System.Drawing.Size(106, 44)
        Me.set3_btn.TabIndex = 13
        Me.set3_btn.Text = "Set"
        Me.set3_btn.UseVisualStyleBackColor = True
        Me.set3_btn.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Silver
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 159)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1431, 2)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.PictureBox2.BackgroundImage = Global.My_project_prototype.My.Resources.Resources.banner5
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1858, 159)
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        '
        'update_order_form
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(969, 526)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.set3_btn)
        Me.Controls.Add(Me.comment_txt)
        Me.Controls.Add(Me.new_state_cmb)
        Me.Controls.Add(Me.set2_btn)
        Me.Controls.Add(Me.order_test_result)
        Me.Controls.Add(Me.order_test_label)
        Me.Controls.Add(Me.back_btn)
        Me.Controls.Add(Me.new_deadline_picker)
        Me.Controls.Add(Me.set_btn)
        Me.Controls.Add(Me.update_order_lstview)
        Me.Controls.Add(Me.change_test_result_btn)
        Me.Controls.Add(Me.comment_btn)
        Me.Controls.Add(Me.change_deadline_btn)
        Me.Name = "update_order_form"
        Me.Text = "Update the order"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents change_deadline_btn As Button
    Friend WithEvents comment_btn As Button
    Friend WithEvents change_test_result_btn As Button
    Friend WithEvents update_order_lstview As ListView
    Friend WithEvents set_btn As Button
    Friend WithEvents new_deadline_picker As DateTimePicker
    Friend WithEvents Order_ID As ColumnHeader
    Friend WithEvents Customer_Name As ColumnHeader
    Friend WithEvents Deadline As ColumnHeader
    Friend WithEvents Component_ID As ColumnHeader
    Friend WithEvents Component_Name As ColumnHeader
    Friend WithEvents Quantity As ColumnHeader
    Friend WithEvents Test_Passed As ColumnHeader
    Friend WithEvents Number_Made As ColumnHeader
    Friend WithEvents Finished As ColumnHeader
    Friend WithEvents Comments As ColumnHeader
    Friend WithEvents back_btn As Button
    Friend WithEvents order_test_label As Label
    Friend WithEvents order_test_result As Label
    Friend WithEvents set2_btn As Button
    Friend WithEvents new_state_cmb As ComboBox
    Friend WithEvents comment_txt As TextBox
    Friend WithEvents set3_btn As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
End Class

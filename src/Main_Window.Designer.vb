<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class main_window
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main_window))
        Me.order_table = New System.Windows.Forms.ListView()
        Me.Order_ID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Customer = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Deadline = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Component_ID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Component_Name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Quantity = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Test_Passed = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Number_Made = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Finished = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Comments = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.log_out_btn = New System.Windows.Forms.Button()
        Me.organise_machines_btn = New System.Windows.Forms.Button()
        Me.new_order_btn = New System.Windows.Forms.Button()
        Me.cancel_order_btn = New System.Windows.Forms.Button()
        Me.update_order_btn = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.check_order_progress = New System.Windows.Forms.Button()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'order_table
        '
        Me.order_table.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Order_ID, Me.Customer, Me.Deadline, Me.Component_ID, Me.Component_Name, Me.Quantity, Me.Test_Passed, Me.Number_Made, Me.Finished, Me.Comments})
        Me.order_table.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.order_table.FullRowSelect = True
        Me.order_table.HideSelection = False
        Me.order_table.Location = New System.Drawing.Point(28, 179)
        Me.order_table.Name = "order_table"
        Me.order_table.Size = New System.Drawing.Size(1111, 606)
        Me.order_table.TabIndex = 1
        Me.order_table.UseCompatibleStateImageBehavior = False
        Me.order_table.View = System.Windows.Forms.View.Details
        '
        'Order_ID
        '
        Me.Order_ID.Text = "Order ID"
        '
        'Customer
        '
        Me.Customer.Text = "Customer"
        Me.Customer.Width = 109
        '
        'Deadline
        '
        Me.Deadline.Text = "Deadline"
        Me.Deadline.Width = 111
        '
        'Component_ID
        '
        Me.Component_ID.Text = "Component ID"
        Me.Component_ID.Width = 98
        '
        'Component_Name
        '
        Me.Component_Name.Text = "Component Name"
        Me.Component_Name.Width = 113
        '
        'Quantity
        '
        Me.Quantity.Text = "Quantity"
        Me.Quantity.Width = 69
        '
        'Test_Passed
        '
        Me.Test_Passed.Text = "Test Passed"
        Me.Test_Passed.Width = 82
        '
        'Number_Made
        '
        Me.Number_Made.Text = "Number Manufactured"
        Me.Number_Made.Width = 142
        '
        'Finished
        '
        Me.Finished.Text = "Finished"
        Me.Finished.Width = 53
        '
        'Comments
        '
        Me.Comments.Text = "Comments"
        Me.Comments.Width = 244
        '
        'log_out_btn
        '
        Me.log_out_btn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.log_out_btn.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.log_out_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.log_out_btn.Image = CType(resources.GetObject("log_out_btn.Image"), System.Drawing.Image)
        Me.log_out_btn.Location = New System.Drawing.Point(1197, 715)
        Me.log_out_btn.Name = "log_out_btn"
        Me.log_out_btn.Size = New System.Drawing.Size(197, 70)
        Me.log_out_btn.TabIndex = 7
        Me.log_out_btn.UseVisualStyleBackColor = False
        '
        'organise_machines_btn
        '
        Me.organise_machines_btn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.organise_machines_btn.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.organise_machines_btn.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.organise_machines_btn.Image = CType(resources.GetObject("organise_machines_btn.Image"), System.Drawing.Image)
        Me.organise_machines_btn.Location = New System.Drawing.Point(1197, 521)
        Me.organise_machines_btn.Name = "organise_machines_btn"
        Me.organise_machines_btn.Size = New System.Drawing.Size(197, 102)
        Me.organise_machines_btn.TabIndex = 5
        Me.organise_machines_btn.Text = "Organise CNC Machines"
        Me.organise_machines_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.organise_machines_btn.UseVisualStyleBackColor = False
        '
        'new_order_btn
        '
        Me.new_order_btn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.new_order_btn.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.new_order_btn.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.new_order_btn.Image = CType(resources.GetObject("new_order_btn.Image"), System.Drawing.Image)
        Me.new_order_btn.Location = New System.Drawing.Point(1197, 179)
        Me.new_order_btn.Name = "new_order_btn"
        Me.new_order_btn.Size = New System.Drawing.Size(197, 100)
        Me.new_order_btn.TabIndex = 2
        Me.new_order_btn.Text = "Enter New Order"
        Me.new_order_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.new_order_btn.UseVisualStyleBackColor = False
        '
        'cancel_order_btn
        '
        Me.cancel_order_btn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cancel_order_btn.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.cancel_order_btn.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cancel_order_btn.Image = CType(resources.GetObject("cancel_order_btn.Image"), System.Drawing.Image)
        Me.cancel_order_btn.Location = New System.Drawing.Point(1197, 404)
        Me.cancel_order_btn.Name = "cancel_order_btn"
        Me.cancel_order_btn.Size = New System.Drawing.Size(197, 103)
        Me.cancel_order_btn.TabIndex = 4
        Me.cancel_order_btn.Text = "Cancel Selected Order"
        Me.cancel_order_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.cancel_order_btn.UseVisualStyleBackColor = False
        '
        'update_order_btn
        '
        Me.update_order_btn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.update_order_btn.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.update_order_btn.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.update_order_btn.Image = CType(resources.GetObject("update_order_btn.Image"), System.Drawing.Image)
        Me.update_order_btn.Location = New System.Drawing.Point(1197, 291)
        Me.update_order_btn.Name = "update_order_btn"
        Me.update_order_btn.Size = New System.Drawing.Size(197, 100)
        Me.update_order_btn.TabIndex = 3
        Me.update_order_btn.Text = "Update Selected Order"
        Me.update_order_btn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.update_order_btn.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.banner5
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(-6, 0)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1729, 159)
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Silver
        Me.PictureBox1.Location = New System.Drawing.Point(1, 159)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1431, 2)
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'check_order_progress
        '
        Me.check_order_progress.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.check_order_progress.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_order_progress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.check_order_progress.Location = New System.Drawing.Point(1197, 633)
        Me.check_order_progress.Name = "check_order_progress"
        Me.check_order_progress.Size = New System.Drawing.Size(197, 76)
        Me.check_order_progress.TabIndex = 6
        Me.check_order_progress.Text = "Check Progress of Orders"
        Me.check_order_progress.UseVisualStyleBackColor = False
        '
        'main_window
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1428, 798)
        Me.Controls.Add(Me.check_order_progress)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.log_out_btn)
        Me.Controls.Add(Me.organise_machines_btn)
        Me.Controls.Add(Me.new_order_btn)
        Me.Controls.Add(Me.cancel_order_btn)
        Me.Controls.Add(Me.update_order_btn)
        Me.Controls.Add(Me.order_table)
        Me.Controls.Add(Me.PictureBox2)
        Me.Name = "main_window"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents order_table As System.Windows.Forms.ListView
    Friend WithEvents Order_ID As System.Windows.Forms.ColumnHeader
    Friend WithEvents Customer As System.Windows.Forms.ColumnHeader
    Friend WithEvents Deadline As System.Windows.Forms.ColumnHeader
    Friend WithEvents Component_ID As System.Windows.Forms.ColumnHeader
    Friend WithEvents Component_Name As System.Windows.Forms.ColumnHeader
    Friend WithEvents Quantity As System.Windows.Forms.ColumnHeader
    Friend WithEvents Test_Passed As System.Windows.Forms.ColumnHeader
    Friend WithEvents Finished As System.Windows.Forms.ColumnHeader
    Friend WithEvents Comments As System.Windows.Forms.ColumnHeader
    Friend WithEvents update_order_btn As System.Windows.Forms.Button
    Friend WithEvents cancel_order_btn As System.Windows.Forms.Button
    Friend WithEvents new_order_btn As System.Windows.Forms.Button
    Friend WithEvents organise_machines_btn As System.Windows.Forms.Button
    Friend WithEvents log_out_btn As System.Windows.Forms.Button
    Friend WithEvents Number_Made As System.Windows.Forms.ColumnHeader
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents check_order_progress As System.Windows.Forms.Button
End Class

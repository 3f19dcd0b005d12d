<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class new_order_add_form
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.deadline_picker = New System.Windows.Forms.DateTimePicker()
        Me.customer_cmb = New System.Windows.Forms.ComboBox()
        Me.Add_New_Customer_btn = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Add_New_Component_btn = New System.Windows.Forms.Button()
        Me.Order_Component_lst = New System.Windows.Forms.ListView()
        Me.Component_ID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Component_Cost = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Component_Name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.quantity_txt = New System.Windows.Forms.TextBox()
        Me.submit_btn = New System.Windows.Forms.Button()
        Me.back_btn = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 191)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select the deadline:"
        '
        'deadline_picker
        '
        Me.deadline_picker.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deadline_picker.Location = New System.Drawing.Point(182, 191)
        Me.deadline_picker.Name = "deadline_picker"
        Me.deadline_picker.Size = New System.Drawing.Size(237, 21)
        Me.deadline_picker.TabIndex = 2
        '
        'customer_cmb
        '
        Me.customer_cmb.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.customer_cmb.FormattingEnabled = True
        Me.customer_cmb.Location = New System.Drawing.Point(616, 191)
        Me.customer_cmb.Name = "customer_cmb"
        Me.customer_cmb.Size = New System.Drawing.Size(219, 26)
        Me.customer_cmb.TabIndex = 3
        Me.customer_cmb.Text = "Select a customer"
        '
        'Add_New_Customer_btn
        '
        Me.Add_New_Customer_btn.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add_New_Customer_btn.Location = New System.Drawing.Point(616, 236)
        Me.Add_New_Customer_btn.Name = "Add_New_Customer_btn"
        Me.Add_New_Customer_btn.Size = New System.Drawing.Size(219, 77)
        Me.Add_New_Customer_btn.TabIndex = 4
        Me.Add_New_Customer_btn.Text = "Add new customer"
        Me.Add_New_Customer_btn.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 257)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 18)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Select component:"
        '
        'Add_New_Component_btn
        '
        Me.Add_New_Component_btn.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add_New_Component_btn.Location = New System.Drawing.Point(26, 299)
        Me.Add_New_Component_btn.Name = "Add_New_Component_btn"
        Me.Add_New_Component_btn.Size = New System.Drawing.Size(112, 57)
        Me.Add_New_Component_btn.TabIndex = 6
        Me.Add_New_Component_btn.Text = "Add new component"
        Me.Add_New_Component_btn.UseVisualStyleBackColor = True
        '
        'Order_Component_lst
        '
        Me.Order_Component_lst.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Component_ID, Me.Component_Cost, Me.Component_Name})
        Me.Order_Component_lst.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Order_Component_lst.FullRowSelect = True
        Me.Order_Component_lst.Location = New System.Drawing.Point(182, 258)
        Me.Order_Component_lst.MultiSelect = False
        Me.Order_Component_lst.Name = "Order_Component_lst"
        Me.Order_Component_lst.Size = New System.Drawing.Size(332, 179)
        Me.Order_Component_lst.TabIndex = 7
        Me.Order_Component_lst.UseCompatibleStateImageBehavior = False
        Me.Order_Component_lst.View = System.Windows.Forms.View.Details
        '
        'Component_ID
        '
        Me.Component_ID.Text = "Component ID"
        Me.Component_ID.Width = 88
        '
        'Component_Cost
        '
        Me.Component_Cost.Text = "Component Cost"
        Me.Component_Cost.Width = 108
        '
        'Component_Name
        '
        Me.Component_Name.Text = "Component Name"
        Me.Component_Name.Width = 121
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 482)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 18)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Enter the quantity required:"
        '
        'quantity_txt
        '
        Me.quantity_txt.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quantity_txt.Location = New System.Drawing.Point(231, 484)
        Me.quantity_txt.Name = "quantity_txt"
        Me.quantity_txt.Size = New System.Drawing.Size(100, 21)
        Me.quantity_txt.TabIndex = 9
        '
        'submit_btn
        '
        Me.submit_btn.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.submit_btn.Location = New System.Drawing.Point(431, 484)
        Me.submit_btn.Name = "submit_btn"
        Me.submit_btn.Size = New System.Drawing.Size(153, 69)
        Me.submit_btn.TabIndex = 10
        Me.submit_btn.Text = "Submit order"
        Me.submit_btn.UseVisualStyleBackColor = True
        '
        'back_btn
        '
        Me.back_btn.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.back_btn.Location = New System.Drawing.Point(728, 496)
        Me.back_btn.Name = "back_btn"
        Me.back_btn.Size = New System.Drawing.Size(107, 57)
        Me.back_btn.TabIndex = 11
        Me.back_btn.Text = "Back"
        Me.back_btn.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Silver
        Me.PictureBox1.Location = New System.Drawing.Point(-3, 159)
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
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.banner5
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1858, 159)
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        '
        'new_order_add_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(853, 571)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.back_btn)
        Me.Controls.Add(Me.submit_btn)
        Me.Controls.Add(Me.quantity_txt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Order_Component_lst)
        Me.Controls.Add(Me.Add_New_Component_btn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Add_New_Customer_btn)
        Me.Controls.Add(Me.customer_cmb)
        Me.Controls.Add(Me.deadline_picker)
        Me.Controls.Add(Me.Label1)
        Me.Name = "new_order_add_form"
        Me.Text = "new_order_window"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents deadline_picker As System.Windows.Forms.DateTimePicker
    Friend WithEvents customer_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Add_New_Customer_btn As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Add_New_Component_btn As System.Windows.Forms.Button
    Friend WithEvents Order_Component_lst As System.Windows.Forms.ListView
    Friend WithEvents Component_ID As System.Windows.Forms.ColumnHeader
    Friend WithEvents Component_Cost As System.Windows.Forms.ColumnHeader
    Friend WithEvents Component_Name As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents quantity_txt As System.Windows.Forms.TextBox
    Friend WithEvents submit_btn As System.Windows.Forms.Button
    Friend WithEvents back_btn As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class

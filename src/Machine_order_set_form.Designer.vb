<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class machine_order_set_form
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
        Me.change_machine_order_btn = New System.Windows.Forms.Button()
        Me.back_btn = New System.Windows.Forms.Button()
        Me.order_being_processed_lbl = New System.Windows.Forms.Label()
        Me.machine_order_change_lstview = New System.Windows.Forms.ListView()
        Me.order_ID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.customer_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.component_ID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.component_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.number_to_do = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.number_left_to_make_on_machine = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.produce_box = New System.Windows.Forms.TextBox()
        Me.change_btn = New System.Windows.Forms.Button()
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
        Me.Label1.Location = New System.Drawing.Point(52, 185)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Current order:"
        '
        'change_machine_order_btn
        '
        Me.change_machine_order_btn.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.change_machine_order_btn.Location = New System.Drawing.Point(257, 185)
        Me.change_machine_order_btn.Name = "change_machine_order_btn"
        Me.change_machine_order_btn.Size = New System.Drawing.Size(98, 43)
        Me.change_machine_order_btn.TabIndex = 1
        Me.change_machine_order_btn.Text = "Change"
        Me.change_machine_order_btn.UseVisualStyleBackColor = True
        '
        'back_btn
        '
        Me.back_btn.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.back_btn.Location = New System.Drawing.Point(552, 445)
        Me.back_btn.Name = "back_btn"
        Me.back_btn.Size = New System.Drawing.Size(75, 23)
        Me.back_btn.TabIndex = 2
        Me.back_btn.Text = "Back"
        Me.back_btn.UseVisualStyleBackColor = True
        '
        'order_being_processed_lbl
        '
        Me.order_being_processed_lbl.AutoSize = True
        Me.order_being_processed_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.order_being_processed_lbl.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.order_being_processed_lbl.Location = New System.Drawing.Point(168, 184)
        Me.order_being_processed_lbl.Name = "order_being_processed_lbl"
        Me.order_being_processed_lbl.Size = New System.Drawing.Size(45, 20)
        Me.order_being_processed_lbl.TabIndex = 3
        Me.order_being_processed_lbl.Text = "Label2"
        '
        'machine_order_change_lstview
        '
        Me.machine_order_change_lstview.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.order_ID, Me.customer_name, Me.component_ID, Me.component_name, Me.number_to_do})
        Me.machine_order_change_lstview.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.machine_order_change_lstview.Location = New System.Drawing.Point(55, 262)
        Me.machine_order_change_lstview.Name = "machine_order_change_lstview"
        Me.machine_order_change_lstview.Size = New System.Drawing.Size(572, 151)
        Me.machine_order_change_lstview.TabIndex = 4
        Me.machine_order_change_lstview.UseCompatibleStateImageBehavior = False
        Me.machine_order_change_lstview.View = System.Windows.Forms.View.Details
        Me.machine_order_change_lstview.Visible = False
        '
        'order_ID
        '
        Me.order_ID.Text = "Order ID"
        '
        'customer_name
        '
        Me.customer_name.Text = "Customer Name"
        Me.customer_name.Width = 90
        '
        'component_ID
        '
        Me.component_ID.Text = "Component ID"
        Me.component_ID.Width = 83
        '
        'component_name
        '
        Me.component_name.Text = "Component Name"
        Me.component_name.Width = 98
        '
        'number_to_do
        '
        Me.number_to_do.Text = "Number left to manufacture"
        Me.number_to_do.Width = 146
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(52, 214)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 18)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Number left to do:"
        '
        'number_left_to_make_on_machine
        '
        Me.number_left_to_make_on_machine.AutoSize = True
        Me.number_left_to_make_on_machine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.number_left_to_make_on_machine.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_left_to_make_on_machine.Location = New System.Drawing.Point(168, 214)
        Me.number_left_to_make_on_machine.Name = "number_left_to_make_on_machine"
        Me.number_left_to_make_on_machine.Size = New System.Drawing.Size(45, 20)
        Me.number_left_to_make_on_machine.TabIndex = 6
        Me.number_left_to_make_on_machine.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(61, 446)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 18)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Number to produce:"
        Me.Label4.Visible = False
        '
        'produce_box
        '
        Me.produce_box.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.produce_box.Location = New System.Drawing.Point(189, 445)
        Me.produce_box.Name = "produce_box"
        Me.produce_box.Size = New System.Drawing.Size(100, 21)
        Me.produce_box.TabIndex = 9
        Me.produce_box.Visible = False
        '
        'change_btn
        '
        Me.change_btn.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.change_btn.Location = New System.Drawing.Point(319, 438)
        Me.change_btn.Name = "change_btn"
        Me.change_btn.Size = New System.Drawing.Size(86, 38)
        Me.change_btn.TabIndex = 10
        Me.change_btn.Text = "Change"
        Me.change_btn.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Silver
        Me.PictureBox1.Location = New System.Drawing.Point(-21, 158)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1431, 2)
        Me.PictureBox1.TabIndex = 17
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
        Me.PictureBox2.Location = New System.Drawing.Point(-28, -1)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1858, 159)
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = False
        '
        'machine_order_set_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 492)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.change_btn)
        Me.Controls.Add(Me.produce_box)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.number_left_to_make_on_machine)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.machine_order_change_lstview)
        Me.Controls.Add(Me.order_being_processed_lbl)
        Me.Controls.Add(Me.back_btn)
        Me.Controls.Add(Me.change_machine_order_btn)
        Me.Controls.Add(Me.Label1)
        Me.Name = "machine_order_set_form"
        Me.Text = "machine_order_set_form"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents change_machine_order_btn As System.Windows.Forms.Button
    Friend WithEvents back_btn As System.Windows.Forms.Button
    Friend WithEvents order_being_processed_lbl As System.Windows.Forms.Label
    Friend WithEvents machine_order_change_lstview As System.Windows.Forms.ListView
    Friend WithEvents order_ID As System.Windows.Forms.ColumnHeader
    Friend WithEvents customer_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents component_ID As System.Windows.Forms.ColumnHeader
    Friend WithEvents component_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents number_to_do As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents number_left_to_make_on_machine As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents produce_box As System.Windows.Forms.TextBox
    Friend WithEvents change_btn As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class

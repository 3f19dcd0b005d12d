<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class machine_window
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
        Me.Machine1 = New System.Windows.Forms.Button()
        Me.Machine2 = New System.Windows.Forms.Button()
        Me.Machine3 = New System.Windows.Forms.Button()
        Me.Machine4 = New System.Windows.Forms.Button()
        Me.Machine5 = New System.Windows.Forms.Button()
        Me.Machine6 = New System.Windows.Forms.Button()
        Me.Machine7 = New System.Windows.Forms.Button()
        Me.Machine8 = New System.Windows.Forms.Button()
        Me.Machine9 = New System.Windows.Forms.Button()
        Me.Machine10 = New System.Windows.Forms.Button()
        Me.machine_back_button = New System.Windows.Forms.Button()
        Me.machine_details = New System.Windows.Forms.ListView()
        Me.machine_ID = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.order_ID = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.Auto_organise = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'Machine1
        '
        Me.Machine1.Font = New System.Drawing.Font("Trebuchet MS", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Machine1.Location = New System.Drawing.Point(46, 184)
        Me.Machine1.Name = "Machine1"
        Me.Machine1.Size = New System.Drawing.Size(220, 140)
        Me.Machine1.TabIndex = 0
        Me.Machine1.Text = "Machine 1"
        Me.Machine1.UseVisualStyleBackColor = true
        '
        'Machine2
        '
        Me.Machine2.Font = New System.Drawing.Font("Trebuchet MS", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Machine2.Location = New System.Drawing.Point(396, 184)
        Me.Machine2.Name = "Machine2"
        Me.Machine2.Size = New System.Drawing.Size(217, 140)
        Me.Machine2.TabIndex = 1
        Me.Machine2.Text = "Machine 2"
        Me.Machine2.UseVisualStyleBackColor = true
        '
        'Machine3
        '
        Me.Machine3.Font = New System.Drawing.Font("Trebuchet MS", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Machine3.Location = New System.Drawing.Point(748, 184)
        Me.Machine3.Name = "Machine3"
        Me.Machine3.Size = New System.Drawing.Size(220, 140)
        Me.Machine3.TabIndex = 2
        Me.Machine3.Text = "Machine 3"
        Me.Machine3.UseVisualStyleBackColor = true
        '
        'Machine4
        '
        Me.Machine4.Font = New System.Drawing.Font("Trebuchet MS", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Machine4.Location = New System.Drawing.Point(1101, 184)
        Me.Machine4.Name = "Machine4"
        Me.Machine4.Size = New System.Drawing.Size(220, 140)
        Me.Machine4.TabIndex = 3
        Me.Machine4.Text = "Machine 4"
        Me.Machine4.UseVisualStyleBackColor = true
        '
        'Machine5
        '
        Me.Machine5.Font = New System.Drawing.Font("Trebuchet MS", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Machine5.Location = New System.Drawing.Point(46, 418)
        Me.Machine5.Name = "Machine5"
        Me.Machine5.Size = New System.Drawing.Size(220, 140)
        Me.Machine5.TabIndex = 4
        Me.Machine5.Text = "Machine 5"
        Me.Machine5.UseVisualStyleBackColor = true
        '
        'Machine6
        '
        Me.Machine6.Font = New System.Drawing.Font("Trebuchet MS", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Machine6.Location = New System.Drawing.Point(398, 418)
        Me.Machine6.Name = "Machine6"
        Me.Machine6.Size = New System.Drawing.Size(220, 140)
        Me.Machine6.TabIndex = 5
        Me.Machine6.Text = "Machine 6"
        Me.Machine6.UseVisualStyleBackColor = true
        '
        'Machine7
        '
        Me.Machine7.Font = New System.Drawing.Font("Trebuchet MS", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Machine7.Location = New System.Drawing.Point(748, 418)
        Me.Machine7.Name = "Machine7"
        Me.Machine7.Size = New System.Drawing.Size(220, 140)
        Me.Machine7.TabIndex = 6
        Me.Machine7.Text = "Machine 7"
        Me.Machine7.UseVisualStyleBackColor = true
        '
        'Machine8
        '
        Me.Machine8.Font = New System.Drawing.Font("Trebuchet MS", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Machine8.Location = New System.Drawing.Point(1101, 418)
        Me.Machine8.Name = "Machine8"
        Me.Machine8.Size = New System.Drawing.Size(220, 140)
        Me.Machine8.TabIndex = 7
        Me.Machine8.Text = "Machine 8"
        Me.Machine8.UseVisualStyleBackColor = true
        '
        'Machine9
        '
        Me.Machine9.Font = New System.Drawing.Font("Trebuchet MS", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Machine9.Location = New System.Drawing.Point(46, 644)
        Me.Machine9.Name = "Machine9"
        Me.Machine9.Size = New System.Drawing.Size(220, 140)
        Me.Machine9.TabIndex = 8
        Me.Machine9.Text = "Machine 9"
        Me.Machine9.UseVisualStyleBackColor = true
        '
        'Machine10
        '
        Me.Machine10.Font = New System.Drawing.Font("Trebuchet MS", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Machine10.Location = New System.Drawing.Point(398, 644)
        Me.Machine10.Name = "Machine10"
        Me.Machine10.Size = New System.Drawing.Size(220, 140)
        Me.Machine10.TabIndex = 9
        Me.Machine10.Text = "Machine 10"
        Me.Machine10.UseVisualStyleBackColor = true
        '
        'machine_back_button
        '
        Me.machine_back_button.Font = New System.Drawing.Font("Trebuchet MS", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.machine_back_button.Location = New System.Drawing.Point(1130, 665)
        Me.machine_back_button.Name = "machine_back_button"
        Me.machine_back_button.Size = New System.Drawing.Size(162, 100)
        Me.machine_back_button.TabIndex = 10
        Me.machine_back_button.Text = "Back"
        Me.machine_back_button.UseVisualStyleBackColor = true
        '
        'machine_details
        '
        Me.machine_details.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.machine_ID, Me.order_ID})
        Me.machine_details.Location = New System.Drawing.Point(676, 632)
        Me.machine_details.Name = "machine_details"
        Me.machine_details.Size = New System.Drawing.Size(208, 274)
        Me.machine_details.TabIndex = 11
        Me.machine_details.UseCompatibleStateImageBehavior = false
        Me.machine_details.View = System.Windows.Forms.View.Details
        '
        'machine_ID
        '
        Me.machine_ID.Text = "Machine ID"
        Me.machine_ID.Width = 98
        '
        'order_ID
        '
        Me.order_ID.Text = "Order_ID"
        '
        'Auto_organise
        '
        Me.Auto_organise.Font = New System.Drawing.Font("Trebuchet MS", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Auto_organise.Location = New System.Drawing.Point(748, 644)
        Me.Auto_organise.Margin = New System.Windows.Forms.Padding(2)
        Me.Auto_organise.Name = "Auto_organise"
        Me.Auto_organise.Size = New System.Drawing.Size(220, 140)
        Me.Auto_organise.TabIndex = 12
        Me.Auto_organise.Text = "Auto organise"
        Me.Auto_organise.UseVisualStyleBackColor = true
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Silver
        Me.PictureBox1.Location = New System.Drawing.Point(7, 159)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1431, 2)
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = false
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(24,Byte),Integer), CType(CType(34,Byte),Integer), CType(CType(62,Byte),Integer))
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.banner5
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1729, 159)
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = false
        '
        'machine_window
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1206, 703)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Auto_organise)
        Me.Controls.Add(Me.machine_details)
        Me.Controls.Add(Me.machine_back_button)
        Me.Controls.Add(Me.Machine10)
        Me.Controls.Add(Me.Machine9)
        Me.Controls.Add(Me.Machine8)
        Me.Controls.Add(Me.Machine7)
        Me.Controls.Add(Me.Machine6)
        Me.Controls.Add(Me.Machine5)
        Me.Controls.Add(Me.Machine4)
        Me.Controls.Add(Me.Machine3)
        Me.Controls.Add(Me.Machine2)
        Me.Controls.Add(Me.Machine1)
        Me.Name = "machine_window"
        Me.Text = "machine_window"
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents Machine1 As System.Windows.Forms.Button
    Friend WithEvents Machine2 As System.Windows.Forms.Button
    Friend WithEvents Machine3 As System.Windows.Forms.Button
    Friend WithEvents Machine4 As System.Windows.Forms.Button
    Friend WithEvents Machine5 As System.Windows.Forms.Button
    Friend WithEvents Machine6 As System.Windows.Forms.Button
    Friend WithEvents Machine7 As System.Windows.Forms.Button
    Friend WithEvents Machine8 As System.Windows.Forms.Button
    Friend WithEvents Machine9 As System.Windows.Forms.Button
    Friend WithEvents Machine10 As System.Windows.Forms.Button
    Friend WithEvents machine_back_button As System.Windows.Forms.Button
    Friend WithEvents machine_details As System.Windows.Forms.ListView
    Friend WithEvents machine_ID As System.Windows.Forms.ColumnHeader
    Friend WithEvents order_ID As System.Windows.Forms.ColumnHeader
    Friend WithEvents Auto_organise As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class auto_organise_form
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
        Me.reuse_unused_machine = New System.Windows.Forms.Button()
        Me.resort_for_overdue_orders = New System.Windows.Forms.Button()
        Me.both_btn = New System.Windows.Forms.Button()
        Me.back_btn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'reuse_unused_machine
        '
        Me.reuse_unused_machine.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reuse_unused_machine.Location = New System.Drawing.Point(12, 26)
        Me.reuse_unused_machine.Name = "reuse_unused_machine"
        Me.reuse_unused_machine.Size = New System.Drawing.Size(171, 64)
        Me.reuse_unused_machine.TabIndex = 0
        Me.reuse_unused_machine.Text = "Give Order to Unused Machine"
        Me.reuse_unused_machine.UseVisualStyleBackColor = True
        '
        'resort_for_overdue_orders
        '
        Me.resort_for_overdue_orders.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resort_for_overdue_orders.Location = New System.Drawing.Point(218, 26)
        Me.resort_for_overdue_orders.Name = "resort_for_overdue_orders"
        Me.resort_for_overdue_orders.Size = New System.Drawing.Size(208, 64)
        Me.resort_for_overdue_orders.TabIndex = 1
        Me.resort_for_overdue_orders.Text = "Reallocate Machines To Overdue Orders"
        Me.resort_for_overdue_orders.UseVisualStyleBackColor = True
        '
        'both_btn
        '
        Me.both_btn.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.both_btn.Location = New System.Drawing.Point(467, 26)
        Me.both_btn.Name = "both_btn"
        Me.both_btn.Size = New System.Drawing.Size(153, 64)
        Me.both_btn.TabIndex = 2
        Me.both_btn.Text = "Check for both"
        Me.both_btn.UseVisualStyleBackColor = True
        '
        'back_btn
        '
        Me.back_btn.Font = New System.Drawing.Font("Trebuchet MS", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.back_btn.Location = New System.Drawing.Point(242, 126)
        Me.back_btn.Name = "back_btn"
        Me.back_btn.Size = New System.Drawing.Size(161, 52)
        Me.back_btn.TabIndex = 3
        Me.back_btn.Text = "Back"
        Me.back_btn.UseVisualStyleBackColor = True
        '
        'auto_organise_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(642, 211)
        Me.Controls.Add(Me.back_btn)
        Me.Controls.Add(Me.both_btn)
        Me.Controls.Add(Me.resort_for_overdue_orders)
        Me.Controls.Add(Me.reuse_unused_machine)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "auto_organise_form"
        Me.Text = "Please select an option"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents reuse_unused_machine As System.Windows.Forms.Button
    Friend WithEvents resort_for_overdue_orders As System.Windows.Forms.Button
    Friend WithEvents both_btn As System.Windows.Forms.Button
    Friend WithEvents back_btn As System.Windows.Forms.Button
End Class

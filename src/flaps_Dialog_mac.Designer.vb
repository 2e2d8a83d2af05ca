<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class flaps_Dialog_mac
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.TextBox_n1 = New System.Windows.Forms.TextBox
        Me.TextBox_r1 = New System.Windows.Forms.TextBox
        Me.TextBox_n2 = New System.Windows.Forms.TextBox
        Me.TextBox_r2 = New System.Windows.Forms.TextBox
        Me.TextBox_r4 = New System.Windows.Forms.TextBox
        Me.TextBox_n4 = New System.Windows.Forms.TextBox
        Me.TextBox_r3 = New System.Windows.Forms.TextBox
        Me.TextBox_n3 = New System.Windows.Forms.TextBox
        Me.TextBox_r6 = New System.Windows.Forms.TextBox
        Me.TextBox_n6 = New System.Windows.Forms.TextBox
        Me.TextBox_r5 = New System.Windows.Forms.TextBox
        Me.TextBox_n5 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button7, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(237, 220)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(209, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(143, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(63, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(73, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(64, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(3, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(64, 23)
        Me.Button7.TabIndex = 56
        Me.Button7.Text = "Apply"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox_n1
        '
        Me.TextBox_n1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n1.Location = New System.Drawing.Point(14, 36)
        Me.TextBox_n1.Name = "TextBox_n1"
        Me.TextBox_n1.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n1.TabIndex = 1
        '
        'TextBox_r1
        '
        Me.TextBox_r1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_r1.Location = New System.Drawing.Point(122, 36)
        Me.TextBox_r1.Name = "TextBox_r1"
        Me.TextBox_r1.Size = New System.Drawing.Size(268, 20)
        Me.TextBox_r1.TabIndex = 2
        '
        'TextBox_n2
        '
        Me.TextBox_n2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n2.Location = New System.Drawing.Point(14, 57)
        Me.TextBox_n2.Name = "TextBox_n2"
        Me.TextBox_n2.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n2.TabIndex = 3
        '
        'TextBox_r2
        '
        Me.TextBox_r2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_r2.Location = New System.Drawing.Point(122, 57)
        Me.TextBox_r2.Name = "TextBox_r2"
        Me.TextBox_r2.Size = New System.Drawing.Size(268, 20)
        Me.TextBox_r2.TabIndex = 4
        '
        'TextBox_r4
        '
        Me.TextBox_r4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_r4.Location = New System.Drawing.Point(122, 99)
        Me.TextBox_r4.Name = "TextBox_r4"
        Me.TextBox_r4.Size = New System.Drawing.Size(268, 20)
        Me.TextBox_r4.TabIndex = 8
        '
        'TextBox_n4
        '
        Me.TextBox_n4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n4.Location = New System.Drawing.Point(14, 99)
        Me.TextBox_n4.Name = "TextBox_n4"
        Me.TextBox_n4.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n4.TabIndex = 7
        '
        'TextBox_r3
        '
        Me.TextBox_r3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_r3.Location = New System.Drawing.Point(122, 78)
        Me.TextBox_r3.Name = "TextBox_r3"
        Me.TextBox_r3.Size = New System.Drawing.Size(268, 20)
        Me.TextBox_r3.TabIndex = 6
        '
        'TextBox_n3
        '
        Me.TextBox_n3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n3.Location = New System.Drawing.Point(14, 78)
        Me.TextBox_n3.Name = "TextBox_n3"
        Me.TextBox_n3.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n3.TabIndex = 5
        '
        'TextBox_r6
        '
        Me.TextBox_r6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_r6.Location = New System.Drawing.Point(122, 141)
        Me.TextBox_r6.Name = "TextBox_r6"
        Me.TextBox_r6.Size = New System.Drawing.Size(268, 20)
        Me.TextBox_r6.TabIndex = 12
        '
        'TextBox_n6
        '
        Me.TextBox_n6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n6.Location = New System.Drawing.Point(14, 141)
        Me.TextBox_n6.Name = "TextBox_n6"
        Me.TextBox_n6.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n6.TabIndex = 11
        '
        'TextBox_r5
        '
        Me.TextBox_r5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_r5.Location = New System.Drawing.Point(122, 120)
        Me.TextBox_r5.Name = "TextBox_r5"
        Me.TextBox_r5.Size = New System.Drawing.Size(268, 20)
        Me.TextBox_r5.TabIndex = 10
        '
        'TextBox_n5
        '
        Me.TextBox_n5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n5.Location = New System.Drawing.Point(14, 120)
        Me.TextBox_n5.Name = "TextBox_n5"
        Me.TextBox_n5.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n5.TabIndex = 9
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label12.Location = New System.Drawing.Point(14, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 17)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.Location = New System.Drawing.Point(121, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 17)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Regular expration"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button1.Location = New System.Drawing.Point(394, 35)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(31, 20)
        Me.Button1.TabIndex = 29
        Me.Button1.Text = "Set"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button2.Location = New System.Drawing.Point(394, 57)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(31, 20)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "Set"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button3.Location = New System.Drawing.Point(394, 78)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(31, 20)
        Me.Button3.TabIndex = 31
        Me.Button3.Text = "Set"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button4.Location = New System.Drawing.Point(394, 98)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(31, 20)
        Me.Button4.TabIndex = 32
        Me.Button4.Text = "Set"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button5.Location = New System.Drawing.Point(394, 119)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(31, 20)
        Me.Button5.TabIndex = 33
        Me.Button5.Text = "Set"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button6.Location = New System.Drawing.Point(394, 141)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(31, 20)
        Me.Button6.TabIndex = 34
        Me.Button6.Text = "Set"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TextBox_n1)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.TextBox_r1)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.TextBox_n2)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.TextBox_r2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.TextBox_n3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.TextBox_r3)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.TextBox_n4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox_r4)
        Me.GroupBox1.Controls.Add(Me.TextBox_n5)
        Me.GroupBox1.Controls.Add(Me.TextBox_r6)
        Me.GroupBox1.Controls.Add(Me.TextBox_r5)
        Me.GroupBox1.Controls.Add(Me.TextBox_n6)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(18, 17)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(434, 186)
        Me.GroupBox1.TabIndex = 57
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mac address Regex"
        '
        'flaps_Dialog_mac
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(458, 261)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "flaps_Dialog_mac"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "MAC addresses"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TextBox_n1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_r1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_n2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_r2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_r4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_n4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_r3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_n3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_r6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_n6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_r5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_n5 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

End Class

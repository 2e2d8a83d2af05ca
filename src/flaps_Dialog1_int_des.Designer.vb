<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class flaps_Dialog1_int_des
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
        Me.Button7 = New System.Windows.Forms.Button
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox_s1 = New System.Windows.Forms.TextBox
        Me.TextBox_s2 = New System.Windows.Forms.TextBox
        Me.TextBox_s3 = New System.Windows.Forms.TextBox
        Me.TextBox_s4 = New System.Windows.Forms.TextBox
        Me.TextBox_s5 = New System.Windows.Forms.TextBox
        Me.TextBox_s6 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox_n1 = New System.Windows.Forms.TextBox
        Me.TextBox_r1 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.TextBox_n2 = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox_r2 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.TextBox_n3 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.TextBox_r3 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox_n4 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox_r4 = New System.Windows.Forms.TextBox
        Me.TextBox_n5 = New System.Windows.Forms.TextBox
        Me.TextBox_r5 = New System.Windows.Forms.TextBox
        Me.TextBox_r6 = New System.Windows.Forms.TextBox
        Me.TextBox_n6 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.Button7, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 3, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(297, 213)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(204, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(3, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(60, 23)
        Me.Button7.TabIndex = 60
        Me.Button7.Text = "Apply"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(69, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(65, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(140, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(60, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox_s1)
        Me.GroupBox1.Controls.Add(Me.TextBox_s2)
        Me.GroupBox1.Controls.Add(Me.TextBox_s3)
        Me.GroupBox1.Controls.Add(Me.TextBox_s4)
        Me.GroupBox1.Controls.Add(Me.TextBox_s5)
        Me.GroupBox1.Controls.Add(Me.TextBox_s6)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox_n1)
        Me.GroupBox1.Controls.Add(Me.TextBox_r1)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.TextBox_n2)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.TextBox_r2)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.TextBox_n3)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.TextBox_r3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.TextBox_n4)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.TextBox_r4)
        Me.GroupBox1.Controls.Add(Me.TextBox_n5)
        Me.GroupBox1.Controls.Add(Me.TextBox_r5)
        Me.GroupBox1.Controls.Add(Me.TextBox_r6)
        Me.GroupBox1.Controls.Add(Me.TextBox_n6)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(491, 184)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OID"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.Location = New System.Drawing.Point(285, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 17)
        Me.Label2.TabIndex = 79
        Me.Label2.Tag = ""
        Me.Label2.Text = "Seperator"
        '
        'TextBox_s1
        '
        Me.TextBox_s1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_s1.Location = New System.Drawing.Point(285, 43)
        Me.TextBox_s1.Name = "TextBox_s1"
        Me.TextBox_s1.Size = New System.Drawing.Size(162, 20)
        Me.TextBox_s1.TabIndex = 73
        '
        'TextBox_s2
        '
        Me.TextBox_s2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_s2.Location = New System.Drawing.Point(285, 64)
        Me.TextBox_s2.Name = "TextBox_s2"
        Me.TextBox_s2.Size = New System.Drawing.Size(162, 20)
        Me.TextBox_s2.TabIndex = 74
        '
        'TextBox_s3
        '
        Me.TextBox_s3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_s3.Location = New System.Drawing.Point(285, 85)
        Me.TextBox_s3.Name = "TextBox_s3"
        Me.TextBox_s3.Size = New System.Drawing.Size(162, 20)
        Me.TextBox_s3.TabIndex = 75
        '
        'TextBox_s4
        '
        Me.TextBox_s4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_s4.Location = New System.Drawing.Point(285, 106)
        Me.TextBox_s4.Name = "TextBox_s4"
        Me.TextBox_s4.Size = New System.Drawing.Size(162, 20)
        Me.TextBox_s4.TabIndex = 76
        '
        'TextBox_s5
        '
        Me.TextBox_s5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_s5.Location = New System.Drawing.Point(285, 127)
        Me.TextBox_s5.Name = "TextBox_s5"
        Me.TextBox_s5.Size = New System.Drawing.Size(162, 20)
        Me.TextBox_s5.TabIndex = 77
        '
        'TextBox_s6
        '
        Me.TextBox_s6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_s6.Location = New System.Drawing.Point(285, 148)
        Me.TextBox_s6.Name = "TextBox_s6"
        Me.TextBox_s6.Size = New System.Drawing.Size(162, 20)
        Me.TextBox_s6.TabIndex = 78
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.Location = New System.Drawing.Point(151, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 13)
        Me.Label6.TabIndex = 72
        Me.Label6.Tag = ""
        Me.Label6.Text = "(to send to equipment) "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label12.Location = New System.Drawing.Point(11, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 17)
        Me.Label12.TabIndex = 70
        Me.Label12.Text = "Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.Location = New System.Drawing.Point(118, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 17)
        Me.Label1.TabIndex = 71
        Me.Label1.Tag = ""
        Me.Label1.Text = "OID"
        '
        'TextBox_n1
        '
        Me.TextBox_n1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n1.Location = New System.Drawing.Point(14, 43)
        Me.TextBox_n1.Name = "TextBox_n1"
        Me.TextBox_n1.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n1.TabIndex = 35
        '
        'TextBox_r1
        '
        Me.TextBox_r1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_r1.Location = New System.Drawing.Point(122, 43)
        Me.TextBox_r1.Name = "TextBox_r1"
        Me.TextBox_r1.Size = New System.Drawing.Size(162, 20)
        Me.TextBox_r1.TabIndex = 36
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button6.Location = New System.Drawing.Point(451, 149)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(31, 20)
        Me.Button6.TabIndex = 54
        Me.Button6.Text = "Set"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox_n2
        '
        Me.TextBox_n2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n2.Location = New System.Drawing.Point(14, 64)
        Me.TextBox_n2.Name = "TextBox_n2"
        Me.TextBox_n2.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n2.TabIndex = 37
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button5.Location = New System.Drawing.Point(451, 127)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(31, 20)
        Me.Button5.TabIndex = 53
        Me.Button5.Text = "Set"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox_r2
        '
        Me.TextBox_r2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_r2.Location = New System.Drawing.Point(122, 64)
        Me.TextBox_r2.Name = "TextBox_r2"
        Me.TextBox_r2.Size = New System.Drawing.Size(162, 20)
        Me.TextBox_r2.TabIndex = 38
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button4.Location = New System.Drawing.Point(451, 106)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(31, 20)
        Me.Button4.TabIndex = 52
        Me.Button4.Text = "Set"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox_n3
        '
        Me.TextBox_n3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n3.Location = New System.Drawing.Point(14, 85)
        Me.TextBox_n3.Name = "TextBox_n3"
        Me.TextBox_n3.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n3.TabIndex = 39
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button3.Location = New System.Drawing.Point(451, 86)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(31, 20)
        Me.Button3.TabIndex = 51
        Me.Button3.Text = "Set"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox_r3
        '
        Me.TextBox_r3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_r3.Location = New System.Drawing.Point(122, 85)
        Me.TextBox_r3.Name = "TextBox_r3"
        Me.TextBox_r3.Size = New System.Drawing.Size(162, 20)
        Me.TextBox_r3.TabIndex = 40
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button2.Location = New System.Drawing.Point(451, 65)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(31, 20)
        Me.Button2.TabIndex = 50
        Me.Button2.Text = "Set"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox_n4
        '
        Me.TextBox_n4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n4.Location = New System.Drawing.Point(14, 106)
        Me.TextBox_n4.Name = "TextBox_n4"
        Me.TextBox_n4.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n4.TabIndex = 41
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button1.Location = New System.Drawing.Point(451, 43)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(31, 20)
        Me.Button1.TabIndex = 49
        Me.Button1.Text = "Set"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox_r4
        '
        Me.TextBox_r4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_r4.Location = New System.Drawing.Point(122, 106)
        Me.TextBox_r4.Name = "TextBox_r4"
        Me.TextBox_r4.Size = New System.Drawing.Size(162, 20)
        Me.TextBox_r4.TabIndex = 42
        '
        'TextBox_n5
        '
        Me.TextBox_n5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n5.Location = New System.Drawing.Point(14, 127)
        Me.TextBox_n5.Name = "TextBox_n5"
        Me.TextBox_n5.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n5.TabIndex = 43
        '
        'TextBox_r5
        '
        Me.TextBox_r5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_r5.Location = New System.Drawing.Point(122, 127)
        Me.TextBox_r5.Name = "TextBox_r5"
        Me.TextBox_r5.Size = New System.Drawing.Size(162, 20)
        Me.TextBox_r5.TabIndex = 44
        '
        'TextBox_r6
        '
        Me.TextBox_r6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_r6.Location = New System.Drawing.Point(122, 148)
        Me.TextBox_r6.Name = "TextBox_r6"
        Me.TextBox_r6.Size = New System.Drawing.Size(162, 20)
        Me.TextBox_r6.TabIndex = 46
        '
        'TextBox_n6
        '
        Me.TextBox_n6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n6.Location = New System.Drawing.Point(14, 148)
        Me.TextBox_n6.Name = "TextBox_n6"
        Me.TextBox_n6.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n6.TabIndex = 45
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label19.Location = New System.Drawing.Point(120, 47)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 20)
        Me.Label19.TabIndex = 58
        '
        'flaps_Dialog1_int_des
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(516, 254)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "flaps_Dialog1_int_des"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Interfaces description"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_n1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_r1 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox_n2 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox_r2 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox_n3 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox_r3 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox_n4 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox_r4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_n5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_r5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_r6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_n6 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_s1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_s2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_s3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_s4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_s5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_s6 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class

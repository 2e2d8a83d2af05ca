<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class flaps_Dialog_oid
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
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox_n1 = New System.Windows.Forms.TextBox
        Me.TextBox_o1_1 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.TextBox_n2 = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox_o1_2 = New System.Windows.Forms.TextBox
        Me.TextBox_n3 = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button_help = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.TextBox_o1_3 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox_n4 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox_o1_4 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox_n5 = New System.Windows.Forms.TextBox
        Me.TextBox_o1_5 = New System.Windows.Forms.TextBox
        Me.TextBox_n6 = New System.Windows.Forms.TextBox
        Me.TextBox_o1_6 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox_o2_1 = New System.Windows.Forms.TextBox
        Me.TextBox_o2_2 = New System.Windows.Forms.TextBox
        Me.TextBox_o2_3 = New System.Windows.Forms.TextBox
        Me.TextBox_o2_4 = New System.Windows.Forms.TextBox
        Me.TextBox_o2_5 = New System.Windows.Forms.TextBox
        Me.TextBox_o2_6 = New System.Windows.Forms.TextBox
        Me.TextBox_is1 = New System.Windows.Forms.TextBox
        Me.TextBox_is2 = New System.Windows.Forms.TextBox
        Me.TextBox_is3 = New System.Windows.Forms.TextBox
        Me.TextBox_is4 = New System.Windows.Forms.TextBox
        Me.TextBox_is5 = New System.Windows.Forms.TextBox
        Me.TextBox_is6 = New System.Windows.Forms.TextBox
        Me.TextBox_ms1 = New System.Windows.Forms.TextBox
        Me.TextBox_ms2 = New System.Windows.Forms.TextBox
        Me.TextBox_ms3 = New System.Windows.Forms.TextBox
        Me.TextBox_ms4 = New System.Windows.Forms.TextBox
        Me.TextBox_ms5 = New System.Windows.Forms.TextBox
        Me.TextBox_ms6 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox_o3_1 = New System.Windows.Forms.TextBox
        Me.TextBox_o3_2 = New System.Windows.Forms.TextBox
        Me.TextBox_o3_3 = New System.Windows.Forms.TextBox
        Me.TextBox_o3_4 = New System.Windows.Forms.TextBox
        Me.TextBox_o3_5 = New System.Windows.Forms.TextBox
        Me.TextBox_o3_6 = New System.Windows.Forms.TextBox
        Me.TextBox_vs1 = New System.Windows.Forms.TextBox
        Me.TextBox_vs6 = New System.Windows.Forms.TextBox
        Me.TextBox_vs2 = New System.Windows.Forms.TextBox
        Me.TextBox_vs5 = New System.Windows.Forms.TextBox
        Me.TextBox_vs3 = New System.Windows.Forms.TextBox
        Me.TextBox_vs4 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label12.Location = New System.Drawing.Point(46, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 17)
        Me.Label12.TabIndex = 47
        Me.Label12.Text = "Name"
        '
        'TextBox_n1
        '
        Me.TextBox_n1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n1.Location = New System.Drawing.Point(15, 72)
        Me.TextBox_n1.Name = "TextBox_n1"
        Me.TextBox_n1.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n1.TabIndex = 35
        '
        'TextBox_o1_1
        '
        Me.TextBox_o1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o1_1.Location = New System.Drawing.Point(4, 49)
        Me.TextBox_o1_1.Name = "TextBox_o1_1"
        Me.TextBox_o1_1.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o1_1.TabIndex = 36
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button6.Location = New System.Drawing.Point(783, 175)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(31, 20)
        Me.Button6.TabIndex = 54
        Me.Button6.Text = "Set"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox_n2
        '
        Me.TextBox_n2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n2.Location = New System.Drawing.Point(15, 93)
        Me.TextBox_n2.Name = "TextBox_n2"
        Me.TextBox_n2.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n2.TabIndex = 37
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button5.Location = New System.Drawing.Point(783, 153)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(31, 20)
        Me.Button5.TabIndex = 53
        Me.Button5.Text = "Set"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox_o1_2
        '
        Me.TextBox_o1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o1_2.Location = New System.Drawing.Point(4, 70)
        Me.TextBox_o1_2.Name = "TextBox_o1_2"
        Me.TextBox_o1_2.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o1_2.TabIndex = 38
        '
        'TextBox_n3
        '
        Me.TextBox_n3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n3.Location = New System.Drawing.Point(15, 114)
        Me.TextBox_n3.Name = "TextBox_n3"
        Me.TextBox_n3.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n3.TabIndex = 39
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button7, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_help, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(569, 253)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(277, 29)
        Me.TableLayoutPanel1.TabIndex = 58
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(219, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(54, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(151, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(62, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(83, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(62, 23)
        Me.Button7.TabIndex = 55
        Me.Button7.Text = "Apply"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button_help
        '
        Me.Button_help.Location = New System.Drawing.Point(3, 3)
        Me.Button_help.Name = "Button_help"
        Me.Button_help.Size = New System.Drawing.Size(74, 23)
        Me.Button_help.TabIndex = 56
        Me.Button_help.Text = "Help"
        Me.Button_help.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button4.Location = New System.Drawing.Point(783, 132)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(31, 20)
        Me.Button4.TabIndex = 52
        Me.Button4.Text = "Set"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button3.Location = New System.Drawing.Point(783, 112)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(31, 20)
        Me.Button3.TabIndex = 51
        Me.Button3.Text = "Set"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox_o1_3
        '
        Me.TextBox_o1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o1_3.Location = New System.Drawing.Point(4, 91)
        Me.TextBox_o1_3.Name = "TextBox_o1_3"
        Me.TextBox_o1_3.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o1_3.TabIndex = 40
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button2.Location = New System.Drawing.Point(783, 91)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(31, 20)
        Me.Button2.TabIndex = 50
        Me.Button2.Text = "Set"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox_n4
        '
        Me.TextBox_n4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n4.Location = New System.Drawing.Point(15, 135)
        Me.TextBox_n4.Name = "TextBox_n4"
        Me.TextBox_n4.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n4.TabIndex = 41
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button1.Location = New System.Drawing.Point(783, 69)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(31, 20)
        Me.Button1.TabIndex = 49
        Me.Button1.Text = "Set"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox_o1_4
        '
        Me.TextBox_o1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o1_4.Location = New System.Drawing.Point(4, 112)
        Me.TextBox_o1_4.Name = "TextBox_o1_4"
        Me.TextBox_o1_4.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o1_4.TabIndex = 42
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label19.Location = New System.Drawing.Point(132, 31)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 20)
        Me.Label19.TabIndex = 59
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 17)
        Me.Label1.TabIndex = 48
        Me.Label1.Tag = ""
        Me.Label1.Text = "OID"
        '
        'TextBox_n5
        '
        Me.TextBox_n5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n5.Location = New System.Drawing.Point(15, 156)
        Me.TextBox_n5.Name = "TextBox_n5"
        Me.TextBox_n5.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n5.TabIndex = 43
        '
        'TextBox_o1_5
        '
        Me.TextBox_o1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o1_5.Location = New System.Drawing.Point(4, 133)
        Me.TextBox_o1_5.Name = "TextBox_o1_5"
        Me.TextBox_o1_5.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o1_5.TabIndex = 44
        '
        'TextBox_n6
        '
        Me.TextBox_n6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_n6.Location = New System.Drawing.Point(15, 177)
        Me.TextBox_n6.Name = "TextBox_n6"
        Me.TextBox_n6.Size = New System.Drawing.Size(107, 20)
        Me.TextBox_n6.TabIndex = 45
        '
        'TextBox_o1_6
        '
        Me.TextBox_o1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o1_6.Location = New System.Drawing.Point(4, 154)
        Me.TextBox_o1_6.Name = "TextBox_o1_6"
        Me.TextBox_o1_6.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o1_6.TabIndex = 46
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TextBox_n1)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.TextBox_n2)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.TextBox_n3)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.TextBox_n4)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.TextBox_n5)
        Me.GroupBox1.Controls.Add(Me.TextBox_n6)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(833, 220)
        Me.GroupBox1.TabIndex = 60
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OID"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label14.Location = New System.Drawing.Point(29, 27)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 17)
        Me.Label14.TabIndex = 94
        Me.Label14.Tag = ""
        Me.Label14.Text = "OID"
        '
        'TextBox_o2_1
        '
        Me.TextBox_o2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o2_1.Location = New System.Drawing.Point(6, 49)
        Me.TextBox_o2_1.Name = "TextBox_o2_1"
        Me.TextBox_o2_1.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o2_1.TabIndex = 88
        '
        'TextBox_o2_2
        '
        Me.TextBox_o2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o2_2.Location = New System.Drawing.Point(6, 70)
        Me.TextBox_o2_2.Name = "TextBox_o2_2"
        Me.TextBox_o2_2.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o2_2.TabIndex = 89
        '
        'TextBox_o2_3
        '
        Me.TextBox_o2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o2_3.Location = New System.Drawing.Point(6, 91)
        Me.TextBox_o2_3.Name = "TextBox_o2_3"
        Me.TextBox_o2_3.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o2_3.TabIndex = 90
        '
        'TextBox_o2_4
        '
        Me.TextBox_o2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o2_4.Location = New System.Drawing.Point(6, 112)
        Me.TextBox_o2_4.Name = "TextBox_o2_4"
        Me.TextBox_o2_4.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o2_4.TabIndex = 91
        '
        'TextBox_o2_5
        '
        Me.TextBox_o2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o2_5.Location = New System.Drawing.Point(6, 133)
        Me.TextBox_o2_5.Name = "TextBox_o2_5"
        Me.TextBox_o2_5.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o2_5.TabIndex = 92
        '
        'TextBox_o2_6
        '
        Me.TextBox_o2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o2_6.Location = New System.Drawing.Point(6, 154)
        Me.TextBox_o2_6.Name = "TextBox_o2_6"
        Me.TextBox_o2_6.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o2_6.TabIndex = 93
        '
        'TextBox_is1
        '
        Me.TextBox_is1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_is1.Location = New System.Drawing.Point(99, 50)
        Me.TextBox_is1.Name = "TextBox_is1"
        Me.TextBox_is1.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_is1.TabIndex = 79
        '
        'TextBox_is2
        '
        Me.TextBox_is2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_is2.Location = New System.Drawing.Point(99, 71)
        Me.TextBox_is2.Name = "TextBox_is2"
        Me.TextBox_is2.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_is2.TabIndex = 80
        '
        'TextBox_is3
        '
        Me.TextBox_is3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_is3.Location = New System.Drawing.Point(99, 92)
        Me.TextBox_is3.Name = "TextBox_is3"
        Me.TextBox_is3.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_is3.TabIndex = 81
        '
        'TextBox_is4
        '
        Me.TextBox_is4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_is4.Location = New System.Drawing.Point(99, 113)
        Me.TextBox_is4.Name = "TextBox_is4"
        Me.TextBox_is4.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_is4.TabIndex = 82
        '
        'TextBox_is5
        '
        Me.TextBox_is5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_is5.Location = New System.Drawing.Point(99, 134)
        Me.TextBox_is5.Name = "TextBox_is5"
        Me.TextBox_is5.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_is5.TabIndex = 83
        '
        'TextBox_is6
        '
        Me.TextBox_is6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_is6.Location = New System.Drawing.Point(99, 155)
        Me.TextBox_is6.Name = "TextBox_is6"
        Me.TextBox_is6.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_is6.TabIndex = 84
        '
        'TextBox_ms1
        '
        Me.TextBox_ms1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_ms1.Location = New System.Drawing.Point(100, 49)
        Me.TextBox_ms1.Name = "TextBox_ms1"
        Me.TextBox_ms1.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_ms1.TabIndex = 72
        '
        'TextBox_ms2
        '
        Me.TextBox_ms2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_ms2.Location = New System.Drawing.Point(100, 70)
        Me.TextBox_ms2.Name = "TextBox_ms2"
        Me.TextBox_ms2.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_ms2.TabIndex = 73
        '
        'TextBox_ms3
        '
        Me.TextBox_ms3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_ms3.Location = New System.Drawing.Point(100, 91)
        Me.TextBox_ms3.Name = "TextBox_ms3"
        Me.TextBox_ms3.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_ms3.TabIndex = 74
        '
        'TextBox_ms4
        '
        Me.TextBox_ms4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_ms4.Location = New System.Drawing.Point(100, 112)
        Me.TextBox_ms4.Name = "TextBox_ms4"
        Me.TextBox_ms4.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_ms4.TabIndex = 75
        '
        'TextBox_ms5
        '
        Me.TextBox_ms5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_ms5.Location = New System.Drawing.Point(100, 133)
        Me.TextBox_ms5.Name = "TextBox_ms5"
        Me.TextBox_ms5.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_ms5.TabIndex = 76
        '
        'TextBox_ms6
        '
        Me.TextBox_ms6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_ms6.Location = New System.Drawing.Point(100, 154)
        Me.TextBox_ms6.Name = "TextBox_ms6"
        Me.TextBox_ms6.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_ms6.TabIndex = 77
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 248)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(429, 17)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "* at OID you need to choos  the OID that will show the mac address"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 269)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 17)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = " table of all the interfaces"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label7.Location = New System.Drawing.Point(114, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 17)
        Me.Label7.TabIndex = 98
        Me.Label7.Tag = ""
        Me.Label7.Text = "Separator"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.TextBox_is6)
        Me.GroupBox2.Controls.Add(Me.TextBox_is5)
        Me.GroupBox2.Controls.Add(Me.TextBox_is4)
        Me.GroupBox2.Controls.Add(Me.TextBox_o1_6)
        Me.GroupBox2.Controls.Add(Me.TextBox_is3)
        Me.GroupBox2.Controls.Add(Me.TextBox_o1_5)
        Me.GroupBox2.Controls.Add(Me.TextBox_o1_1)
        Me.GroupBox2.Controls.Add(Me.TextBox_o1_4)
        Me.GroupBox2.Controls.Add(Me.TextBox_is2)
        Me.GroupBox2.Controls.Add(Me.TextBox_o1_3)
        Me.GroupBox2.Controls.Add(Me.TextBox_o1_2)
        Me.GroupBox2.Controls.Add(Me.TextBox_is1)
        Me.GroupBox2.Location = New System.Drawing.Point(124, 22)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(215, 182)
        Me.GroupBox2.TabIndex = 99
        Me.GroupBox2.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label15.Location = New System.Drawing.Point(71, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 17)
        Me.Label15.TabIndex = 96
        Me.Label15.Tag = ""
        Me.Label15.Text = "Interfaces"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TextBox_o2_1)
        Me.GroupBox3.Controls.Add(Me.TextBox_o2_2)
        Me.GroupBox3.Controls.Add(Me.TextBox_o2_3)
        Me.GroupBox3.Controls.Add(Me.TextBox_o2_4)
        Me.GroupBox3.Controls.Add(Me.TextBox_o2_5)
        Me.GroupBox3.Controls.Add(Me.TextBox_o2_6)
        Me.GroupBox3.Controls.Add(Me.TextBox_ms1)
        Me.GroupBox3.Controls.Add(Me.TextBox_ms6)
        Me.GroupBox3.Controls.Add(Me.TextBox_ms2)
        Me.GroupBox3.Controls.Add(Me.TextBox_ms5)
        Me.GroupBox3.Controls.Add(Me.TextBox_ms3)
        Me.GroupBox3.Controls.Add(Me.TextBox_ms4)
        Me.GroupBox3.Location = New System.Drawing.Point(341, 22)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(217, 182)
        Me.GroupBox3.TabIndex = 100
        Me.GroupBox3.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label16.Location = New System.Drawing.Point(41, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 17)
        Me.Label16.TabIndex = 96
        Me.Label16.Tag = ""
        Me.Label16.Text = "MAC addresses"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.Location = New System.Drawing.Point(112, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 17)
        Me.Label5.TabIndex = 100
        Me.Label5.Tag = ""
        Me.Label5.Text = "Separator"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.TextBox_o3_1)
        Me.GroupBox4.Controls.Add(Me.TextBox_o3_2)
        Me.GroupBox4.Controls.Add(Me.TextBox_o3_3)
        Me.GroupBox4.Controls.Add(Me.TextBox_o3_4)
        Me.GroupBox4.Controls.Add(Me.TextBox_o3_5)
        Me.GroupBox4.Controls.Add(Me.TextBox_o3_6)
        Me.GroupBox4.Controls.Add(Me.TextBox_vs1)
        Me.GroupBox4.Controls.Add(Me.TextBox_vs6)
        Me.GroupBox4.Controls.Add(Me.TextBox_vs2)
        Me.GroupBox4.Controls.Add(Me.TextBox_vs5)
        Me.GroupBox4.Controls.Add(Me.TextBox_vs3)
        Me.GroupBox4.Controls.Add(Me.TextBox_vs4)
        Me.GroupBox4.Location = New System.Drawing.Point(564, 22)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(213, 182)
        Me.GroupBox4.TabIndex = 101
        Me.GroupBox4.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.Location = New System.Drawing.Point(109, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 17)
        Me.Label4.TabIndex = 100
        Me.Label4.Tag = ""
        Me.Label4.Text = "Separator"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.Location = New System.Drawing.Point(33, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 17)
        Me.Label6.TabIndex = 96
        Me.Label6.Tag = ""
        Me.Label6.Text = "VLAN"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label8.Location = New System.Drawing.Point(24, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 17)
        Me.Label8.TabIndex = 94
        Me.Label8.Tag = ""
        Me.Label8.Text = "OID"
        '
        'TextBox_o3_1
        '
        Me.TextBox_o3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o3_1.Location = New System.Drawing.Point(3, 48)
        Me.TextBox_o3_1.Name = "TextBox_o3_1"
        Me.TextBox_o3_1.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o3_1.TabIndex = 88
        '
        'TextBox_o3_2
        '
        Me.TextBox_o3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o3_2.Location = New System.Drawing.Point(3, 69)
        Me.TextBox_o3_2.Name = "TextBox_o3_2"
        Me.TextBox_o3_2.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o3_2.TabIndex = 89
        '
        'TextBox_o3_3
        '
        Me.TextBox_o3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o3_3.Location = New System.Drawing.Point(3, 90)
        Me.TextBox_o3_3.Name = "TextBox_o3_3"
        Me.TextBox_o3_3.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o3_3.TabIndex = 90
        '
        'TextBox_o3_4
        '
        Me.TextBox_o3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o3_4.Location = New System.Drawing.Point(3, 111)
        Me.TextBox_o3_4.Name = "TextBox_o3_4"
        Me.TextBox_o3_4.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o3_4.TabIndex = 91
        '
        'TextBox_o3_5
        '
        Me.TextBox_o3_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o3_5.Location = New System.Drawing.Point(3, 132)
        Me.TextBox_o3_5.Name = "TextBox_o3_5"
        Me.TextBox_o3_5.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o3_5.TabIndex = 92
        '
        'TextBox_o3_6
        '
        Me.TextBox_o3_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_o3_6.Location = New System.Drawing.Point(3, 153)
        Me.TextBox_o3_6.Name = "TextBox_o3_6"
        Me.TextBox_o3_6.Size = New System.Drawing.Size(94, 20)
        Me.TextBox_o3_6.TabIndex = 93
        '
        'TextBox_vs1
        '
        Me.TextBox_vs1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_vs1.Location = New System.Drawing.Point(97, 48)
        Me.TextBox_vs1.Name = "TextBox_vs1"
        Me.TextBox_vs1.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_vs1.TabIndex = 72
        '
        'TextBox_vs6
        '
        Me.TextBox_vs6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_vs6.Location = New System.Drawing.Point(97, 153)
        Me.TextBox_vs6.Name = "TextBox_vs6"
        Me.TextBox_vs6.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_vs6.TabIndex = 77
        '
        'TextBox_vs2
        '
        Me.TextBox_vs2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_vs2.Location = New System.Drawing.Point(97, 69)
        Me.TextBox_vs2.Name = "TextBox_vs2"
        Me.TextBox_vs2.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_vs2.TabIndex = 73
        '
        'TextBox_vs5
        '
        Me.TextBox_vs5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_vs5.Location = New System.Drawing.Point(97, 132)
        Me.TextBox_vs5.Name = "TextBox_vs5"
        Me.TextBox_vs5.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_vs5.TabIndex = 76
        '
        'TextBox_vs3
        '
        Me.TextBox_vs3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_vs3.Location = New System.Drawing.Point(97, 90)
        Me.TextBox_vs3.Name = "TextBox_vs3"
        Me.TextBox_vs3.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_vs3.TabIndex = 74
        '
        'TextBox_vs4
        '
        Me.TextBox_vs4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_vs4.Location = New System.Drawing.Point(97, 111)
        Me.TextBox_vs4.Name = "TextBox_vs4"
        Me.TextBox_vs4.Size = New System.Drawing.Size(112, 20)
        Me.TextBox_vs4.TabIndex = 75
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(85, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(131, 17)
        Me.Label9.TabIndex = 62
        Me.Label9.Text = "(Not supported yet)"
        '
        'flaps_Dialog_oid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(858, 294)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "flaps_Dialog_oid"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "OID"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox_n1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_o1_1 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox_n2 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox_o1_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_n3 As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox_o1_3 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox_n4 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox_o1_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_n5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_o1_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_n6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_o1_6 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_help As System.Windows.Forms.Button
    Friend WithEvents TextBox_ms1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ms2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ms3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ms4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ms5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ms6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_is1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_is2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_is3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_is4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_is5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_is6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_o2_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_o2_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_o2_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_o2_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_o2_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_o2_6 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_o3_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_o3_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_o3_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_o3_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_o3_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_o3_6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_vs1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_vs6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_vs2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_vs5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_vs3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_vs4 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class

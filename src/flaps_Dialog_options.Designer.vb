<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class flaps_Dialog_options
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
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage_connection = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox_connection_method = New System.Windows.Forms.GroupBox
        Me.RadioButton_snmp = New System.Windows.Forms.RadioButton
        Me.RadioButton_raw = New System.Windows.Forms.RadioButton
        Me.RadioButton_rlogin = New System.Windows.Forms.RadioButton
        Me.RadioButton_ssh = New System.Windows.Forms.RadioButton
        Me.RadioButton_telnet = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox_conn_community = New System.Windows.Forms.TextBox
        Me.TextBox_conn_enable_pass = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox_conn_user = New System.Windows.Forms.TextBox
        Me.TextBox_conn_pass = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.CheckBox_show_connection_command = New System.Windows.Forms.CheckBox
        Me.TabPage_settings = New System.Windows.Forms.TabPage
        Me.GroupBox_snmp_patterns = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox_oid_int_des = New System.Windows.Forms.TextBox
        Me.Button_regex_int_des = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox_oid_reg = New System.Windows.Forms.TextBox
        Me.Button_regex_oid = New System.Windows.Forms.Button
        Me.GroupBox_cli_patterns = New System.Windows.Forms.GroupBox
        Me.TextBox_mac_reg = New System.Windows.Forms.TextBox
        Me.TextBox_int_reg = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button_regex_mac = New System.Windows.Forms.Button
        Me.Button_regex_int = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage_script = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TabPage_Interfaces = New System.Windows.Forms.TabPage
        Me.ListBox_int_name_to_parse = New System.Windows.Forms.ListBox
        Me.TextBox_int_name_to_parse = New System.Windows.Forms.TextBox
        Me.Button_int_name_to_parse_add = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button_int_name_to_parse_remove = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_connection.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox_connection_method.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage_settings.SuspendLayout()
        Me.GroupBox_snmp_patterns.SuspendLayout()
        Me.GroupBox_cli_patterns.SuspendLayout()
        Me.TabPage_script.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage_Interfaces.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(163, 307)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage_connection)
        Me.TabControl1.Controls.Add(Me.TabPage_settings)
        Me.TabControl1.Controls.Add(Me.TabPage_script)
        Me.TabControl1.Controls.Add(Me.TabPage_Interfaces)
        Me.TabControl1.Location = New System.Drawing.Point(2, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(320, 299)
        Me.TabControl1.TabIndex = 41
        '
        'TabPage_connection
        '
        Me.TabPage_connection.Controls.Add(Me.Panel1)
        Me.TabPage_connection.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_connection.Name = "TabPage_connection"
        Me.TabPage_connection.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_connection.Size = New System.Drawing.Size(312, 273)
        Me.TabPage_connection.TabIndex = 1
        Me.TabPage_connection.Text = "Connection"
        Me.TabPage_connection.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox_connection_method)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.CheckBox_show_connection_command)
        Me.Panel1.Location = New System.Drawing.Point(3, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(309, 229)
        Me.Panel1.TabIndex = 41
        '
        'GroupBox_connection_method
        '
        Me.GroupBox_connection_method.Controls.Add(Me.RadioButton_snmp)
        Me.GroupBox_connection_method.Controls.Add(Me.RadioButton_raw)
        Me.GroupBox_connection_method.Controls.Add(Me.RadioButton_rlogin)
        Me.GroupBox_connection_method.Controls.Add(Me.RadioButton_ssh)
        Me.GroupBox_connection_method.Controls.Add(Me.RadioButton_telnet)
        Me.GroupBox_connection_method.Location = New System.Drawing.Point(27, 11)
        Me.GroupBox_connection_method.Name = "GroupBox_connection_method"
        Me.GroupBox_connection_method.Size = New System.Drawing.Size(247, 63)
        Me.GroupBox_connection_method.TabIndex = 8
        Me.GroupBox_connection_method.TabStop = False
        Me.GroupBox_connection_method.Text = "Connection method"
        '
        'RadioButton_snmp
        '
        Me.RadioButton_snmp.AutoSize = True
        Me.RadioButton_snmp.Checked = True
        Me.RadioButton_snmp.Location = New System.Drawing.Point(13, 19)
        Me.RadioButton_snmp.Name = "RadioButton_snmp"
        Me.RadioButton_snmp.Size = New System.Drawing.Size(56, 17)
        Me.RadioButton_snmp.TabIndex = 4
        Me.RadioButton_snmp.TabStop = True
        Me.RadioButton_snmp.Tag = ""
        Me.RadioButton_snmp.Text = "SNMP"
        Me.RadioButton_snmp.UseVisualStyleBackColor = True
        '
        'RadioButton_raw
        '
        Me.RadioButton_raw.AutoSize = True
        Me.RadioButton_raw.Location = New System.Drawing.Point(180, 39)
        Me.RadioButton_raw.Name = "RadioButton_raw"
        Me.RadioButton_raw.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton_raw.TabIndex = 3
        Me.RadioButton_raw.Tag = ""
        Me.RadioButton_raw.Text = "Raw"
        Me.RadioButton_raw.UseVisualStyleBackColor = True
        '
        'RadioButton_rlogin
        '
        Me.RadioButton_rlogin.AutoSize = True
        Me.RadioButton_rlogin.Location = New System.Drawing.Point(179, 17)
        Me.RadioButton_rlogin.Name = "RadioButton_rlogin"
        Me.RadioButton_rlogin.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton_rlogin.TabIndex = 2
        Me.RadioButton_rlogin.Tag = ""
        Me.RadioButton_rlogin.Text = "Rlogin"
        Me.RadioButton_rlogin.UseVisualStyleBackColor = True
        '
        'RadioButton_ssh
        '
        Me.RadioButton_ssh.AutoSize = True
        Me.RadioButton_ssh.Location = New System.Drawing.Point(99, 40)
        Me.RadioButton_ssh.Name = "RadioButton_ssh"
        Me.RadioButton_ssh.Size = New System.Drawing.Size(59, 17)
        Me.RadioButton_ssh.TabIndex = 1
        Me.RadioButton_ssh.Tag = ""
        Me.RadioButton_ssh.Text = "SSHv2"
        Me.RadioButton_ssh.UseVisualStyleBackColor = True
        '
        'RadioButton_telnet
        '
        Me.RadioButton_telnet.AutoSize = True
        Me.RadioButton_telnet.Location = New System.Drawing.Point(99, 19)
        Me.RadioButton_telnet.Name = "RadioButton_telnet"
        Me.RadioButton_telnet.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton_telnet.TabIndex = 0
        Me.RadioButton_telnet.Tag = ""
        Me.RadioButton_telnet.Text = "Telnet"
        Me.RadioButton_telnet.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.TextBox_conn_community)
        Me.GroupBox3.Controls.Add(Me.TextBox_conn_enable_pass)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.TextBox_conn_user)
        Me.GroupBox3.Controls.Add(Me.TextBox_conn_pass)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Location = New System.Drawing.Point(27, 80)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(247, 114)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Login"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label23.Location = New System.Drawing.Point(10, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(118, 17)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "SNMP community"
        '
        'TextBox_conn_community
        '
        Me.TextBox_conn_community.Location = New System.Drawing.Point(131, 19)
        Me.TextBox_conn_community.Name = "TextBox_conn_community"
        Me.TextBox_conn_community.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_conn_community.Size = New System.Drawing.Size(95, 20)
        Me.TextBox_conn_community.TabIndex = 21
        Me.TextBox_conn_community.Text = "public"
        '
        'TextBox_conn_enable_pass
        '
        Me.TextBox_conn_enable_pass.Enabled = False
        Me.TextBox_conn_enable_pass.Location = New System.Drawing.Point(131, 86)
        Me.TextBox_conn_enable_pass.Name = "TextBox_conn_enable_pass"
        Me.TextBox_conn_enable_pass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_conn_enable_pass.Size = New System.Drawing.Size(95, 20)
        Me.TextBox_conn_enable_pass.TabIndex = 19
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 17)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Enable pass"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 17)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "UserName"
        '
        'TextBox_conn_user
        '
        Me.TextBox_conn_user.Enabled = False
        Me.TextBox_conn_user.Location = New System.Drawing.Point(131, 43)
        Me.TextBox_conn_user.Name = "TextBox_conn_user"
        Me.TextBox_conn_user.Size = New System.Drawing.Size(95, 20)
        Me.TextBox_conn_user.TabIndex = 15
        '
        'TextBox_conn_pass
        '
        Me.TextBox_conn_pass.Enabled = False
        Me.TextBox_conn_pass.Location = New System.Drawing.Point(131, 65)
        Me.TextBox_conn_pass.Name = "TextBox_conn_pass"
        Me.TextBox_conn_pass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_conn_pass.Size = New System.Drawing.Size(95, 20)
        Me.TextBox_conn_pass.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 17)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Password"
        '
        'CheckBox_show_connection_command
        '
        Me.CheckBox_show_connection_command.AutoSize = True
        Me.CheckBox_show_connection_command.Location = New System.Drawing.Point(7, 199)
        Me.CheckBox_show_connection_command.Name = "CheckBox_show_connection_command"
        Me.CheckBox_show_connection_command.Size = New System.Drawing.Size(303, 17)
        Me.CheckBox_show_connection_command.TabIndex = 39
        Me.CheckBox_show_connection_command.Text = "Show connection command at connection output windows"
        Me.CheckBox_show_connection_command.UseVisualStyleBackColor = True
        Me.CheckBox_show_connection_command.Visible = False
        '
        'TabPage_settings
        '
        Me.TabPage_settings.Controls.Add(Me.GroupBox_snmp_patterns)
        Me.TabPage_settings.Controls.Add(Me.GroupBox_cli_patterns)
        Me.TabPage_settings.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_settings.Name = "TabPage_settings"
        Me.TabPage_settings.Size = New System.Drawing.Size(312, 273)
        Me.TabPage_settings.TabIndex = 2
        Me.TabPage_settings.Text = "Settings"
        Me.TabPage_settings.UseVisualStyleBackColor = True
        '
        'GroupBox_snmp_patterns
        '
        Me.GroupBox_snmp_patterns.Controls.Add(Me.Label24)
        Me.GroupBox_snmp_patterns.Controls.Add(Me.TextBox_oid_int_des)
        Me.GroupBox_snmp_patterns.Controls.Add(Me.Button_regex_int_des)
        Me.GroupBox_snmp_patterns.Controls.Add(Me.Label13)
        Me.GroupBox_snmp_patterns.Controls.Add(Me.TextBox_oid_reg)
        Me.GroupBox_snmp_patterns.Controls.Add(Me.Button_regex_oid)
        Me.GroupBox_snmp_patterns.Location = New System.Drawing.Point(17, 37)
        Me.GroupBox_snmp_patterns.Name = "GroupBox_snmp_patterns"
        Me.GroupBox_snmp_patterns.Size = New System.Drawing.Size(258, 74)
        Me.GroupBox_snmp_patterns.TabIndex = 46
        Me.GroupBox_snmp_patterns.TabStop = False
        Me.GroupBox_snmp_patterns.Text = "SNMP patterns"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label24.Location = New System.Drawing.Point(5, 50)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(116, 17)
        Me.Label24.TabIndex = 50
        Me.Label24.Text = "Interfaces names"
        '
        'TextBox_oid_int_des
        '
        Me.TextBox_oid_int_des.Location = New System.Drawing.Point(124, 47)
        Me.TextBox_oid_int_des.Name = "TextBox_oid_int_des"
        Me.TextBox_oid_int_des.Size = New System.Drawing.Size(83, 20)
        Me.TextBox_oid_int_des.TabIndex = 51
        Me.TextBox_oid_int_des.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_regex_int_des
        '
        Me.Button_regex_int_des.Location = New System.Drawing.Point(210, 45)
        Me.Button_regex_int_des.Name = "Button_regex_int_des"
        Me.Button_regex_int_des.Size = New System.Drawing.Size(42, 22)
        Me.Button_regex_int_des.TabIndex = 49
        Me.Button_regex_int_des.Text = "Edit"
        Me.Button_regex_int_des.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 17)
        Me.Label13.TabIndex = 47
        Me.Label13.Text = "MAC OID set"
        '
        'TextBox_oid_reg
        '
        Me.TextBox_oid_reg.Location = New System.Drawing.Point(124, 21)
        Me.TextBox_oid_reg.Name = "TextBox_oid_reg"
        Me.TextBox_oid_reg.Size = New System.Drawing.Size(83, 20)
        Me.TextBox_oid_reg.TabIndex = 48
        Me.TextBox_oid_reg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_regex_oid
        '
        Me.Button_regex_oid.Location = New System.Drawing.Point(210, 19)
        Me.Button_regex_oid.Name = "Button_regex_oid"
        Me.Button_regex_oid.Size = New System.Drawing.Size(42, 22)
        Me.Button_regex_oid.TabIndex = 46
        Me.Button_regex_oid.Text = "Edit"
        Me.Button_regex_oid.UseVisualStyleBackColor = True
        '
        'GroupBox_cli_patterns
        '
        Me.GroupBox_cli_patterns.Controls.Add(Me.TextBox_mac_reg)
        Me.GroupBox_cli_patterns.Controls.Add(Me.TextBox_int_reg)
        Me.GroupBox_cli_patterns.Controls.Add(Me.Label5)
        Me.GroupBox_cli_patterns.Controls.Add(Me.Button_regex_mac)
        Me.GroupBox_cli_patterns.Controls.Add(Me.Button_regex_int)
        Me.GroupBox_cli_patterns.Controls.Add(Me.Label10)
        Me.GroupBox_cli_patterns.Location = New System.Drawing.Point(19, 124)
        Me.GroupBox_cli_patterns.Name = "GroupBox_cli_patterns"
        Me.GroupBox_cli_patterns.Size = New System.Drawing.Size(258, 80)
        Me.GroupBox_cli_patterns.TabIndex = 9
        Me.GroupBox_cli_patterns.TabStop = False
        Me.GroupBox_cli_patterns.Text = "Telnet/SSH output Patterns"
        '
        'TextBox_mac_reg
        '
        Me.TextBox_mac_reg.Location = New System.Drawing.Point(90, 47)
        Me.TextBox_mac_reg.Name = "TextBox_mac_reg"
        Me.TextBox_mac_reg.Size = New System.Drawing.Size(114, 20)
        Me.TextBox_mac_reg.TabIndex = 45
        Me.TextBox_mac_reg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_int_reg
        '
        Me.TextBox_int_reg.Location = New System.Drawing.Point(90, 22)
        Me.TextBox_int_reg.Name = "TextBox_int_reg"
        Me.TextBox_int_reg.Size = New System.Drawing.Size(114, 20)
        Me.TextBox_int_reg.TabIndex = 40
        Me.TextBox_int_reg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 17)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "Interface"
        '
        'Button_regex_mac
        '
        Me.Button_regex_mac.Location = New System.Drawing.Point(207, 44)
        Me.Button_regex_mac.Name = "Button_regex_mac"
        Me.Button_regex_mac.Size = New System.Drawing.Size(42, 22)
        Me.Button_regex_mac.TabIndex = 41
        Me.Button_regex_mac.Text = "Edit"
        Me.Button_regex_mac.UseVisualStyleBackColor = True
        '
        'Button_regex_int
        '
        Me.Button_regex_int.Location = New System.Drawing.Point(207, 19)
        Me.Button_regex_int.Name = "Button_regex_int"
        Me.Button_regex_int.Size = New System.Drawing.Size(42, 22)
        Me.Button_regex_int.TabIndex = 42
        Me.Button_regex_int.Text = "Edit"
        Me.Button_regex_int.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label10.Location = New System.Drawing.Point(0, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 17)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "Mac address"
        '
        'TabPage_script
        '
        Me.TabPage_script.Controls.Add(Me.GroupBox4)
        Me.TabPage_script.Controls.Add(Me.Label9)
        Me.TabPage_script.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_script.Name = "TabPage_script"
        Me.TabPage_script.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_script.Size = New System.Drawing.Size(312, 273)
        Me.TabPage_script.TabIndex = 3
        Me.TabPage_script.Text = "Script"
        Me.TabPage_script.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RichTextBox2)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 26)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(296, 216)
        Me.GroupBox4.TabIndex = 47
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Telnet/SSH script"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Enabled = False
        Me.RichTextBox2.Location = New System.Drawing.Point(8, 27)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(279, 168)
        Me.RichTextBox2.TabIndex = 19
        Me.RichTextBox2.Text = "show arp"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 39)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 17)
        Me.Label9.TabIndex = 20
        '
        'TabPage_Interfaces
        '
        Me.TabPage_Interfaces.Controls.Add(Me.GroupBox1)
        Me.TabPage_Interfaces.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Interfaces.Name = "TabPage_Interfaces"
        Me.TabPage_Interfaces.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Interfaces.Size = New System.Drawing.Size(312, 273)
        Me.TabPage_Interfaces.TabIndex = 4
        Me.TabPage_Interfaces.Text = "Interfaces"
        Me.TabPage_Interfaces.UseVisualStyleBackColor = True
        '
        'ListBox_int_name_to_parse
        '
        Me.ListBox_int_name_to_parse.FormattingEnabled = True
        Me.ListBox_int_name_to_parse.Location = New System.Drawing.Point(12, 66)
        Me.ListBox_int_name_to_parse.Name = "ListBox_int_name_to_parse"
        Me.ListBox_int_name_to_parse.Size = New System.Drawing.Size(266, 147)
        Me.ListBox_int_name_to_parse.TabIndex = 0
        '
        'TextBox_int_name_to_parse
        '
        Me.TextBox_int_name_to_parse.Location = New System.Drawing.Point(12, 40)
        Me.TextBox_int_name_to_parse.Name = "TextBox_int_name_to_parse"
        Me.TextBox_int_name_to_parse.Size = New System.Drawing.Size(199, 20)
        Me.TextBox_int_name_to_parse.TabIndex = 51
        '
        'Button_int_name_to_parse_add
        '
        Me.Button_int_name_to_parse_add.Location = New System.Drawing.Point(217, 38)
        Me.Button_int_name_to_parse_add.Name = "Button_int_name_to_parse_add"
        Me.Button_int_name_to_parse_add.Size = New System.Drawing.Size(61, 22)
        Me.Button_int_name_to_parse_add.TabIndex = 49
        Me.Button_int_name_to_parse_add.Text = "Add"
        Me.Button_int_name_to_parse_add.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Enabled = False
        Me.RichTextBox1.Location = New System.Drawing.Point(8, 27)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(279, 168)
        Me.RichTextBox1.TabIndex = 19
        Me.RichTextBox1.Text = "show arp"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button_int_name_to_parse_remove)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox_int_name_to_parse)
        Me.GroupBox1.Controls.Add(Me.ListBox_int_name_to_parse)
        Me.GroupBox1.Controls.Add(Me.Button_int_name_to_parse_add)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 245)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Interfaces names parser"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(242, 13)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Strings that will be removed from interfaces names"
        '
        'Button_int_name_to_parse_remove
        '
        Me.Button_int_name_to_parse_remove.Location = New System.Drawing.Point(217, 217)
        Me.Button_int_name_to_parse_remove.Name = "Button_int_name_to_parse_remove"
        Me.Button_int_name_to_parse_remove.Size = New System.Drawing.Size(61, 22)
        Me.Button_int_name_to_parse_remove.TabIndex = 53
        Me.Button_int_name_to_parse_remove.Text = "Remove"
        Me.Button_int_name_to_parse_remove.UseVisualStyleBackColor = True
        '
        'flaps_Dialog_options
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(321, 348)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "flaps_Dialog_options"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "flaps_Dialog_options"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_connection.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox_connection_method.ResumeLayout(False)
        Me.GroupBox_connection_method.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage_settings.ResumeLayout(False)
        Me.GroupBox_snmp_patterns.ResumeLayout(False)
        Me.GroupBox_snmp_patterns.PerformLayout()
        Me.GroupBox_cli_patterns.ResumeLayout(False)
        Me.GroupBox_cli_patterns.PerformLayout()
        Me.TabPage_script.ResumeLayout(False)
        Me.TabPage_script.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPage_Interfaces.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_connection As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox_connection_method As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_snmp As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_raw As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_rlogin As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ssh As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_telnet As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox_conn_community As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_conn_enable_pass As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_conn_user As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_conn_pass As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_show_connection_command As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage_settings As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_snmp_patterns As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox_oid_int_des As System.Windows.Forms.TextBox
    Friend WithEvents Button_regex_int_des As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox_oid_reg As System.Windows.Forms.TextBox
    Friend WithEvents Button_regex_oid As System.Windows.Forms.Button
    Friend WithEvents GroupBox_cli_patterns As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_mac_reg As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_int_reg As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button_regex_mac As System.Windows.Forms.Button
    Friend WithEvents Button_regex_int As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabPage_script As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabPage_Interfaces As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_int_name_to_parse As System.Windows.Forms.TextBox
    Friend WithEvents ListBox_int_name_to_parse As System.Windows.Forms.ListBox
    Friend WithEvents Button_int_name_to_parse_add As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_int_name_to_parse_remove As System.Windows.Forms.Button

End Class

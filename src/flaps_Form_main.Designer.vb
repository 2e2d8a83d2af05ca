<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class flaps_Form_main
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
        Me.components = New System.ComponentModel.Container
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button_test = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox_conn_ip = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox_mac_flaps = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox_mac_disappears = New System.Windows.Forms.TextBox
        Me.TextBox_connection_status = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox_int_des_status = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox_arp_status = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBox_mac_min_addresses = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox_mac_max_addresses = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox_mac_current_addresses = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox_connection_timeout_count = New System.Windows.Forms.TextBox
        Me.TextBox_connection_ok_count = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox_mac_new = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button_start = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox_time_bp = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_exit = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_clear_counters = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_clear_text = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_log = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_load_int_names = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_options = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_debug_mode = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_info = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_about = New System.Windows.Forms.ToolStripMenuItem
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.RichTextBox_status = New System.Windows.Forms.RichTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 19)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(725, 192)
        Me.RichTextBox1.TabIndex = 5
        Me.RichTextBox1.Text = ""
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Button_test
        '
        Me.Button_test.Location = New System.Drawing.Point(228, 21)
        Me.Button_test.Name = "Button_test"
        Me.Button_test.Size = New System.Drawing.Size(80, 22)
        Me.Button_test.TabIndex = 13
        Me.Button_test.Text = "Test"
        Me.Button_test.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 17)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "IP address"
        '
        'TextBox_conn_ip
        '
        Me.TextBox_conn_ip.Location = New System.Drawing.Point(109, 23)
        Me.TextBox_conn_ip.Name = "TextBox_conn_ip"
        Me.TextBox_conn_ip.Size = New System.Drawing.Size(86, 20)
        Me.TextBox_conn_ip.TabIndex = 13
        Me.TextBox_conn_ip.Text = "10.0.0.1"
        Me.TextBox_conn_ip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 17)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Flaps:"
        '
        'TextBox_mac_flaps
        '
        Me.TextBox_mac_flaps.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TextBox_mac_flaps.Location = New System.Drawing.Point(103, 14)
        Me.TextBox_mac_flaps.Name = "TextBox_mac_flaps"
        Me.TextBox_mac_flaps.ReadOnly = True
        Me.TextBox_mac_flaps.Size = New System.Drawing.Size(54, 20)
        Me.TextBox_mac_flaps.TabIndex = 23
        Me.TextBox_mac_flaps.Text = "0"
        Me.TextBox_mac_flaps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 41)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 17)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "disappears:"
        '
        'TextBox_mac_disappears
        '
        Me.TextBox_mac_disappears.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TextBox_mac_disappears.Location = New System.Drawing.Point(103, 38)
        Me.TextBox_mac_disappears.Name = "TextBox_mac_disappears"
        Me.TextBox_mac_disappears.ReadOnly = True
        Me.TextBox_mac_disappears.Size = New System.Drawing.Size(54, 20)
        Me.TextBox_mac_disappears.TabIndex = 25
        Me.TextBox_mac_disappears.Text = "0"
        Me.TextBox_mac_disappears.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_connection_status
        '
        Me.TextBox_connection_status.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TextBox_connection_status.Location = New System.Drawing.Point(72, 13)
        Me.TextBox_connection_status.Name = "TextBox_connection_status"
        Me.TextBox_connection_status.ReadOnly = True
        Me.TextBox_connection_status.Size = New System.Drawing.Size(227, 20)
        Me.TextBox_connection_status.TabIndex = 29
        Me.TextBox_connection_status.Text = "Ready"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label14.Location = New System.Drawing.Point(2, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 17)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Status:"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Controls.Add(Me.TextBox_int_des_status)
        Me.Panel4.Controls.Add(Me.Label25)
        Me.Panel4.Controls.Add(Me.TextBox_arp_status)
        Me.Panel4.Controls.Add(Me.GroupBox5)
        Me.Panel4.Controls.Add(Me.GroupBox2)
        Me.Panel4.Controls.Add(Me.GroupBox1)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Location = New System.Drawing.Point(12, 126)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(737, 126)
        Me.Panel4.TabIndex = 39
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label26.Location = New System.Drawing.Point(145, 92)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(73, 17)
        Me.Label26.TabIndex = 34
        Me.Label26.Text = "Int names:"
        '
        'TextBox_int_des_status
        '
        Me.TextBox_int_des_status.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TextBox_int_des_status.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_int_des_status.ForeColor = System.Drawing.Color.Red
        Me.TextBox_int_des_status.Location = New System.Drawing.Point(250, 92)
        Me.TextBox_int_des_status.Name = "TextBox_int_des_status"
        Me.TextBox_int_des_status.ReadOnly = True
        Me.TextBox_int_des_status.Size = New System.Drawing.Size(55, 20)
        Me.TextBox_int_des_status.TabIndex = 33
        Me.TextBox_int_des_status.Text = "0"
        Me.TextBox_int_des_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label25.Location = New System.Drawing.Point(9, 93)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(47, 17)
        Me.Label25.TabIndex = 31
        Me.Label25.Text = "ARPs:"
        '
        'TextBox_arp_status
        '
        Me.TextBox_arp_status.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TextBox_arp_status.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox_arp_status.ForeColor = System.Drawing.Color.Red
        Me.TextBox_arp_status.Location = New System.Drawing.Point(77, 93)
        Me.TextBox_arp_status.Name = "TextBox_arp_status"
        Me.TextBox_arp_status.ReadOnly = True
        Me.TextBox_arp_status.Size = New System.Drawing.Size(55, 20)
        Me.TextBox_arp_status.TabIndex = 31
        Me.TextBox_arp_status.Text = "0"
        Me.TextBox_arp_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox_mac_min_addresses)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.TextBox_mac_max_addresses)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.TextBox_mac_current_addresses)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Location = New System.Drawing.Point(507, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(213, 93)
        Me.GroupBox5.TabIndex = 32
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "MAC info"
        '
        'TextBox_mac_min_addresses
        '
        Me.TextBox_mac_min_addresses.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TextBox_mac_min_addresses.Location = New System.Drawing.Point(129, 43)
        Me.TextBox_mac_min_addresses.Name = "TextBox_mac_min_addresses"
        Me.TextBox_mac_min_addresses.ReadOnly = True
        Me.TextBox_mac_min_addresses.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_mac_min_addresses.TabIndex = 37
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label22.Location = New System.Drawing.Point(2, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 17)
        Me.Label22.TabIndex = 38
        Me.Label22.Text = "Min addresses:"
        '
        'TextBox_mac_max_addresses
        '
        Me.TextBox_mac_max_addresses.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TextBox_mac_max_addresses.Location = New System.Drawing.Point(129, 67)
        Me.TextBox_mac_max_addresses.Name = "TextBox_mac_max_addresses"
        Me.TextBox_mac_max_addresses.ReadOnly = True
        Me.TextBox_mac_max_addresses.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_mac_max_addresses.TabIndex = 35
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label21.Location = New System.Drawing.Point(2, 68)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(107, 17)
        Me.Label21.TabIndex = 36
        Me.Label21.Text = "Max addresses:"
        '
        'TextBox_mac_current_addresses
        '
        Me.TextBox_mac_current_addresses.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TextBox_mac_current_addresses.Location = New System.Drawing.Point(129, 19)
        Me.TextBox_mac_current_addresses.Name = "TextBox_mac_current_addresses"
        Me.TextBox_mac_current_addresses.ReadOnly = True
        Me.TextBox_mac_current_addresses.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_mac_current_addresses.TabIndex = 33
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label20.Location = New System.Drawing.Point(2, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(129, 17)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "Current addresses:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.TextBox_connection_timeout_count)
        Me.GroupBox2.Controls.Add(Me.TextBox_connection_ok_count)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.TextBox_connection_status)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(302, 68)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Connection"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label17.Location = New System.Drawing.Point(1, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(71, 17)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "OK count:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label18.Location = New System.Drawing.Point(139, 38)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(102, 17)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Timeout count:"
        '
        'TextBox_connection_timeout_count
        '
        Me.TextBox_connection_timeout_count.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TextBox_connection_timeout_count.Location = New System.Drawing.Point(245, 37)
        Me.TextBox_connection_timeout_count.Name = "TextBox_connection_timeout_count"
        Me.TextBox_connection_timeout_count.ReadOnly = True
        Me.TextBox_connection_timeout_count.Size = New System.Drawing.Size(54, 20)
        Me.TextBox_connection_timeout_count.TabIndex = 25
        Me.TextBox_connection_timeout_count.Text = "0"
        Me.TextBox_connection_timeout_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_connection_ok_count
        '
        Me.TextBox_connection_ok_count.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TextBox_connection_ok_count.Location = New System.Drawing.Point(72, 37)
        Me.TextBox_connection_ok_count.Name = "TextBox_connection_ok_count"
        Me.TextBox_connection_ok_count.ReadOnly = True
        Me.TextBox_connection_ok_count.Size = New System.Drawing.Size(54, 20)
        Me.TextBox_connection_ok_count.TabIndex = 23
        Me.TextBox_connection_ok_count.Text = "0"
        Me.TextBox_connection_ok_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox_mac_new)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TextBox_mac_disappears)
        Me.GroupBox1.Controls.Add(Me.TextBox_mac_flaps)
        Me.GroupBox1.Location = New System.Drawing.Point(321, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(167, 93)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "MAC warnings"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 17)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "new:"
        '
        'TextBox_mac_new
        '
        Me.TextBox_mac_new.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TextBox_mac_new.Location = New System.Drawing.Point(103, 63)
        Me.TextBox_mac_new.Name = "TextBox_mac_new"
        Me.TextBox_mac_new.ReadOnly = True
        Me.TextBox_mac_new.Size = New System.Drawing.Size(54, 20)
        Me.TextBox_mac_new.TabIndex = 27
        Me.TextBox_mac_new.Text = "0"
        Me.TextBox_mac_new.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label16.Location = New System.Drawing.Point(8, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 17)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "Status"
        '
        'Button_start
        '
        Me.Button_start.Location = New System.Drawing.Point(228, 51)
        Me.Button_start.Name = "Button_start"
        Me.Button_start.Size = New System.Drawing.Size(80, 21)
        Me.Button_start.TabIndex = 0
        Me.Button_start.Text = "Start"
        Me.Button_start.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Connect every"
        '
        'TextBox_time_bp
        '
        Me.TextBox_time_bp.Location = New System.Drawing.Point(109, 48)
        Me.TextBox_time_bp.Name = "TextBox_time_bp"
        Me.TextBox_time_bp.Size = New System.Drawing.Size(33, 20)
        Me.TextBox_time_bp.TabIndex = 6
        Me.TextBox_time_bp.Text = "2"
        Me.TextBox_time_bp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(148, 53)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 13)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "(seconds)"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Button_test)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.TextBox_conn_ip)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.TextBox_time_bp)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Button_start)
        Me.Panel3.Location = New System.Drawing.Point(12, 37)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(737, 83)
        Me.Panel3.TabIndex = 38
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label19.Location = New System.Drawing.Point(10, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(66, 17)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "General"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(762, 24)
        Me.MenuStrip1.TabIndex = 41
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_exit})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'Menu_exit
        '
        Me.Menu_exit.Name = "Menu_exit"
        Me.Menu_exit.Size = New System.Drawing.Size(92, 22)
        Me.Menu_exit.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_clear_counters, Me.Menu_clear_text})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'Menu_clear_counters
        '
        Me.Menu_clear_counters.Name = "Menu_clear_counters"
        Me.Menu_clear_counters.Size = New System.Drawing.Size(144, 22)
        Me.Menu_clear_counters.Text = "Clear counters"
        '
        'Menu_clear_text
        '
        Me.Menu_clear_text.Name = "Menu_clear_text"
        Me.Menu_clear_text.Size = New System.Drawing.Size(144, 22)
        Me.Menu_clear_text.Text = "Clear text"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_log})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'Menu_log
        '
        Me.Menu_log.Name = "Menu_log"
        Me.Menu_log.Size = New System.Drawing.Size(91, 22)
        Me.Menu_log.Text = "Log"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_load_int_names, Me.Menu_options, Me.ToolStripSeparator1, Me.Menu_debug_mode})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'Menu_load_int_names
        '
        Me.Menu_load_int_names.Name = "Menu_load_int_names"
        Me.Menu_load_int_names.Size = New System.Drawing.Size(182, 22)
        Me.Menu_load_int_names.Text = "Load interfaces names"
        '
        'Menu_options
        '
        Me.Menu_options.Name = "Menu_options"
        Me.Menu_options.Size = New System.Drawing.Size(182, 22)
        Me.Menu_options.Text = "Options"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(179, 6)
        '
        'Menu_debug_mode
        '
        Me.Menu_debug_mode.Name = "Menu_debug_mode"
        Me.Menu_debug_mode.Size = New System.Drawing.Size(182, 22)
        Me.Menu_debug_mode.Text = "Debug mode"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_info, Me.Menu_about})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'Menu_info
        '
        Me.Menu_info.Name = "Menu_info"
        Me.Menu_info.Size = New System.Drawing.Size(103, 22)
        Me.Menu_info.Text = "Info"
        '
        'Menu_about
        '
        Me.Menu_about.Name = "Menu_about"
        Me.Menu_about.Size = New System.Drawing.Size(103, 22)
        Me.Menu_about.Text = "About"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 17)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "Interfaces desc."
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(119, 47)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(88, 20)
        Me.TextBox1.TabIndex = 51
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(210, 45)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 22)
        Me.Button1.TabIndex = 49
        Me.Button1.Text = "Edit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label27.Location = New System.Drawing.Point(5, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(88, 17)
        Me.Label27.TabIndex = 47
        Me.Label27.Text = "MAC OID set"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(119, 21)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(88, 20)
        Me.TextBox2.TabIndex = 48
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(210, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(42, 22)
        Me.Button2.TabIndex = 46
        Me.Button2.Text = "Edit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RichTextBox_status
        '
        Me.RichTextBox_status.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox_status.Location = New System.Drawing.Point(6, 21)
        Me.RichTextBox_status.Name = "RichTextBox_status"
        Me.RichTextBox_status.ReadOnly = True
        Me.RichTextBox_status.Size = New System.Drawing.Size(725, 105)
        Me.RichTextBox_status.TabIndex = 42
        Me.RichTextBox_status.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 616)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(607, 17)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = ". Timeout    - macs disappeard    + new macs    = same number of macs    <n>F nu" & _
            "mber of flaps"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RichTextBox_status)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 258)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(737, 132)
        Me.GroupBox3.TabIndex = 33
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Mac table  history"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RichTextBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(11, 396)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(737, 217)
        Me.GroupBox4.TabIndex = 42
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Info"
        '
        'flaps_Form_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(762, 631)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "flaps_Form_main"
        Me.Text = "Flaps"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_conn_ip As System.Windows.Forms.TextBox
    Friend WithEvents Button_test As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox_mac_flaps As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox_mac_disappears As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_connection_status As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox_connection_timeout_count As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_connection_ok_count As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_mac_new As System.Windows.Forms.TextBox
    Friend WithEvents Button_start As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_time_bp As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox_mac_current_addresses As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_mac_min_addresses As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox_mac_max_addresses As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox_arp_status As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox_int_des_status As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_options As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_about As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_info As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_clear_counters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_clear_text As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_log As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_load_int_names As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_debug_mode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextBox_status As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox

End Class

''' <summary>
''' Lets the user view and edit connection settings kept in shared variables: the connection method,
''' SNMP community, login and enable passwords, regex names for the SNMP and CLI patterns, the
''' commands to run, and a list of interface names to parse. Load copies those variables into the
''' controls, and OK copies the controls back and rewrites int_name_parser.rgx, but only while the
''' main form's Button_test is enabled. The SNMP radio button's handler switches which fields are
''' editable, and with FormClosed it keeps the main form's Menu_load_int_names matched to the
''' method.
''' </summary>
Public Class flaps_Dialog_options
    Private Sub flaps_Dialog_options_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Checking a button here raises RadioButton_snmp_CheckedChanged whenever SNMP's checked
        ' state changes, so the enabled fields follow the loaded method; if connection_method
        ' matches none of the five strings, no button is set here.
        If connection_method = "snmp" Then
            RadioButton_snmp.Checked = True
        ElseIf connection_method = "telnet" Then
            RadioButton_telnet.Checked = True
        ElseIf connection_method = "ssh" Then
            RadioButton_ssh.Checked = True
        ElseIf connection_method = "rlogin" Then
            RadioButton_rlogin.Checked = True
        ElseIf connection_method = "raw" Then
            RadioButton_raw.Checked = True
        End If

        TextBox_conn_community.Text = public_conn_community
        TextBox_conn_user.Text = Public_conn_user
        TextBox_conn_pass.Text = Public_conn_pass
        TextBox_conn_enable_pass.Text = Public_conn_enable_pass
        CheckBox_show_connection_command.Checked = Public_show_connection_command
        TextBox_oid_reg.Text = Public_oid_name
        TextBox_oid_int_des.Text = Public_oid_int_des_name
        TextBox_int_reg.Text = Public_int_reg_name
        TextBox_mac_reg.Text = Public_mac_reg_name
        RichTextBox2.Text = Public_commands_to_run


        ' A disabled Button_test is read as the main form being busy, and OK_Button_Click uses the
        ' same test to skip saving, so the dialog still opens but edits are thrown away.
        If flaps_Form_main.Button_test.Enabled = False Then
            MessageBox.Show("Can't change Options while the program is at running/testing state" & vbCr & "No changes will be save", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        Dim i As Integer
        ' Empty slots are skipped, so an array that is longer than the saved list shows only its
        ' filled entries.
        For i = 0 To public_int_names_to_parse.GetLength(0) - 1
            If Len(public_int_names_to_parse(i)) > 0 Then ListBox_int_name_to_parse.Items.Add(public_int_names_to_parse(i))

        Next

    End Sub

    ''' <summary>
    ''' However the dialog closes, Menu_load_int_names follows the stored method again.
    ''' </summary>
    Private Sub flaps_Dialog_options_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        flaps_Form_main.Menu_load_int_names.Enabled = (connection_method = "snmp")
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button_regex_oid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_regex_oid.Click
        ' Show opens the pattern dialog modeless, so this dialog stays usable while it is open.
        flaps_Dialog_oid.Show()
    End Sub
    Private Sub Button_regex_int_des_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_regex_int_des.Click
        flaps_Dialog1_int_des.Show()
    End Sub
    Private Sub Button_regex_int_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_regex_int.Click
        flaps_Dialog_int.Show()
    End Sub
    Private Sub Button_regex_mac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_regex_mac.Click
        flaps_Dialog_mac.Show()
    End Sub

    ''' <summary>
    ''' This fires on both check and uncheck. Selecting any other method unchecks SNMP, which
    ''' enables the login and CLI fields and disables the main form's Menu_load_int_names while
    ''' the dialog is open.
    ''' </summary>
    Private Sub RadioButton_snmp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_snmp.CheckedChanged
        If RadioButton_snmp.Checked = True Then
            flaps_Form_main.Menu_load_int_names.Enabled = True
            TextBox_conn_community.Enabled = True
            GroupBox_snmp_patterns.Enabled = True

            GroupBox_cli_patterns.Enabled = False
            TextBox_conn_user.Enabled = False
            TextBox_conn_pass.Enabled = False
            TextBox_conn_enable_pass.Enabled = False
            RichTextBox2.Enabled = False
        Else
            flaps_Form_main.Menu_load_int_names.Enabled = False
            TextBox_conn_community.Enabled = False
            GroupBox_snmp_patterns.Enabled = False

            GroupBox_cli_patterns.Enabled = True
            TextBox_conn_user.Enabled = True
            TextBox_conn_pass.Enabled = True
            TextBox_conn_enable_pass.Enabled = True
            RichTextBox2.Enabled = True
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' While the main form is running or testing, nothing inside is saved, yet the dialog still
        ' closes with OK.
        If flaps_Form_main.Button_test.Enabled = True Then
            ' If no radio button is checked, connection_method keeps its previous value.
            If RadioButton_snmp.Checked = True Then
                connection_method = "snmp"
            ElseIf RadioButton_raw.Checked = True Then
                connection_method = "raw"
            ElseIf RadioButton_rlogin.Checked = True Then
                connection_method = "rlogin"
            ElseIf RadioButton_ssh.Checked = True Then
                connection_method = "ssh"
            ElseIf RadioButton_telnet.Checked = True Then
                connection_method = "telnet"

            End If

            public_conn_community = TextBox_conn_community.Text
            Public_conn_user = TextBox_conn_user.Text
            Public_conn_pass = TextBox_conn_pass.Text
            Public_conn_enable_pass = TextBox_conn_enable_pass.Text
            Public_show_connection_command = CheckBox_show_connection_command.Checked
            Public_oid_name = TextBox_oid_reg.Text
            Public_oid_int_des_name = TextBox_oid_int_des.Text
            Public_int_reg_name = TextBox_int_reg.Text
            Public_mac_reg_name = TextBox_mac_reg.Text
            Public_commands_to_run = RichTextBox2.Text

            ' Clearing first blanks any slots past the new list's end; for example, 5 slots and 3
            ' items leave slots 3 and 4 empty, which the writer loop below and Load both skip.
            Array.Clear(public_int_names_to_parse, 0, public_int_names_to_parse.Length)
            ' The array grows when the list is longer than it.
            If ListBox_int_name_to_parse.Items.Count > public_int_names_to_parse.Length Then ReDim public_int_names_to_parse(ListBox_int_name_to_parse.Items.Count - 1)
            ' CopyTo needs at least Items.Count slots from index 0, and the ReDim above ensures
            ' this.
            ListBox_int_name_to_parse.Items.CopyTo(public_int_names_to_parse, 0)


            Try
                ' The file is overwritten with each non-empty name followed by a carriage return;
                ' a missing config folder raises DirectoryNotFoundException, which is an
                ' IOException and is caught below.
                Dim file_handler As New System.IO.StreamWriter(working_dir & "\config\int_name_parser.rgx")
                Dim j As Integer
                For j = 0 To public_int_names_to_parse.Length - 1
                    If Len(public_int_names_to_parse(j)) > 0 Then
                        file_handler.Write(public_int_names_to_parse(j) & vbCr)
                    End If
                Next
                file_handler.Close()
            Catch ex As System.IO.IOException
                ' Only IOException is handled; after the message the dialog still closes with OK,
                ' and the shared variables keep the new values.
                MessageBox.Show("Error: Can't write INI file")
            End Try
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button_int_name_to_parse_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_int_name_to_parse_add.Click
        ' The text is added as typed, so blank or duplicate entries are allowed; blank ones are
        ' dropped when saving and when loading.
        ListBox_int_name_to_parse.Items.Add(TextBox_int_name_to_parse.Text)
        TextBox_int_name_to_parse.Text = ""
    End Sub

    Private Sub Button_int_name_to_parse_remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_int_name_to_parse_remove.Click
        ' SelectedIndex is -1 when no line is selected.
        If ListBox_int_name_to_parse.SelectedIndex >= 0 Then
            ListBox_int_name_to_parse.Items.RemoveAt(ListBox_int_name_to_parse.SelectedIndex)
        Else
            MessageBox.Show("You must select the line to remove first", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
End Class

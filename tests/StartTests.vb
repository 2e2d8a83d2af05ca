''' <summary>The start, the option and pattern editors, the counters and the help windows.</summary>
Public Class StartTests
    ''' <summary>
    ''' Reads a file from the test folder's config directory, used to compare a file before and
    ''' after an editor saves it.
    ''' </summary>
    Private Shared Function Config(name As String) As String
        Return File.ReadAllText(Path.Combine(folder, "config", name))
    End Function

    <Fact>
    Public Sub Start_loads_row_1_of_each_config_file()
        Run(Sub()
                ' Clearing these first shows that creating a new main window is what loads them.
                Public_oid_name = Nothing
                Public_oid_int = Nothing
                Public_oid_mac_separator = Nothing
                Public_oid_int_des_oid = Nothing
                Public_int_reg_regex = Nothing
                Public_mac_reg_regex = Nothing
                ' Fresh copies the shipped config files, and the new main window reads row 1 of
                ' each file as it loads.
                Fresh()
                Assert.Equal("BRIDGE-MIB", Public_oid_name)
                ' The port and MAC OIDs lose their first five characters, so
                ' 1.3.6.1.2.1.17.4.3.1.2 becomes .1.2.1.17.4.3.1.2; the interface-name OID below
                ' is stored whole.
                Assert.Equal(".1.2.1.17.4.3.1.2", Public_oid_int)
                Assert.Equal(" = INTEGER: ", Public_oid_int_separator)
                Assert.Equal(".1.2.1.17.4.3.1.1", Public_oid_mac)
                Assert.Equal(" = Hex-STRING: ", Public_oid_mac_separator)
                Assert.Equal("1.3.6.1.2.1.2.2.1.2", Public_oid_int_des_oid)
                Assert.Equal(" = STRING: ", Public_oid_int_des_separator)
                ' The default regexes are checked on a sample show arp line: the interface regex
                ' picks Gi0/1 and the MAC regex the dotted address.
                Assert.Equal("Gi0/1", Text.RegularExpressions.Regex.Match("Internet  -  0  0011.2233.4455  ARPA   Gi0/1", Public_int_reg_regex).Value)
                Assert.Equal("0011.2233.4455", Text.RegularExpressions.Regex.Match("Internet  -  0  0011.2233.4455  ARPA   Gi0/1", Public_mac_reg_regex).Value)
                ' The first entry of the shipped parser list is a double-quote character.
                Assert.Equal("""", public_int_names_to_parse(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub Start_takes_short_rows_and_a_long_interface_names_parser_list()
        Run(Sub()
                Fresh()
                ' The OID row ends after "1.3", shorter than the five characters dropped, so the
                ' stored port OID is empty; the int.rgx row holds only a name.
                File.WriteAllText(Path.Combine(folder, "config", "oid.rgx"), "Short>==>1.3" & vbCr)
                File.WriteAllText(Path.Combine(folder, "config", "int.rgx"), "Only a name" & vbCr)
                ' 1500 parser lines, each kept: the list is not cut at any smaller size.
                File.WriteAllText(Path.Combine(folder, "config", "int_name_parser.rgx"), String.Join(vbCr, Enumerable.Range(1, 1500)) & vbCr)
                ' Dropping the default instance makes the next access build a new main window,
                ' whose load reads the changed files again.
                flaps.My.Forms.flaps_Form_main = Nothing
                flaps.My.Forms.flaps_Form_main.Show()
                Assert.Equal("", Public_oid_int)
                Assert.Equal("Only a name", Public_int_reg_name)
                ' Index 1499 is the 1500th line.
                Assert.Equal("1500", public_int_names_to_parse(1499))
            End Sub)
    End Sub

    <Fact>
    Public Sub Editors_take_short_rows_and_report_a_save_that_fails()
        Run(Sub()
                Dim form = Fresh()
                ' Each config file with its editor; the Func fetches the default instance when
                ' called, so each call after a Close gets a newly built dialog.
                Dim editors As New Dictionary(Of String, Func(Of Form)) From {
                    {"oid.rgx", Function() flaps.My.Forms.flaps_Dialog_oid},
                    {"int_des.rgx", Function() flaps.My.Forms.flaps_Dialog1_int_des},
                    {"int.rgx", Function() flaps.My.Forms.flaps_Dialog_int},
                    {"mac.rgx", Function() flaps.My.Forms.flaps_Dialog_mac}}
                For Each editor In editors
                    ' Three rows only, the first with a single OID and the others with just a
                    ' name; the editors still load and fill the boxes they have.
                    File.WriteAllText(Path.Combine(folder, "config", editor.Key), "Row 1>==>1.3.6.1.2.1" & vbCr & "Row 2" & vbCr & "Row 3" & vbCr)
                    Dim dialog = editor.Value.Invoke()
                    dialog.Show()
                    ' Find searches nested controls too; row 3's name box must hold "Row 3".
                    Assert.Equal("Row 3", dialog.Controls.Find("TextBox_n3", True)(0).Text)
                    dialog.Close()
                Next
                ' Without the config folder both reading on load and writing on OK fail, each
                ' reported by a message box.
                Directory.Delete(Path.Combine(folder, "config"), True)
                For Each editor In editors
                    ' Answering closes each box as it appears and returns their texts: the failed
                    ' read, then the failed write.
                    Assert.Equal({"Error: Can't open INI file", "Error: Can't write INI file"}, Answering(Sub()
                                                                                                         Dim dialog = editor.Value.Invoke()
                                                                                                         dialog.Show()
                                                                                                         CType(dialog.Controls.Find("OK_Button", True)(0), Button).PerformClick()
                                                                                                     End Sub))
                Next
                ' The options dialog only writes the parser file, so only the write error appears.
                Assert.Equal({"Error: Can't write INI file"}, Answering(Sub()
                                                                            form.Menu_options.PerformClick()
                                                                            flaps.My.Forms.flaps_Dialog_options.OK_Button.PerformClick()
                                                                        End Sub))
            End Sub)
    End Sub

    <Fact>
    Public Sub Oid_editor_loads_and_saves_six_rows_and_sets_one()
        Run(Sub()
                Fresh()
                Dim before = Config("oid.rgx")
                Dim editor = flaps.My.Forms.flaps_Dialog_oid
                editor.Show()
                ' The editor shows six rows; the sixth shipped row is Custom 6 with the STRING
                ' separator.
                Assert.Equal("Custom 6", editor.TextBox_n6.Text)
                Assert.Equal(" = STRING: ", editor.TextBox_vs6.Text)
                ' OK without edits writes the file back exactly as it was read.
                editor.OK_Button.PerformClick()
                Assert.Equal(before, Config("oid.rgx"))
                editor = flaps.My.Forms.flaps_Dialog_oid
                editor.Show()
                editor.TextBox_o2_2.Text = "1.3.6.1.2.1.17.7.1.2.2.1.2"
                ' Button2 applies row 2: its name becomes current and shows in the options dialog,
                ' its OID is stored shortened, and the edited row is saved.
                editor.Button2.PerformClick()
                Assert.Equal("Custom 2", Public_oid_name)
                Assert.Equal("Custom 2", flaps.My.Forms.flaps_Dialog_options.TextBox_oid_reg.Text)
                Assert.Equal(".1.2.1.17.7.1.2.2.1.2", Public_oid_mac)
                ' Saved fields are joined by >==>, with one also after the last field.
                Assert.Contains("Custom 2>==>1.3.6.1.2.1.17.4.3.1.2>==> = INTEGER: >==>1.3.6.1.2.1.17.7.1.2.2.1.2>==>", Config("oid.rgx"))
                editor = flaps.My.Forms.flaps_Dialog_oid
                editor.Show()
                editor.TextBox_o1_3.Text = ""
                editor.TextBox_o2_3.Text = "1.3"
                editor.Button3.PerformClick()
                ' An empty port OID and the three-character "1.3" both give empty stored OIDs.
                Assert.Equal({"", ""}, {Public_oid_int, Public_oid_mac})
            End Sub)
    End Sub

    <Fact>
    Public Sub Interface_names_editor_loads_and_saves_six_rows_and_sets_one()
        Run(Sub()
                Fresh()
                Dim before = Config("int_des.rgx")
                Dim editor = flaps.My.Forms.flaps_Dialog1_int_des
                editor.Show()
                Assert.Equal("Custom 6", editor.TextBox_n6.Text)
                editor.OK_Button.PerformClick()
                Assert.Equal(before, Config("int_des.rgx"))
                editor = flaps.My.Forms.flaps_Dialog1_int_des
                editor.Show()
                ' Row 2 of the shipped file is ifName, and its OID is stored whole.
                editor.Button2.PerformClick()
                Assert.Equal("ifName", flaps.My.Forms.flaps_Dialog_options.TextBox_oid_int_des.Text)
                Assert.Equal("1.3.6.1.2.1.31.1.1.1.1", Public_oid_int_des_oid)
            End Sub)
    End Sub

    <Fact>
    Public Sub Interface_regex_editor_loads_and_saves_six_rows_and_sets_one()
        Run(Sub()
                Fresh()
                Dim before = Config("int.rgx")
                Dim editor = flaps.My.Forms.flaps_Dialog_int
                editor.Show()
                Assert.Equal("Custom 6", editor.TextBox_n6.Text)
                editor.OK_Button.PerformClick()
                Assert.Equal(before, Config("int.rgx"))
                editor = flaps.My.Forms.flaps_Dialog_int
                editor.Show()
                ' Row 2 of int.rgx is Vlan, with a regex taking Vlan and its number.
                editor.Button2.PerformClick()
                Assert.Equal("Vlan", Public_int_reg_name)
                Assert.Equal("Vlan[0-9]+", Public_int_reg_regex)
            End Sub)
    End Sub

    <Fact>
    Public Sub Mac_regex_editor_loads_and_saves_six_rows_and_sets_one()
        Run(Sub()
                Fresh()
                Dim before = Config("mac.rgx")
                Dim editor = flaps.My.Forms.flaps_Dialog_mac
                editor.Show()
                Assert.Equal("Custom 6", editor.TextBox_n6.Text)
                editor.OK_Button.PerformClick()
                Assert.Equal(before, Config("mac.rgx"))
                editor = flaps.My.Forms.flaps_Dialog_mac
                editor.Show()
                ' Row 2 of mac.rgx matches colon-separated addresses.
                editor.Button2.PerformClick()
                Assert.Equal("Colons 00:11:22:33:44:55", Public_mac_reg_name)
                Assert.Equal("([0-9a-fA-F]{2}:){5}[0-9a-fA-F]{2}", Public_mac_reg_regex)
            End Sub)
    End Sub

    <Fact>
    Public Sub Options_store_their_fields_and_the_interface_names_parser()
        Run(Sub()
                Dim form = Fresh()
                form.Menu_options.PerformClick()
                Dim options = flaps.My.Forms.flaps_Dialog_options
                ' The dialog fills its parser list from the module's array, starting with the
                ' double-quote entry.
                Assert.Equal("""", options.ListBox_int_name_to_parse.Items(0))
                options.RadioButton_telnet.Checked = True
                options.TextBox_conn_community.Text = "private"
                options.TextBox_conn_user.Text = "admin"
                options.TextBox_conn_pass.Text = "secret"
                options.TextBox_conn_enable_pass.Text = "enable"
                options.CheckBox_show_connection_command.Checked = True
                options.RichTextBox2.Text = "show mac address-table"
                options.TabControl1.SelectedTab = options.TabPage_Interfaces
                options.TextBox_int_name_to_parse.Text = "Gi"
                options.Button_int_name_to_parse_add.PerformClick()
                options.ListBox_int_name_to_parse.SelectedIndex = 0
                ' Adding Gi and then removing entry 0 leaves Gi alone in the list.
                options.Button_int_name_to_parse_remove.PerformClick()
                options.OK_Button.PerformClick()
                Assert.Equal("telnet", connection_method)
                Assert.Equal("private", public_conn_community)
                Assert.Equal("admin", Public_conn_user)
                Assert.Equal("secret", Public_conn_pass)
                Assert.Equal("enable", Public_conn_enable_pass)
                Assert.True(Public_show_connection_command)
                Assert.Equal("show mac address-table", Public_commands_to_run)
                ' Choosing telnet disables the Load interfaces names menu.
                Assert.False(form.Menu_load_int_names.Enabled)
                ' The array holds Gi and then Nothing, and the file holds one line per entry, each
                ' ended by a carriage return.
                Assert.Equal({"Gi", Nothing}, public_int_names_to_parse.Take(2))
                Assert.Equal("Gi" & vbCr, Config("int_name_parser.rgx"))
                form.Menu_options.PerformClick()
                options = flaps.My.Forms.flaps_Dialog_options
                ' 1001 more entries follow Gi, so n1001 lands at index 1001.
                options.ListBox_int_name_to_parse.Items.AddRange(Enumerable.Range(1, 1001).Select(Function(i) CObj("n" & i)).ToArray())
                options.OK_Button.PerformClick()
                Assert.Equal("n1001", public_int_names_to_parse(1001))
            End Sub)
    End Sub

    <Fact>
    Public Sub Options_store_nothing_while_running()
        Run(Sub()
                Dim form = Fresh()
                form.Menu_options.PerformClick()
                ' Start is clicked while the dialog is open, so its OK runs with polling under
                ' way.
                form.Button_start.PerformClick()
                Dim options = flaps.My.Forms.flaps_Dialog_options
                options.RadioButton_ssh.Checked = True
                options.TextBox_conn_user.Text = "admin"
                options.TabControl1.SelectedTab = options.TabPage_Interfaces
                options.TextBox_int_name_to_parse.Text = "Gi"
                options.Button_int_name_to_parse_add.PerformClick()
                options.OK_Button.PerformClick()
                form.Button_start.PerformClick()
                ' Nothing is stored: the method stays snmp, the user stays Nothing and the parser
                ' file keeps its shipped content.
                Assert.Equal("snmp", connection_method)
                Assert.Null(Public_conn_user)
                Assert.Equal("""" & vbCr, Config("int_name_parser.rgx"))
            End Sub)
    End Sub

    <Fact>
    Public Sub Clear_counters_and_clear_text()
        Run(Sub()
                Dim form = Fresh()
                ' Each counter is set to 7 to show which boxes Clear counters resets.
                For Each box In {form.TextBox_mac_flaps, form.TextBox_mac_disappears, form.TextBox_mac_new, form.TextBox_connection_ok_count, form.TextBox_connection_timeout_count, form.TextBox_mac_current_addresses, form.TextBox_mac_max_addresses, form.TextBox_mac_min_addresses}
                    box.Text = "7"
                Next
                form.RichTextBox1.Text = "Found 7 mac addresses"
                form.RichTextBox_status.Text = "=1F+"
                form.Menu_clear_counters.PerformClick()
                ' Event and connection counters go to 0, the address counts go to empty, and the
                ' log text is left as it was.
                Assert.Equal({"0", "0", "0", "0", "0", "", "", ""}, {form.TextBox_mac_flaps.Text, form.TextBox_mac_disappears.Text, form.TextBox_mac_new.Text, form.TextBox_connection_ok_count.Text, form.TextBox_connection_timeout_count.Text, form.TextBox_mac_current_addresses.Text, form.TextBox_mac_max_addresses.Text, form.TextBox_mac_min_addresses.Text})
                Assert.Equal("Ready", form.TextBox_connection_status.Text)
                Assert.Equal("Found 7 mac addresses", form.RichTextBox1.Text)
                form.Menu_clear_text.PerformClick()
                Assert.Equal("", form.RichTextBox1.Text)
                Assert.Equal("", form.RichTextBox_status.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Info_about_and_oid_help_open_with_their_text()
        Run(Sub()
                Dim form = Fresh()
                ' Info shows the main help window with its text loaded.
                form.Menu_info.PerformClick()
                Assert.True(flaps.My.Forms.flaps_dialog_help.Visible)
                Assert.Contains("Tools -> Load interfaces names", flaps.My.Forms.flaps_dialog_help.RichTextBox_help.Text)
                form.Menu_about.PerformClick()
                Dim about = flaps.My.Forms.AboutBox1
                ' The About window takes its title, product name and version from the test
                ' assembly's information.
                Assert.Equal("About flaps", about.Text)
                Assert.Equal("flaps", about.LabelProductName.Text)
                Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
                Assert.Contains("MAC address flaps", about.TextBoxDescription.Text)
                flaps.My.Forms.flaps_Dialog_oid.Show()
                ' The OID editor's help button opens the OID help window.
                flaps.My.Forms.flaps_Dialog_oid.Button_help.PerformClick()
                Assert.True(flaps.My.Forms.flaps_Dialog_oid_help.Visible)
                Assert.Contains("first five characters", flaps.My.Forms.flaps_Dialog_oid_help.RichTextBox_help.Text)
            End Sub)
    End Sub
End Class

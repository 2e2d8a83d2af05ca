''' <summary>Monitoring by SNMP: the form's handlers, cmd, tools\snmpwalk and the switch stand-in.</summary>
Public Class SnmpTests
    ''' <summary>
    ''' Builds one snmpwalk line of the forwarding-port table: the OID ends in the address number
    ''' and the value after " = INTEGER: " is the port index.
    ''' </summary>
    Private Shared Function PortLine(address As Integer, port As Integer) As String
        Return "iso.3.6.1.2.1.17.4.3.1.2.0.17.34.51.68." & address & " = INTEGER: " & port
    End Function

    ''' <summary>
    ''' Builds the address-table line for the same address: its OID suffix equals PortLine's, which
    ''' is what pairs the two lines, and its value is the MAC as hex bytes.
    ''' </summary>
    Private Shared Function MacLine(address As Integer) As String
        Return "iso.3.6.1.2.1.17.4.3.1.1.0.17.34.51.68." & address & " = Hex-STRING: 00 11 22 33 44 0" & address & " "
    End Function

    ''' <summary>
    ''' Reads a process's command line from /proc, where arguments are separated and ended by NUL
    ''' characters; a process that exits between listing and reading gives Nothing so the search
    ''' goes on.
    ''' </summary>
    Private Shared Function CommandLine(process As String) As String
        Try
            Return File.ReadAllText(process & "/cmdline")
        Catch ex As IOException
            Return Nothing
        End Try
    End Function

    <Fact>
    Public Sub Start_counts_a_flap_a_new_and_a_disappeared_address_until_stop()
        Run(Sub()
                FourAddresses()
                Dim form = Fresh()
                ' Loading interface names before Start lets the flap message show Gi0/1 and Gi0/2
                ' beside the indexes.
                form.Menu_load_int_names.PerformClick()
                form.Button_start.PerformClick()
                WaitFor(Function() form.TextBox_connection_ok_count.Text = "1")
                ' Second table: 4402 moves from port 1 to port 2 (one flap) and 4405 appears on
                ' port 4 (one new).
                SetTable("1 Gi0/1 0011.2233.4401", "2 Gi0/2 0011.2233.4403 0011.2233.4402", "3 Gi0/3 0011.2233.4404", "4 Gi0/4 0011.2233.4405")
                WaitFor(Function() form.TextBox_connection_ok_count.Text = "2")
                ' Third table: 4404 leaves port 3, giving one disappeared address.
                SetTable("1 Gi0/1 0011.2233.4401", "2 Gi0/2 0011.2233.4403 0011.2233.4402", "3 Gi0/3", "4 Gi0/4 0011.2233.4405")
                WaitFor(Function() form.TextBox_connection_ok_count.Text = "3")
                form.Button_start.PerformClick()
                Assert.Equal({"1", "1", "1"}, {form.TextBox_mac_flaps.Text, form.TextBox_mac_new.Text, form.TextBox_mac_disappears.Text})
                ' F, + and - mark the polls that saw a flap, a new address and a disappeared
                ' address, in the order they happened.
                Assert.Equal("1F+-", form.RichTextBox_status.Text)
                Dim flap = "**** Mac address 00 11 22 33 44 02 flapped from interfae Gi0/1 (index 1) to interface Gi0/2 (index 2)"
                Assert.Contains(flap, form.RichTextBox1.Text)
                Assert.Contains(flap, File.ReadAllText(Path.Combine(folder, "temp", "flaps.log")))
                ' The polls saw 4, 5 and 4 addresses, so current is 4, minimum 4 and maximum 5.
                Assert.Equal({"4", "4", "5"}, {form.TextBox_mac_current_addresses.Text, form.TextBox_mac_min_addresses.Text, form.TextBox_mac_max_addresses.Text})
                ' Stopping puts the status, the Start caption and the Test button back as before
                ' the run.
                Assert.Equal("Ready", form.TextBox_connection_status.Text)
                Assert.Equal("Start", form.Button_start.Text)
                Assert.True(form.Button_test.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub A_poll_without_output_counts_a_timeout_and_leaves_the_tables_alone()
        Run(Sub()
                FourAddresses()
                Dim form = Fresh()
                form.Button_start.PerformClick()
                WaitFor(Function() form.TextBox_connection_ok_count.Text = "1")
                ' The switch stand-in answers no other community, so snmpwalk prints nothing.
                public_conn_community = "private"
                ' Empty snmpwalk output counts as a timeout rather than as an empty table, so
                ' nothing is reported as disappeared.
                WaitFor(Function() form.TextBox_connection_timeout_count.Text = "1")
                public_conn_community = "public"
                WaitFor(Function() form.TextBox_connection_ok_count.Text = "2")
                form.Button_start.PerformClick()
                ' The log gets a single dot and the status strip a single "=" for the one empty
                ' poll; the two good polls saw the same table and add nothing.
                Assert.Equal(".", form.RichTextBox1.Text)
                Assert.Equal("=", form.RichTextBox_status.Text)
                Assert.Equal({"0", "0", "0"}, {form.TextBox_mac_flaps.Text, form.TextBox_mac_new.Text, form.TextBox_mac_disappears.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub Load_interfaces_names_counts_them_in_green_until_the_IP_address_is_edited()
        Run(Sub()
                FourAddresses()
                Dim form = Fresh()
                form.Menu_load_int_names.PerformClick()
                ' The box counts the interface names read and turns green; editing the IP address
                ' clears it to 0 in red.
                Assert.Equal("4", form.TextBox_int_des_status.Text)
                Assert.Equal(Color.Green, form.TextBox_int_des_status.ForeColor)
                form.TextBox_conn_ip.Text = ""
                Assert.Equal("0", form.TextBox_int_des_status.Text)
                Assert.Equal(Color.Red, form.TextBox_int_des_status.ForeColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub Test_reports_the_addresses_found_and_in_debug_mode_the_tables()
        Run(Sub()
                FourAddresses()
                Dim form = Fresh()
                form.Button_test.PerformClick()
                WaitFor(Function() form.Button_test.Enabled)
                Assert.Contains("Found 4 mac addresses", form.RichTextBox1.Text)
                ' Without debug mode Test prints only the summary; after the debug menu is clicked
                ' it also lists each interface name and each index with its MAC.
                Assert.DoesNotContain("mac[0]", form.RichTextBox1.Text)
                form.Menu_debug_mode.PerformClick()
                form.Button_test.PerformClick()
                WaitFor(Function() form.Button_test.Enabled)
                Assert.Contains("int[1]=Gi0/1", form.RichTextBox1.Text)
                Assert.Contains("int[3] = 3, mac[3]=00 11 22 33 44 04", form.RichTextBox1.Text)
                ' Test polls outside the timer, so the OK counter stays at 0.
                Assert.Equal("0", form.TextBox_connection_ok_count.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub View_log_opens_the_log_in_an_editor()
        Run(Sub()
                Dim form = Fresh()
                form.Menu_clear_counters.PerformClick()
                form.Menu_log.PerformClick()
                ' The expected /proc command line: the editor's name and the log path, each
                ' followed by a NUL.
                Dim editor = "xedit" & vbNullChar & Path.Combine(folder, "temp", "flaps.log") & vbNullChar
                Dim running As String = Nothing
                WaitFor(Function()
                            running = Directory.GetDirectories("/proc").FirstOrDefault(Function(p) CommandLine(p) = editor)
                            Return running IsNot Nothing
                        End Function)
                ' A /proc directory name is the process id, so this kills the editor that the menu
                ' opened.
                Process.Start("kill", Path.GetFileName(running)).WaitForExit()
            End Sub)
    End Sub

    <Fact>
    Public Sub Polls_after_the_first_count_flaps_new_and_disappeared_addresses()
        Run(Sub()
                Dim form = Fresh()
                form.Button_start.PerformClick()
                ' An empty poll period reads as 0 seconds.
                form.TextBox_time_bp.Text = ""
                Poll(form, PortLine(1, 1), PortLine(2, 1), MacLine(1), MacLine(2))
                ' A period of 0 seconds gives a 200 ms timer interval.
                Assert.Equal(200, form.Timer1.Interval)
                ' The first poll only records the table: 2 addresses and no events.
                Assert.Equal({"0", "0", "0", "2"}, {form.TextBox_mac_flaps.Text, form.TextBox_mac_new.Text, form.TextBox_mac_disappears.Text, form.TextBox_mac_current_addresses.Text})
                ' Address 2 moves from port 1 to port 2 (a flap) and address 3 appears (a new
                ' address).
                Poll(form, PortLine(1, 1), PortLine(2, 2), PortLine(3, 2), MacLine(1), MacLine(2), MacLine(3))
                Assert.Equal({"1", "1", "0"}, {form.TextBox_mac_flaps.Text, form.TextBox_mac_new.Text, form.TextBox_mac_disappears.Text})
                ' Output in which no line holds an address empties the table ...
                Poll(form, "End of MIB")
                Assert.Equal("3", form.TextBox_mac_disappears.Text)
                ' ... so that every address of the next poll is new.
                Poll(form, PortLine(1, 1), PortLine(2, 2), MacLine(1), MacLine(2))
                form.Button_start.PerformClick()
                ' One flap; new is 1 from the second poll plus 2 from the refilled table;
                ' disappeared is 3 from the empty poll.
                Assert.Equal({"1", "3", "3"}, {form.TextBox_mac_flaps.Text, form.TextBox_mac_new.Text, form.TextBox_mac_disappears.Text})
                Assert.Equal("1F+-+", form.RichTextBox_status.Text)
                ' Each Poll call counts as a good connection, 4 in all.
                Assert.Equal("4", form.TextBox_connection_ok_count.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Interface_and_mac_lines_are_joined_by_index_in_any_order()
        Run(Sub()
                Dim form = Fresh()
                form.Button_start.PerformClick()
                ' MAC lines may come before their port lines; between the two polls address 2 goes
                ' from index 2 to index 3.
                Poll(form, MacLine(1), MacLine(2), PortLine(2, 2), PortLine(1, 1))
                Poll(form, PortLine(1, 1), MacLine(1), PortLine(2, 3), MacLine(2))
                form.Button_start.PerformClick()
                Assert.Equal("2", form.TextBox_mac_current_addresses.Text)
                Assert.Equal("1", form.TextBox_mac_flaps.Text)
                ' No names were loaded, so both interface names are empty and only the indexes
                ' show.
                Assert.Contains("Mac address 00 11 22 33 44 02 flapped from interfae  (index 2) to interface  (index 3)", form.RichTextBox1.Text)
                ' A big switch's table, with more than 2001 addresses.
                form.Button_start.PerformClick()
                ' 2002 port lines and 2002 MAC lines; the count below shows that every one of them
                ' is kept.
                Poll(form, Enumerable.Range(1, 2002).SelectMany(Function(i) {PortLine(i, 1), MacLine(i)}).ToArray())
                form.Button_start.PerformClick()
                Assert.Equal("2002", form.TextBox_mac_current_addresses.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Interface_names_lose_the_parser_strings_and_lines_without_an_index_are_skipped()
        Run(Sub()
                Dim form = Fresh()
                ' Each parser string is removed from the names, so GigabitEthernet0/1 becomes
                ' Gigabit0/1.
                public_int_names_to_parse(1) = "Ethernet"
                public_debug_mode = True
                ' The second line has no numeric index after the OID and the third has no OID at
                ' all; both are skipped, leaving 2 names.
                File.WriteAllText(Path.Combine(folder, "temp", "shell_output.txt"), String.Join(vbCrLf,
                    "iso.3.6.1.2.1.2.2.1.2.1 = STRING: ""GigabitEthernet0/1""",
                    "iso.3.6.1.2.1.2.2.1.2.x = STRING: ""no index""",
                    "STRING: ""no OID""",
                    "iso.3.6.1.2.1.2.2.1.2.2 = STRING: ""GigabitEthernet0/2"""))
                ' The reading half is private, so reflection calls it directly on the file written
                ' above, with no snmpwalk run.
                GetType(flaps_Form_main).GetMethod("func_load_int_names_read_output", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, Nothing)
                Assert.Equal("2", form.TextBox_int_des_status.Text)
                ' In debug mode each name is listed as int[n]=name, followed by a line that starts
                ' with asterisks.
                Assert.Contains("int[1]=Gigabit0/1" & vbCr & "int[2]=Gigabit0/2" & vbCr & "****", form.RichTextBox1.Text)
            End Sub)
    End Sub
End Class

' Watches a network device for MAC addresses that move between interfaces ("flaps") by polling it
' on a timer. Each poll runs snmpwalk or plink through cmd with output redirected to
' temp\shell_output.txt, and a later tick parses that file into MAC/interface pairs. Each poll's
' pairs are compared with the previous poll's pairs to update on-screen counters and the flaps.log
' file. Timer1_Tick alternates between launching a command and reading its output, using
' need_to_read_shell_output as the switch. Form load reads the config\*.rgx files into shared
' settings. An interface-description walk fills int_des_table, which supplies the interface names
' shown in flap messages.
Imports System.IO
Imports System.Text.RegularExpressions

Public Class flaps_Form_main
    ''' <summary>
    ''' Set around the connect_to_host call in Timer1_Tick so that a tick cannot start a second
    ''' launch while one is still being set up.
    ''' </summary>
    Dim connect_is_running As Boolean
    ''' <summary>
    ''' Set by connect_to_host once a command is launched, and cleared by read_shell_output after it
    ''' reads the output or finds it empty. It decides whether the next tick reads output or
    ''' launches a new command.
    ''' </summary>
    Dim need_to_read_shell_output As Boolean
    ''' <summary>
    ''' True only during a Test run. It makes read_shell_output skip flap comparison and counters,
    ''' and makes the tick after the read stop the timer and re-enable the buttons.
    ''' </summary>
    Dim connection_test As Boolean
    ''' <summary>
    ''' Shared scratch array holding the lines of whatever file was last split. Form load and both
    ''' output readers reuse it.
    ''' </summary>
    Dim temp_table() As String
    ''' <summary>
    ''' Raw text lines whose MAC and interface regexes both matched, stored by slot. The bound of
    ''' 20000 gives 20001 slots per poll.
    ''' </summary>
    Dim line_table(20000) As String
    ''' <summary>
    ''' The previous poll's MAC/interface pairs, copied from mac_table1/int_table1 at the start of
    ''' each read. line_index2 says how many slots are valid.
    ''' </summary>
    Dim mac_table2(20000) As String
    Dim int_table2(20000) As String
    ''' <summary>
    ''' Interface description stored at the numeric interface index (0..200000). It is filled by
    ''' func_load_int_names_read_output and wiped whenever the host address text changes.
    ''' </summary>
    Dim int_des_table(200000) As String
    ''' <summary>
    ''' Number of valid slots in the current tables (line_index1) and in the previous tables
    ''' (line_index2).
    ''' </summary>
    Dim line_index1 As Integer = 0
    Dim line_index2 As Integer = 0
    ''' <summary>
    ''' Set by Start so that the first successful read only builds a baseline and reports no flaps
    ''' or count changes.
    ''' </summary>
    Dim first_loop As Boolean


    ''' <summary>
    ''' Each tick disables the timer first so slow work cannot re-enter, then takes one of three
    ''' paths. If output is pending it reads the output and keeps polling. In a finished test
    ''' (nothing pending) it stops and re-enables the buttons. Otherwise it launches the next
    ''' command. During Start the ticks alternate between launching and reading.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Every tick resets the wait to 500 ms, and a successful read then raises it to the poll
        ' period. With "2" typed, the sequence is: launch, read 500 ms later, then the next launch
        ' 2200 ms after the read.
        Timer1.Interval = 500
        Timer1.Enabled = False
        If need_to_read_shell_output = True Then
            read_shell_output()
            Timer1.Enabled = True
        Else
            If connection_test = True Then
                connection_test = False
                Timer1.Enabled = False
                Button_test.Enabled = True
                Button_start.Enabled = True

            Else
                ' connect_to_host sets need_to_read_shell_output, so the next tick reads the
                ' output instead of starting another command.
                If connect_is_running = False Then
                    ' connect_to_host only builds and starts the shell command, so the flag is
                    ' cleared again right after it returns.
                    connect_is_running = True
                    connect_to_host()
                    connect_is_running = False
                End If
                Timer1.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The button caption serves as the running state. Start clears the current tables, rewrites
    ''' the command file and marks the next read as baseline; the first tick then launches. Stop
    ''' halts the timer and zeroes both slot counts, so no comparison carries over to the next
    ''' Start.
    ''' </summary>
    Private Sub Button_start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_start.Click
        If Button_start.Text = "Start" Then
            Array.Clear(mac_table1, 0, mac_table1.Length)
            Array.Clear(int_table1, 0, int_table1.Length)
            Button_start.Text = "Stop"
            Button_test.Enabled = False
            add_to_log("** Started to - " & TextBox_conn_ip.Text & " method= " & connection_method)
            ' The command file is written once per Start, and plink re-reads it on every poll, so
            ' option changes take effect only after Stop/Start.
            write_commands_to_file()
            first_loop = True
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
            Button_start.Text = "Start"
            add_to_log("** Stoped to - " & TextBox_conn_ip.Text)
            TextBox_connection_status.Text = "Ready"
            Button_test.Enabled = True
            line_index1 = 0
            line_index2 = 0

        End If
    End Sub

    ''' <summary>
    ''' Builds plink's input script. For methods other than ssh it writes the password and then the
    ''' user name, each followed by CR. It adds "ena" plus the enable password when one is set, then
    ''' the configured commands verbatim, and for non-ssh methods a final "exit". ssh credentials go
    ''' on the command line instead. The file is overwritten each time.
    ''' </summary>
    Private Sub write_commands_to_file()
        Dim file_handler As New StreamWriter(working_dir & "\temp\commands.txt")
        If connection_method <> "ssh" Then
            file_handler.Write(Public_conn_pass & vbCr & Public_conn_user & vbCr)
        End If
        If Len(Public_conn_enable_pass) > 0 Then
            file_handler.Write("ena" & vbCr & Public_conn_enable_pass & vbCr)
        End If
        file_handler.Write(Public_commands_to_run)
        If connection_method <> "ssh" Then
            file_handler.Write(vbCr & "exit" & vbCr)
        End If
        file_handler.Close()

    End Sub


    ''' <summary>
    ''' Reads the whole output file, splits it on CR and rebuilds mac_table1/int_table1, then
    ''' compares them with the previous poll. Results go to RichTextBox1. A per-poll mark goes to
    ''' RichTextBox_status: "&lt;n&gt;F" when flaps were found, plus "-", "+" or "=" for the change
    ''' in MAC count.
    ''' </summary>
    Sub read_shell_output()
        Dim timestring As String = Date.Now.ToString & ": "
        Dim str_host_output As String
        Dim str_text As String = ""
        Dim file_handler As StreamReader
        Dim int_num_found As Integer = 0
        Dim str_mac_found As String
        Dim str_int_found As String
        Dim str_history_sign As String = ""
        Dim flap_found As Boolean
        Dim found_index As Boolean = False
        ' Local to this call, so SNMP rows are matched by index only within one output file.
        Dim oid_index_table(200000) As String
        Dim part_str() As String
        Dim temp_str1 As String
        Dim temp_str2 As String
        Dim str_flap_message As String
        Dim str_line As String
        Dim int_temp As Integer
        Dim int_temp1 As Integer

        ' Cannot-open returns without clearing need_to_read_shell_output, so the next tick, 500 ms
        ' later, tries the file again.
        'open the shell_output.txt file
        Try
            file_handler = New StreamReader(working_dir & "\temp\shell_output.txt")
        Catch objReaderStream As IOException
            Exit Sub
        End Try
        If connection_test = False Then
            ' Poll period in ms is the typed seconds times 1000 plus 200. For example "2" gives
            ' 2200. Val reads an empty or non-numeric entry as 0.
            Timer1.Interval = Val(TextBox_time_bp.Text) * 1000 + 200
        End If
        TextBox_connection_status.Text = "Reciving output"
        'read the output of the shell file
        str_host_output = file_handler.ReadToEnd
        'test if any output from host
        If Len(str_host_output) = 0 Then
            'if did not recive output the host is not responding
            str_host_output = "Error: Can't connect to host- " & TextBox_conn_ip.Text & " or host did not return any response"
            ' Empty output counts as a timeout. Clearing the flag makes the next tick launch a
            ' fresh poll, and the previous tables stay intact because the roll happens further
            ' down.
            need_to_read_shell_output = False
            add_to_log(str_host_output)
            If connection_test = False Then
                RichTextBox1.Text &= "."
                ' CDbl needs the counter boxes to hold numbers. Clear counters resets them to "0"
                ' for that reason.
                TextBox_connection_timeout_count.Text = CDbl(TextBox_connection_timeout_count.Text) + 1
            Else
                RichTextBox1.Text &= vbCrLf & str_host_output
            End If
            file_handler.Close()
            Exit Sub
        End If
        TextBox_connection_status.Text = "checking for flaps"

        'copy the old mac_table and int_table to mac_table2 and int_rable2 (rolling tables)

        For int_temp = 0 To line_index1 - 1
            mac_table2(int_temp) = mac_table1(int_temp)
            int_table2(int_temp) = int_table1(int_temp)
        Next
        line_index2 = line_index1
        line_index1 = 0
        'looking for flaps in output
        temp_table = Split(str_host_output, vbCr)

        ' In the SNMP path, removing the OID text leaves "<index><separator><value>". Interface
        ' rows and MAC rows whose index part is equal land in the same slot. For example, if
        ' Public_oid_int is "abc" with separator " = ", the line "abc.12 = 7" gives index ".12"
        ' and interface "7". A MAC row whose text yields ".12" then fills mac_table1 in that same
        ' slot.
        If connection_method = "snmp" Then
            For Each str_temp As String In temp_table
                str_line = str_temp
                str_line = Replace(str_line, vbLf, "")
                str_line = Trim(str_line)
                found_index = False
                ' Because of the ElseIf, a line containing both OID texts is treated as an
                ' interface row only.
                If InStr(str_line, Public_oid_int) > 0 Then
                    temp_str1 = Replace(str_line, Public_oid_int, "")
                    part_str = Split(temp_str1, Public_oid_int_separator)
                    ' Lines without the separator are skipped.
                    If part_str.Length > 1 Then
                        ' The lookup is a linear scan over every slot added so far, so matching
                        ' cost grows with the square of the row count.
                        For int_temp = 0 To line_index1
                            If StrComp(oid_index_table(int_temp), part_str(0)) = 0 Then
                                int_table1(int_temp) = part_str(1)
                                found_index = True
                                Exit For
                            End If
                        Next
                        ' An index seen for the first time opens a new slot. That slot's other
                        ' table entry is filled only if a matching row for the other OID follows.
                        If Not (found_index) Then
                            oid_index_table(line_index1) = part_str(0)
                            int_table1(line_index1) = part_str(1)
                            line_index1 += 1
                        End If
                    End If
                ElseIf InStr(str_line, Public_oid_mac) > 0 Then
                    temp_str1 = Replace(str_line, Public_oid_mac, "")
                    part_str = Split(temp_str1, Public_oid_mac_separator)
                    If part_str.Length > 1 Then
                        For int_temp = 0 To line_index1
                            If StrComp(oid_index_table(int_temp), part_str(0)) = 0 Then
                                mac_table1(int_temp) = part_str(1)
                                found_index = True
                                Exit For
                            End If
                        Next
                        If Not (found_index) Then
                            oid_index_table(line_index1) = part_str(0)
                            mac_table1(line_index1) = part_str(1)
                            line_index1 += 1
                        End If
                    End If
                End If
            Next
        Else
            ' In the text path a line counts only when the MAC regex and the interface regex both
            ' match it, and the first match of each is kept. A line with a MAC but no interface
            ' match is dropped.
            For Each str_line In temp_table
                'looking for macs in the line
                temp_str2 = func_regex(str_line, Public_mac_reg_regex)
                If Len(temp_str2) > 0 Then
                    'looking for interface index in the line (same line that mac was found)
                    temp_str1 = func_regex(str_line, Public_int_reg_regex)
                    If Len(temp_str1) > 0 Then
                        line_table(line_index1) = str_line
                        mac_table1(line_index1) = temp_str2
                        int_table1(line_index1) = temp_str1
                        line_index1 += 1
                    End If

                End If
            Next
        End If
        'compare the mac_table ( the tables created from the cmd output) 
        'with mac_table2 by each mac, looking for interface index flap
        ' flap_found keeps whether a flap was found or not

        If Not (first_loop) And Not (connection_test) Then
            For int_temp = 0 To line_index1 - 1
                str_mac_found = mac_table1(int_temp)
                str_int_found = int_table1(int_temp)
                For int_temp1 = 0 To line_index2 - 1

                    If mac_table2(int_temp1) = str_mac_found Then
                        If int_table2(int_temp1) <> str_int_found Then
                            TextBox_mac_flaps.Text = CDbl(TextBox_mac_flaps.Text) + 1
                            int_num_found += 1
                            str_flap_message = "**** Mac address " & str_mac_found & " flapped from interfae " & func_int_des(int_table2(int_temp1)) & " (index " & int_table2(int_temp1) & ") to interface " & func_int_des(str_int_found) & " (index " & str_int_found & ")"
                            str_text &= vbCrLf & timestring & str_flap_message
                            add_to_log(str_flap_message)
                            flap_found = True
                        End If
                    End If
                Next
            Next
            If flap_found Then
                str_text &= vbCrLf
                RichTextBox_status.Text &= int_num_found & "F"
            End If

            'checking if number of macs increased or decreasted
            If line_index1 > line_index2 Then
                TextBox_mac_new.Text = CDbl(TextBox_mac_new.Text) + line_index1 - line_index2
            End If
            If line_index1 < line_index2 Then
                TextBox_mac_disappears.Text = CDbl(TextBox_mac_disappears.Text) + line_index2 - line_index1

            End If
        Else
            ' Reached on the baseline read or during a test. After this, later reads compare.
            first_loop = False

        End If

        'if current_addresses <> line indes1 then mac table changed

        If Len(TextBox_mac_current_addresses.Text) > 0 Then
            If CDbl(TextBox_mac_current_addresses.Text) > line_index1 Then
                str_history_sign = "-"
            ElseIf CDbl(TextBox_mac_current_addresses.Text) < line_index1 Then
                str_history_sign = "+"
            Else
                str_history_sign = "="
            End If
        End If
        TextBox_mac_current_addresses.Text = line_index1
        'update min and max addresses
        If Len(TextBox_mac_max_addresses.Text) = 0 Then
            TextBox_mac_max_addresses.Text = line_index1
        ElseIf CDbl(TextBox_mac_max_addresses.Text) < line_index1 Then
            TextBox_mac_max_addresses.Text = line_index1
        End If
        If Len(TextBox_mac_min_addresses.Text) = 0 Then
            TextBox_mac_min_addresses.Text = line_index1
        ElseIf CDbl(TextBox_mac_min_addresses.Text) > line_index1 Then
            TextBox_mac_min_addresses.Text = line_index1
        End If
        add_to_log("Current macs=" & TextBox_mac_current_addresses.Text & " Min macs=" & TextBox_mac_min_addresses.Text & " Max macs=" & TextBox_mac_max_addresses.Text)

        str_host_output = vbCrLf & str_host_output
        If connection_test = False Then
            TextBox_connection_ok_count.Text = CDbl(TextBox_connection_ok_count.Text) + 1
        End If
        'testing if need to write debug info
        If connection_test Then
            If public_debug_mode Then
                str_text &= vbCr & timestring & "Test: connection output:"
                str_text &= vbCr & timestring & str_host_output
                str_text &= vbCr & "******************  Test  ********************" & vbCr
                str_text &= "****** Regex: mac addtress table *******" & vbCr
                For int_temp = 0 To line_index1 - 1
                    str_text &= "int[" & int_temp & "] = " & int_table1(int_temp)
                    str_text &= ", mac[" & int_temp & "]=" & mac_table1(int_temp)
                    str_text &= vbCr
                Next
                If line_index1 = 0 Then
                    str_text &= "No line from the session output maches BOTH int regex and mac regex" & vbCr
                End If
                If TextBox_int_des_status.Text = "0" Then
                    str_text &= "* Interface description table did not loaded, to manualy load click on Tools -> Load interfaces description" & vbCr
                End If
                str_text &= "* The mac addresses table can contain up to 20000 lines" & vbCr
                str_text &= "**********************************************" & vbCr
            End If

            str_text &= vbCr & timestring & "Found " & line_index1 & " mac addresses" & vbCr
        End If
        RichTextBox1.Text &= str_text

        file_handler.Close()
        If connection_test = False Then
            RichTextBox_status.Text &= str_history_sign
        End If
        ' Cleared only on this full-parse path. A missing file leaves the flag set so reading is
        ' retried 500 ms later.
        need_to_read_shell_output = False
        TextBox_connection_status.Text = "Done"
    End Sub

    ''' <summary>
    ''' Opens the log in append mode on every call and writes CRLF, then a timestamp and the
    ''' message, so each entry starts on a new line and no handle is held between calls.
    ''' </summary>
    Private Sub add_to_log(ByVal str_err As String)
        Dim file_handler As StreamWriter
        Dim timestring As String = Date.Now.ToString & ": "
        file_handler = New StreamWriter(working_dir & "\temp\flaps.log", True)
        file_handler.Write(vbCrLf & timestring & str_err)
        file_handler.Close()
    End Sub

    ''' <summary>
    ''' Looks up the description for an interface index given as text. Text that is not an integer,
    ''' or an index outside 0..200000, returns "". For example "12" returns int_des_table(12) and
    ''' "Gi0/1" returns "".
    ''' </summary>
    Private Function func_int_des(ByVal str_index As String) As String
        Dim int_index As Integer
        If Integer.TryParse(str_index, int_index) AndAlso int_index >= 0 AndAlso int_index <= UBound(int_des_table) Then
            Return int_des_table(int_index)
        End If
        Return ""
    End Function

    Private Function func_safe_host(ByVal str_host As String) As String
        If str_host Is Nothing Then
            Return ""
        End If
        Return Regex.Replace(str_host, "[^A-Za-z0-9\.\-:_]", "")
    End Function

    ''' <summary>
    ''' Builds a "cmd /c" line whose output is redirected into temp\shell_output.txt. The whole
    ''' command is wrapped in an extra pair of quotes so that cmd keeps the inner quoted tool and
    ''' file paths intact.
    ''' </summary>
    Private Sub connect_to_host()
        Dim is_second_walk As Boolean = False
        Dim str_shell_command As String
        Dim str_shell_command2 As String = ""
        Dim str_shell_setting As String = ""
        Dim str_shown_command As String = ""
        Dim str_shown_command2 As String = ""
        Dim str_commands_option = " -m "

        ' A second OID longer than two characters adds a second walk, whose output is appended
        ' with >> after the first.
        If Len(Public_oid_oid2) > 2 Then
            is_second_walk = True
        End If

        If connection_method = "snmp" Then
            ' An SNMP v1 walk with net-snmp's -Os option, which shortens OID names in each output
            ' line. The lines are later matched against Public_oid_int and Public_oid_mac, which
            ' are cut from these configured OIDs.
            str_shell_command = "cmd /c """"" & working_dir & "\tools\snmpwalk"" -Os -c " & public_conn_community & " -v 1 " & func_safe_host(TextBox_conn_ip.Text) & " " & Public_oid_oid & " > """ & working_dir & "\temp\shell_output.txt"""""
            If (is_second_walk) Then
                str_shell_command2 = "cmd /c """"" & working_dir & "\tools\snmpwalk"" -Os -c " & public_conn_community & " -v 1 " & func_safe_host(TextBox_conn_ip.Text) & " " & Public_oid_oid2 & " >> """ & working_dir & "\temp\shell_output.txt"""""

            End If
        Else
            ' Telnet feeds commands.txt to plink on standard input. ssh, rlogin and raw use
            ' plink's "-m" option to read remote commands from that file. Only ssh gets "-pw
            ' <password> <user>@" in front of the host.
            If connection_method = "telnet" Then
                str_commands_option = " < "
            ElseIf connection_method = "ssh" Then
                str_shell_setting = " -pw " & Public_conn_pass & " " & Public_conn_user & "@"
            ElseIf connection_method = "rlogin" Then
            ElseIf connection_method = "raw" Then
            End If
            str_shell_command = "cmd /c """"" & working_dir & "\tools\plink"" -" & connection_method & " " & str_shell_setting & func_safe_host(TextBox_conn_ip.Text) & str_commands_option & " """ & working_dir & "\temp\commands.txt"" > """ & working_dir & "\temp\shell_output.txt"""""
        End If

        ' The echoed command hides the community string or the password by plain text replacement,
        ' so the actual command is not changed.
        If Public_show_connection_command = True Then
            If connection_method = "snmp" Then
                str_shown_command = Replace(str_shell_command, public_conn_community, "******")
                If (is_second_walk) Then
                    str_shown_command2 = Replace(str_shell_command2, public_conn_community, "******")
                End If
            Else
                str_shown_command = Replace(str_shell_command, Public_conn_pass, "******")
            End If
            RichTextBox1.Text &= vbCr & str_shown_command & vbCr
            If (is_second_walk) Then
                RichTextBox1.Text &= vbCr & str_shown_command2 & vbCr
            End If
        End If
        ' Set before the process starts, so the next tick tries to read even if the command is
        ' still running. If the file cannot be opened yet, that read retries on the following
        ' tick.
        need_to_read_shell_output = True
        TextBox_connection_status.Text = "Connecting to host"
        If connection_method = "snmp" Then
            ' Shell's third argument is Wait. With two walks, the first is awaited so the second
            ' one's >> append comes after it. The second walk and all plink runs are not awaited.
            Shell(str_shell_command, AppWinStyle.Hide, is_second_walk)
            If is_second_walk Then
                Shell(str_shell_command2, AppWinStyle.Hide, False)
            End If
        Else
            Shell(str_shell_command, AppWinStyle.MinimizedNoFocus)
        End If
        TextBox_connection_status.Text = "waiting for host output"
    End Sub

    ''' <summary>
    ''' Builds a Regex from the pattern on every call and returns the text of the first match, or ""
    ''' when nothing matches. An invalid pattern throws ArgumentException.
    ''' </summary>
    Public Function func_regex(ByVal str As String, ByVal regex_str As String) As String

        Return New Regex(regex_str).Match(str).Value

    End Function

    ''' <summary>
    ''' Loads five config files from config\, using only the first line of each, with fields
    ''' separated by "&gt;==&gt;". A file that cannot be opened shows a message, logs it and stops
    ''' loading the rest. An empty file is reported, and loading continues with the next file.
    ''' </summary>
    Private Sub flaps_Form_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim str_line As String
        Dim file_content As String
        Dim str_part() As String
        Dim file_handler As StreamReader
        Dim err_str As String

        Try
            file_handler = New StreamReader(working_dir & "\config\oid.rgx")
        Catch objReaderStream As IOException
            'failed to open configuration file
            err_str = "Error: Can't open " & working_dir & "\config\oid.rgx"
            MessageBox.Show(err_str)
            add_to_log(err_str)
            Exit Sub
        End Try
        file_content = file_handler.ReadToEnd
        file_handler.Close()
        'testing if file ie empty
        If Len(file_content) = 0 Then
            'empty file
            err_str = "Error: Can't read " & working_dir & "\config\oid.rgx"
            MessageBox.Show(err_str)
            add_to_log(err_str)
        Else

            temp_table = Split(file_content, vbCr)
            str_line = temp_table(0)
            ' oid.rgx has 7 fields; missing ones are left empty. Fields 1, 3 and 5 lose their first
            ' five characters to form the text searched for in the output.
            str_part = Split(str_line, ">==>")
            ' Without the resize, a line with fewer separators would make the later field reads go
            ' out of range.
            ReDim Preserve str_part(6)
            Public_oid_name = str_part(0)
            Public_oid_oid = str_part(1)
            ' Mid from position 6 drops five characters, so Mid("abcdefgh", 6) gives "fgh".
            ' read_shell_output searches output lines for this shortened text and strips it out.
            Public_oid_int = Mid(Public_oid_oid, 6)
            Public_oid_int_separator = str_part(2)
            Public_oid_oid2 = str_part(3)
            Public_oid_mac = Mid(Public_oid_oid2, 6)
            Public_oid_mac_separator = str_part(4)
            Public_oid_oid3 = str_part(5)
            Public_oid_vlan = Mid(Public_oid_oid3, 6)
            Public_oid_vlan_separator = str_part(6)


        End If

        'load interface regex
        Try
            file_handler = New StreamReader(working_dir & "\config\int.rgx")
        Catch objReaderStream As IOException
            'failed to open configuration file
            err_str = "Error: Can't open " & working_dir & "\config\int.rgx"
            MessageBox.Show(err_str)
            add_to_log(err_str)
            Exit Sub
        End Try
        file_content = file_handler.ReadToEnd
        file_handler.Close()
        If Len(file_content) = 0 Then
            'empty file
            err_str = "Error: Can't read " & working_dir & "\config\int.rgx"
            MessageBox.Show(err_str)
            add_to_log(err_str)
        Else
            temp_table = Split(file_content, vbCr)
            str_line = temp_table(0)
            ' int.rgx and mac.rgx have 2 fields and int_des.rgx 3; missing ones are left empty.
            str_part = Split(str_line, ">==>")
            ReDim Preserve str_part(6)
            Public_int_reg_name = str_part(0)
            ' This pattern, together with the MAC regex, picks MAC/interface pairs out of non-SNMP
            ' output in read_shell_output.
            Public_int_reg_regex = str_part(1)

        End If
        'load interface description regex
        Try
            file_handler = New StreamReader(working_dir & "\config\int_des.rgx")
        Catch objReaderStream As IOException
            'failed to open configuration file
            err_str = "Error: Can't open " & working_dir & "\config\int_des.rgx"
            MessageBox.Show(err_str)
            add_to_log(err_str)
            Exit Sub
        End Try
        file_content = file_handler.ReadToEnd
        file_handler.Close()
        'testing if file ie empty
        If Len(file_content) = 0 Then
            'empty file
            err_str = "Error: Can't read " & working_dir & "\config\int_des.rgx"
            MessageBox.Show(err_str)
            add_to_log(err_str)
        Else

            temp_table = Split(file_content, vbCr)
            str_line = temp_table(0)
            str_part = Split(str_line, ">==>")
            ReDim Preserve str_part(6)
            Public_oid_int_des_name = str_part(0)
            ' load_int_names walks this OID. Its separator splits each returned line into the OID
            ' part, which carries the index, and the interface name.
            Public_oid_int_des_oid = str_part(1)
            Public_oid_int_des_separator = str_part(2)


        End If

        'laoding mac regex
        Try
            file_handler = New StreamReader(working_dir & "\config\mac.rgx")
        Catch objReaderStream As IOException
            'failed to open configuration file
            err_str = "Error: Can't open " & working_dir & "\config\mac.rgx"
            MessageBox.Show(err_str)
            add_to_log(err_str)
            Exit Sub
        End Try
        file_content = file_handler.ReadToEnd
        file_handler.Close()
        'testing if file ie empty
        If Len(file_content) = 0 Then
            'empty file
            err_str = "Error: Can't read " & working_dir & "\config\mac.rgx"
            MessageBox.Show(err_str)
            add_to_log(err_str)
        Else

            temp_table = Split(file_content, vbCr)
            str_line = temp_table(0)
            str_part = Split(str_line, ">==>")
            ReDim Preserve str_part(6)
            Public_mac_reg_name = str_part(0)
            Public_mac_reg_regex = str_part(1)

        End If
        'load int name parser
        Try
            file_handler = New StreamReader(working_dir & "\config\int_name_parser.rgx")
        Catch objReaderStream As IOException
            'failed to open configuration file
            err_str = "Error: Can't open " & working_dir & "\config\int_name_parser.rgx"
            MessageBox.Show(err_str)
            add_to_log(err_str)
            Exit Sub
        End Try
        file_content = file_handler.ReadToEnd
        file_handler.Close()
        'testing if file ie empty
        If Len(file_content) = 0 Then
            'empty file
            err_str = "Error: Can't read " & working_dir & "\config\int_name_parser.rgx"
            MessageBox.Show(err_str)
            add_to_log(err_str)
        Else
            ' func_load_int_names_read_output applies these strings in order and stops at the
            ' first empty one, so lines after a blank line have no effect.
            temp_table = Split(file_content, vbCr)
            ' Each line of this file is a string removed from interface names.
            ' public_int_names_to_parse grows to hold every line.
            If temp_table.Length > public_int_names_to_parse.Length Then ReDim public_int_names_to_parse(temp_table.Length - 1)
            temp_table.CopyTo(public_int_names_to_parse, 0)

        End If

    End Sub

    ''' <summary>
    ''' Parses the interface-description walk. In each line, the part before the separator is an OID
    ''' whose last dot-separated number is the interface index, and the part after it is the name.
    ''' For example "a.b.12&lt;sep&gt;Name" stores Name, with each parser string removed, at
    ''' int_des_table(12). Every stored line is counted, so repeated indexes count again.
    ''' </summary>
    Private Sub func_load_int_names_read_output()
        Dim str_line As String
        Dim str_host_output As String
        Dim str_text As String
        Dim file_handler As StreamReader
        Dim str_part() As String
        Dim oid_part() As String
        Dim highest_interface_id = 0
        Dim debug_output As String = ""
        Dim str_temp As String
        Dim int_parser_count As Integer = public_int_names_to_parse.Length()
        Dim temp_oid_int_des_name As String
        Dim interface_index As Integer
        Dim timestring As String = Date.Now.ToString & ": "
        Dim counter As Integer = 0
        Dim int_temp As Integer

        'open shell_out.txt file
        Try
            file_handler = New StreamReader(working_dir & "\temp\shell_output.txt")
        Catch objReaderStream As IOException
            'can't open shell_output file, failed to connect to host
            str_text = "Error: Can't connect to host- " & TextBox_conn_ip.Text & " or host did not return any response"
            add_to_log(str_text)
            RichTextBox1.Text &= vbCrLf & timestring & str_text
            Exit Sub
        End Try
        TextBox_connection_status.Text = "Reciving output"
        'read the session output from the file
        str_host_output = file_handler.ReadToEnd
        If Len(str_host_output) = 0 Then
            'if no output from host
            str_text = "Error: Can't connect to host- " & TextBox_conn_ip.Text & " or host did not return any response"
            add_to_log(str_text)
            RichTextBox1.Text &= vbCrLf & timestring & str_text
        Else
            temp_table = Split(str_host_output, vbCr)

            'searching to chech if this line contains vaild int and int info
            For Each str_temp In temp_table
                str_line = str_temp
                str_line = Replace(str_line, vbLf, "")
                str_line = Trim(str_line)

                str_part = Split(str_line, Public_oid_int_des_separator)
                oid_part = Split(str_part(0), ".")
                ' Skips lines whose OID has no dot or that lack the separator. It also skips lines
                ' whose last OID piece is not an integer in 0..200000.
                If UBound(oid_part) > 0 AndAlso UBound(str_part) > 0 AndAlso Integer.TryParse(oid_part(UBound(oid_part)), interface_index) AndAlso interface_index >= 0 AndAlso interface_index <= UBound(int_des_table) Then
                    temp_oid_int_des_name = str_part(1)
                    For int_temp = 0 To int_parser_count - 1

                        If Len(public_int_names_to_parse(int_temp)) > 0 Then
                            temp_oid_int_des_name = Replace(temp_oid_int_des_name, public_int_names_to_parse(int_temp), "")
                        Else
                            Exit For
                        End If
                    Next
                    int_des_table(interface_index) = temp_oid_int_des_name
                    counter += 1
                    If highest_interface_id < interface_index Then
                        highest_interface_id = interface_index
                    End If
                End If
            Next

            str_host_output = vbCrLf & str_host_output
        End If
        'check if need to write debug info
        If public_debug_mode = True Then
            debug_output &= vbCr & timestring & "Debug output:"
            debug_output &= vbCr & timestring & "Output: " & str_host_output

            debug_output &= vbCr & "******  interfaces names  table *******" & vbCr
            ' Lists every non-empty slot up to the highest index seen in this load. The table is
            ' wiped only when the host text changes, so earlier loads for the same host can also
            ' show.
            For int_temp = 0 To highest_interface_id

                If int_des_table(int_temp) <> "" Then
                    debug_output &= "int[" & int_temp & "]=" & int_des_table(int_temp)
                    debug_output &= vbCr
                End If
            Next
            If counter = 0 Then
                debug_output &= "No line from the session output maches int names." & vbCr
            End If
            debug_output &= "**********************************************" & vbCr
        End If
        debug_output &= vbCr & timestring & "Found " & counter & " Interfaces names"
        file_handler.Close()
        TextBox_connection_status.Text = "Done"
        RichTextBox1.Text &= debug_output
        TextBox_int_des_status.Text = CStr(counter)
        add_to_log("new interface names table contains " & counter & " interfaces")
        ' Green requires a highest index above 0, so a load that stored only index 0 still shows
        ' red.
        If highest_interface_id > 0 Then
            TextBox_int_des_status.ForeColor = Color.Green
        Else
            TextBox_int_des_status.ForeColor = Color.Red
        End If

    End Sub

    ''' <summary>
    ''' Fires on every keystroke. It discards the descriptions of the previous host and shows "0" in
    ''' red until names are loaded again.
    ''' </summary>
    Private Sub TextBox_conn_ip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_conn_ip.TextChanged

        Array.Clear(int_des_table, 0, int_des_table.Length)
        TextBox_int_des_status.Text = "0"
        TextBox_int_des_status.ForeColor = Color.Red

    End Sub

    Private Sub Menu_info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_info.Click
        My.Forms.flaps_dialog_help.Show()
    End Sub

    Private Sub Menu_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_about.Click
        My.Forms.AboutBox1.Show()
    End Sub

    Private Sub Menu_options_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_options.Click
        My.Forms.flaps_Dialog_options.Show()
    End Sub

    ''' <summary>
    ''' Current, max and min are set to "" rather than "0", so the next read seeds min and max and
    ''' gives no history sign. The other boxes get "0" so that CDbl keeps working.
    ''' </summary>
    Private Sub Menu_clear_counters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_clear_counters.Click
        add_to_log("Counters cleared")
        TextBox_mac_flaps.Text = "0"
        TextBox_mac_disappears.Text = "0"
        TextBox_mac_new.Text = "0"
        TextBox_connection_ok_count.Text = "0"
        TextBox_connection_timeout_count.Text = "0"
        TextBox_mac_current_addresses.Text = ""
        TextBox_mac_max_addresses.Text = ""
        TextBox_mac_min_addresses.Text = ""
        TextBox_connection_status.Text = "Ready"

    End Sub

    Private Sub Menu_clear_text_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_clear_text.Click
        RichTextBox1.Text = ""
        RichTextBox_status.Text = ""
    End Sub

    Private Sub Menu_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_exit.Click
        Close()
    End Sub

    Private Sub Menu_log_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_log.Click
        ' Opens the log in Notepad without waiting for it to close.
        Shell("notepad """ & working_dir & "\temp\flaps.log""", AppWinStyle.NormalFocus)
    End Sub

    ''' <summary>
    ''' A test first loads interface names through a blocking SNMP walk, whatever the method. It
    ''' then writes the command file for non-SNMP methods and launches one poll itself, so the first
    ''' tick reads the output. connection_test makes the next tick end the test.
    ''' </summary>
    Private Sub Button_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_test.Click
        Array.Clear(mac_table1, 0, 1999)
        Array.Clear(int_table1, 0, 1999)
        connection_test = True
        line_index1 = 0
        Button_test.Enabled = False
        Button_start.Enabled = False
        load_int_names()
        add_to_log("Test started to - " & TextBox_conn_ip.Text & " method= " & connection_method)
        If connection_method <> "snmp" Then
            write_commands_to_file()
        End If
        connect_to_host()
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Runs the description walk with Wait set to True, so the form stays busy until snmpwalk
    ''' exits. It then parses the output at once rather than through the timer. Start stays disabled
    ''' for the duration.
    ''' </summary>
    Private Sub load_int_names()
        Dim str_shell_command As String
        Dim str_shown_command As String = ""
        Button_start.Enabled = False
        add_to_log("Load interfaces names started to - " & TextBox_conn_ip.Text & " method= " & connection_method)

        str_shell_command = "cmd /c """"" & working_dir & "\tools\snmpwalk"" -Os -c " & public_conn_community & " -v 1 " & func_safe_host(TextBox_conn_ip.Text) & " " & Public_oid_int_des_oid & " > """ & working_dir & "\temp\shell_output.txt"""""
        If Public_show_connection_command = True Then
            str_shown_command = Replace(str_shell_command, public_conn_community, "******")

            RichTextBox1.Text &= vbCr & str_shown_command & vbCr
        End If

        TextBox_connection_status.Text = "Connecting to host"
        Shell(str_shell_command, AppWinStyle.Hide, True)

        TextBox_connection_status.Text = "waiting for host output"
        func_load_int_names_read_output()

        Button_start.Enabled = True

    End Sub

    ''' <summary>
    ''' Flips the menu check mark together with the shared flag that both output readers check
    ''' before writing debug dumps.
    ''' </summary>
    Private Sub Menu_debug_mode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_debug_mode.Click
        If Menu_debug_mode.Checked = False Then
            Menu_debug_mode.Checked = True
            public_debug_mode = True
        Else
            Menu_debug_mode.Checked = False
            public_debug_mode = False
        End If

    End Sub

    Private Sub Menu_load_int_names_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_load_int_names.Click
        load_int_names()

    End Sub

End Class

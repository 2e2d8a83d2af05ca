''' <summary>
''' Monitoring by a CLI session: options as the Options dialog stores them, the form's handlers,
''' cmd, tools\plink and the switch stand-in's CLI.
''' </summary>
Public Class CliTests
    ''' <summary>
    ''' Clicks the main window's Options menu and returns the default instance that click shows, so
    ''' the test edits the same dialog whose OK stores the settings.
    ''' </summary>
    Private Shared Function Options(form As flaps_Form_main) As flaps_Dialog_options
        form.Menu_options.PerformClick()
        Return flaps.My.Forms.flaps_Dialog_options
    End Function

    ''' <summary>Test, then Start with 0011.2233.4402 moved from port 1 to port 2 after the first poll.</summary>
    Private Shared Sub TestAndStart(form As flaps_Form_main)
        FourAddresses()
        form.Button_test.PerformClick()
        ' Test re-enables its button when it has finished, so waiting on Enabled waits for its
        ' result.
        WaitFor(Function() form.Button_test.Enabled)
        Assert.Contains("Found 4 mac addresses", form.RichTextBox1.Text)
        form.Button_start.PerformClick()
        ' The OK count rises once per completed poll; moving the address only after count 1 makes
        ' the first poll the baseline and the second the one that sees the move.
        WaitFor(Function() form.TextBox_connection_ok_count.Text = "1")
        MovedAddress()
        WaitFor(Function() form.TextBox_connection_ok_count.Text = "2")
        ' The second click on Start stops polling, so the counters checked below no longer change.
        form.Button_start.PerformClick()
        Assert.Equal("1", form.TextBox_mac_flaps.Text)
        ' A CLI poll has no loaded names: the port text matched by the interface regex shows in
        ' the index slot and both names stay empty.
        Assert.Contains("Mac address 0011.2233.4402 flapped from interfae  (index Gi0/1) to interface  (index Gi0/2)", form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub Telnet_test_finds_the_addresses_and_start_a_flap()
        Run(Sub()
                Dim form = Fresh()
                Dim dialog = Options(form)
                dialog.RadioButton_telnet.Checked = True
                dialog.OK_Button.PerformClick()
                TestAndStart(form)
            End Sub)
    End Sub

    <Fact>
    Public Sub Ssh_test_finds_the_addresses_and_start_a_flap_showing_the_command_without_password()
        Run(Sub()
                Dim form = Fresh()
                Dim dialog = Options(form)
                dialog.RadioButton_ssh.Checked = True
                dialog.TextBox_conn_user.Text = "flaps"
                dialog.TextBox_conn_pass.Text = "flaps"
                dialog.CheckBox_show_connection_command.Checked = True
                dialog.OK_Button.PerformClick()
                TestAndStart(form)
                ' With the show-command option on, the plink command line is written to the log
                ' with the password replaced by asterisks.
                Assert.Contains("-ssh  -pw ****** ", form.RichTextBox1.Text)
                Assert.DoesNotContain("-pw flaps", form.RichTextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Commands_file_holds_the_login_and_exit_for_telnet_but_not_for_ssh()
        Run(Sub()
                Dim form = Fresh()
                Dim dialog = Options(form)
                dialog.RadioButton_telnet.Checked = True
                dialog.TextBox_conn_user.Text = "admin"
                dialog.TextBox_conn_pass.Text = "secret"
                dialog.TextBox_conn_enable_pass.Text = "enable"
                dialog.OK_Button.PerformClick()
                Dim commands = Path.Combine(folder, "temp", "commands.txt")
                ' Start then an immediate Stop is enough here, since only the commands file is
                ' checked and it is written once Start is clicked.
                form.Button_start.PerformClick()
                form.Button_start.PerformClick()
                ' For telnet the file holds password, user, "ena", enable password, the commands
                ' and exit, each ended by a carriage return; for ssh the login travels on the
                ' plink command line instead.
                Assert.Equal("secret" & vbCr & "admin" & vbCr & "ena" & vbCr & "enable" & vbCr & "show arp" & vbCr & "exit" & vbCr, File.ReadAllText(commands))
                dialog = Options(form)
                dialog.RadioButton_ssh.Checked = True
                dialog.OK_Button.PerformClick()
                form.Button_start.PerformClick()
                form.Button_start.PerformClick()
                ' For ssh only the enable step and the commands remain, and the last line has no
                ' closing carriage return.
                Assert.Equal("ena" & vbCr & "enable" & vbCr & "show arp", File.ReadAllText(commands))
            End Sub)
    End Sub

    <Fact>
    Public Sub A_line_matching_only_one_of_the_two_regexes_is_dropped()
        Run(Sub()
                Dim form = Fresh()
                ' Setting the module field directly skips the Options dialog; Poll then hands
                ' canned output to the reading half without running any command.
                connection_method = "telnet"
                form.Button_start.PerformClick()
                Poll(form, "switch>show arp",
                     "Internet  -   0  0011.2233.4401  ARPA   Gi0/1",
                     "Internet  -   0  0011.2233.4402  ARPA   Vlan1",
                     "Gi0/3 is up, line protocol is up")
                form.Button_start.PerformClick()
                ' Only the first line has both a MAC and a Gi port; the Vlan1 line gives a MAC but
                ' no interface match and the status line gives no MAC, so a single address is
                ' counted.
                Assert.Equal("1", form.TextBox_mac_current_addresses.Text)
            End Sub)
    End Sub
End Class

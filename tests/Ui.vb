Imports System.Collections.Concurrent
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests' form work on one thread, as the program runs it: the forms' default instances
''' and the poll timer belong to the thread that made them. The program's working folder is a new
''' folder holding temp\, tools\ and config\, which is copied afresh for every test.
''' </summary>
Public Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly shipped As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "flaps-tests-" & Guid.NewGuid().ToString("N"))
    ' The switch stand-in's table (stubs/switch), read afresh on every request.
    Public ReadOnly table As String = Path.Combine(If(Environment.GetEnvironmentVariable("FLAPS_SWITCH_DIR"), "/tmp/flaps-switch"), "table")

    Sub New()
        Directory.CreateDirectory(Path.Combine(folder, "temp"))
        Directory.CreateDirectory(Path.Combine(folder, "tools"))
        For Each tool In Directory.GetFiles(Path.Combine(shipped, "tools"))
            File.Copy(tool, Path.Combine(folder, "tools", Path.GetFileName(tool)))
        Next
        ' flaps_Module_main takes working_dir from the current directory when it is first used.
        Environment.CurrentDirectory = folder
        Dim thread As New Thread(Sub()
                                     For Each item In work.GetConsumingEnumerable()
                                         item()
                                     Next
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
    End Sub

    ''' <summary>Runs body on the form thread and throws what it threw.</summary>
    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Closes every window and sets the settings back as at the start, then opens a new main window
    ''' with the IP box on 127.0.0.1 and a poll period of 0 seconds.
    ''' </summary>
    Public Function Fresh() As flaps_Form_main
        Directory.CreateDirectory(Path.Combine(folder, "config"))
        For Each f In Directory.GetFiles(Path.Combine(shipped, "config"))
            File.Copy(f, Path.Combine(folder, "config", Path.GetFileName(f)), True)
        Next
        With flaps.My.Forms
            .flaps_Form_main = Nothing
            .flaps_Dialog_options = Nothing
            .flaps_Dialog_oid = Nothing
            .flaps_Dialog_int = Nothing
            .flaps_Dialog_mac = Nothing
            .flaps_Dialog1_int_des = Nothing
            .flaps_dialog_help = Nothing
            .flaps_Dialog_oid_help = Nothing
            .AboutBox1 = Nothing
        End With
        connection_method = "snmp"
        public_conn_community = "public"
        Public_conn_user = Nothing
        Public_conn_pass = Nothing
        Public_conn_enable_pass = Nothing
        Public_show_connection_command = False
        public_debug_mode = False
        Public_commands_to_run = "show arp"
        Array.Clear(public_int_names_to_parse, 0, public_int_names_to_parse.Length)
        Dim form = flaps.My.Forms.flaps_Form_main
        form.Show()
        form.TextBox_conn_ip.Text = "127.0.0.1"
        form.TextBox_time_bp.Text = "0"
        Return form
    End Function

    ''' <summary>Lets the windows' messages and timer run until condition holds; fails after 30 s.</summary>
    Public Sub WaitFor(condition As Func(Of Boolean))
        Dim limit = Date.Now.AddSeconds(30)
        Do Until condition()
            If Date.Now > limit Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Runs body, closing each message box that it shows; returns the boxes' texts in order.</summary>
    Public Function Answering(body As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                           texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            body()
        End Using
        Return texts
    End Function

    ''' <summary>Writes the switch stand-in's table: one line a port, "number name MAC MAC ...".</summary>
    Public Sub SetTable(ParamArray ports() As String)
        File.WriteAllLines(table, ports)
    End Sub

    Public Sub FourAddresses()
        SetTable("1 Gi0/1 0011.2233.4401 0011.2233.4402", "2 Gi0/2 0011.2233.4403", "3 Gi0/3 0011.2233.4404", "4 Gi0/4")
    End Sub

    ''' <summary>The table after 0011.2233.4402 moved from port 1 to port 2.</summary>
    Public Sub MovedAddress()
        SetTable("1 Gi0/1 0011.2233.4401", "2 Gi0/2 0011.2233.4403 0011.2233.4402", "3 Gi0/3 0011.2233.4404", "4 Gi0/4")
    End Sub

    ''' <summary>Hands lines to the poll's reading half as if a command had written them.</summary>
    Public Sub Poll(form As flaps_Form_main, ParamArray lines() As String)
        File.WriteAllText(Path.Combine(folder, "temp", "shell_output.txt"), String.Join(vbCrLf, lines))
        form.read_shell_output()
    End Sub
End Module

Module flaps_Module_main
    ''' <summary>
    ''' Captured once, when the module is first used. Later changes to the current directory do not
    ''' update it.
    ''' </summary>
    Public working_dir As String = System.Environment.CurrentDirectory
    ''' <summary>
    ''' The bound is the top index: the current poll's tables hold 20001 entries (0 to 20000), as
    ''' the main form's rolling tables do.
    ''' </summary>
    Public mac_table1(20000) As String
    Public int_table1(20000) As String
    ''' <summary>
    ''' Defaults to SNMP until something assigns another method.
    ''' </summary>
    Public connection_method As String = "snmp"
    ''' <summary>
    ''' Starts with 1001 entries (0 to 1000); the start and the options dialog make it longer when
    ''' the parser list needs it.
    ''' </summary>
    Public public_int_names_to_parse(1000) As String
    Public Public_conn_pass As String 'password used to log onto the switch when using ssh/or telnet
    Public Public_conn_user As String 'username used to log onto the switch when using ssh/or telnet
    Public Public_conn_enable_pass As String 'enable password used to enter privlage context on the switch
    Public Public_show_connection_command As Boolean ' show all the connection commands or not?
    Public public_debug_mode As Boolean

    ' COMMANDS ( arp table/show run int)
    Public Public_commands_to_run As String = "show arp"
    'end run on command strings
    ' the all ampsersand - interface descriptions .
    Public Public_oid_int_des_name As String
    Public Public_oid_int_des_oid As String
    Public Public_oid_int_des_separator As String
    ' interface oids , regex and info
    Public Public_int_reg_name As String
    Public Public_int_reg_regex As String
    ' MAC reg and names
    Public Public_mac_reg_name As String
    Public Public_mac_reg_regex As String
    ' oids - relationships
    Public Public_oid_name As String
    Public Public_oid_oid As String
    Public Public_oid_int As String
    Public Public_oid_int_separator As String
    Public Public_oid_oid2 As String
    Public Public_oid_mac As String
    Public Public_oid_mac_separator As String
    Public Public_oid_oid3 As String
    Public Public_oid_vlan As String
    Public Public_oid_vlan_separator As String
    Public public_conn_community As String = "public" ' snmp commu string
End Module

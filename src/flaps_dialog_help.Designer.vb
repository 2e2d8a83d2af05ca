<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class flaps_dialog_help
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
        Me.RichTextBox_help = New System.Windows.Forms.RichTextBox()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RichTextBox_help
        '
        Me.RichTextBox_help.Location = New System.Drawing.Point(12, 12)
        Me.RichTextBox_help.Name = "RichTextBox_help"
        Me.RichTextBox_help.ReadOnly = True
        Me.RichTextBox_help.Size = New System.Drawing.Size(560, 380)
        Me.RichTextBox_help.TabIndex = 1
        Me.RichTextBox_help.Text = "flaps watches one switch for MAC address flaps: a MAC address that the switch learns on one interface in one poll and on another interface in the next poll." & vbCrLf & vbCrLf & _
            "IP address: the switch to watch. Editing it clears the interface names loaded for the last address." & vbCrLf & _
            "Connect every (seconds): the poll period." & vbCrLf & vbCrLf & _
            "Test: loads the interface names, reads the MAC table once and reports ""Found N mac addresses"". With Tools -> Debug mode the output and the interface and MAC tables are listed too." & vbCrLf & _
            "Start: reads the MAC table every poll period, by SNMP (snmpwalk of the interface OID and the MAC OID, joined by OID index) or by a Telnet/SSH session (the script's output, each line matching both the MAC regex and the interface regex). The first poll only fills the tables; every later poll is compared with the one before. Stop ends the polling." & vbCrLf & vbCrLf & _
            "MAC warnings" & vbCrLf & _
            "  Flaps: MAC addresses found on another interface than in the poll before. Each flap is written to the text window and to the log with both interfaces." & vbCrLf & _
            "  disappears: how many addresses fewer than in the poll before." & vbCrLf & _
            "  new: how many addresses more than in the poll before." & vbCrLf & _
            "Connection" & vbCrLf & _
            "  OK count: polls that returned output." & vbCrLf & _
            "  Timeout count: polls that returned no output." & vbCrLf & _
            "MAC info: the current, minimum and maximum number of addresses." & vbCrLf & _
            "Int names: how many interface names are loaded; green when loaded, red when not." & vbCrLf & vbCrLf & _
            "History line, one sign a poll:" & vbCrLf & _
            "  =   as many addresses as before" & vbCrLf & _
            "  +   more addresses than before" & vbCrLf & _
            "  -   fewer addresses than before" & vbCrLf & _
            "  nF  n flaps in that poll" & vbCrLf & _
            "A poll with no output (timeout) adds a . to the text window." & vbCrLf & vbCrLf & _
            "Menus" & vbCrLf & _
            "  File -> Exit: closes flaps." & vbCrLf & _
            "  Edit -> Clear counters: sets the counters back to 0. Clear text: empties the text window and the history line." & vbCrLf & _
            "  View -> Log: opens temp\flaps.log." & vbCrLf & _
            "  Tools -> Load interfaces names: reads the interface names (ifDescr) by SNMP and removes the parser strings from them." & vbCrLf & _
            "  Tools -> Options: connection method, community, login, script, patterns and the interface names parser. Nothing is changed while running or testing." & vbCrLf & _
            "  Tools -> Debug mode: lists the output and the tables at Test and at Load interfaces names." & vbCrLf & _
            "  Help -> Info: this window. Help -> About: the version."
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(497, 400)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'flaps_dialog_help
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 435)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.RichTextBox_help)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "flaps_dialog_help"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Info"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextBox_help As System.Windows.Forms.RichTextBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
End Class

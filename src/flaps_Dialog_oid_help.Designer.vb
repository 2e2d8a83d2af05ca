<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class flaps_Dialog_oid_help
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
        Me.RichTextBox_help.Size = New System.Drawing.Size(560, 260)
        Me.RichTextBox_help.TabIndex = 1
        Me.RichTextBox_help.Text = "Each row of this window is one MAC OID set, for one kind of switch." & vbCrLf & vbCrLf & _
            "Name: the name of the set, shown in Tools -> Options -> Settings." & vbCrLf & _
            "Interfaces OID and Separator: the OID whose walk gives the interface (port) of each MAC address, and the text that stands between the OID index and the value in snmpwalk's output, for example 1.3.6.1.2.1.17.4.3.1.2 and "" = INTEGER: ""." & vbCrLf & _
            "MAC addresses OID and Separator: the OID whose walk gives the MAC addresses, and its separator, for example 1.3.6.1.2.1.17.4.3.1.1 and "" = Hex-STRING: ""." & vbCrLf & _
            "VLAN OID and Separator: the OID of the VLANs and its separator (not supported yet)." & vbCrLf & vbCrLf & _
            "The first five characters of each OID are dropped to form the text searched for in snmpwalk's output, so 1.3.6.1.2.1.17.4.3.1.2 is found as .1.2.1.17.4.3.1.2. What follows that text up to the separator is the OID index; an interface line and a MAC line with the same index belong together." & vbCrLf & vbCrLf & _
            "Set: the button at the end of a row makes that row the active set, saves all rows and closes the window." & vbCrLf & _
            "Apply saves all rows, OK saves them and closes, Cancel closes without saving."
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(497, 280)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'flaps_Dialog_oid_help
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 315)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.RichTextBox_help)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "flaps_Dialog_oid_help"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "OID help"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextBox_help As System.Windows.Forms.RichTextBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
End Class

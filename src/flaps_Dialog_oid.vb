''' <summary>
''' Lets the user edit six rows of settings, each holding a name, three OID texts and three
''' separators, stored one row per line in config\oid.rgx under the current directory. The Load
''' handler reads the file into the six rows of text boxes, and save_reg writes every row back in
''' the same field order. Each numbered row button copies its row into the shared Public_oid_*
''' variables and into the options dialog's text box, then saves and closes. working_dir is set only
''' in the Load handler, and save_reg builds its path from it.
''' </summary>
Public Class flaps_Dialog_oid
    ''' <summary>
    ''' Holds the process's current directory as it was at load time, so later changes to the
    ''' current directory do not move the file that is saved.
    ''' </summary>
    Dim working_dir As String
    ''' <summary>
    ''' Saves all six rows and closes with an OK result, but sets none of the shared Public_oid_*
    ''' values.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        save_reg()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' Writes each row as its seven fields joined by "&gt;==&gt;" and ended by a lone carriage
    ''' return, the same separators the Load handler splits on. For example, fields "x",
    ''' "1.3.6.1.2.1.2", ".", and so on give "x&gt;==&gt;1.3.6.1.2.1.2&gt;==&gt;.&gt;==&gt;..."
    ''' followed by vbCr.
    ''' </summary>
    Sub save_reg()
        Dim objWriter As System.IO.StreamWriter
        ' Creating the writer replaces any existing file. An IOException here shows a message and
        ' returns without writing anything.
        Try
            objWriter = New System.IO.StreamWriter(working_dir & "\config\oid.rgx")
        Catch Excep As System.IO.IOException
            MessageBox.Show("Error: Can't write INI file")
            Exit Sub
        End Try
        ' Field order must match the str_part indexes the Load handler reads, or values come back
        ' in the wrong boxes on the next load.
        objWriter.Write(TextBox_n1.Text & ">==>" & TextBox_o1_1.Text & ">==>" & TextBox_is1.Text & ">==>" & TextBox_o2_1.Text & ">==>" & TextBox_ms1.Text & ">==>" & TextBox_o3_1.Text & ">==>" & TextBox_vs1.Text & vbCr)
        objWriter.Write(TextBox_n2.Text & ">==>" & TextBox_o1_2.Text & ">==>" & TextBox_is2.Text & ">==>" & TextBox_o2_2.Text & ">==>" & TextBox_ms2.Text & ">==>" & TextBox_o3_2.Text & ">==>" & TextBox_vs2.Text & vbCr)
        objWriter.Write(TextBox_n3.Text & ">==>" & TextBox_o1_3.Text & ">==>" & TextBox_is3.Text & ">==>" & TextBox_o2_3.Text & ">==>" & TextBox_ms3.Text & ">==>" & TextBox_o3_3.Text & ">==>" & TextBox_vs3.Text & vbCr)
        objWriter.Write(TextBox_n4.Text & ">==>" & TextBox_o1_4.Text & ">==>" & TextBox_is4.Text & ">==>" & TextBox_o2_4.Text & ">==>" & TextBox_ms4.Text & ">==>" & TextBox_o3_4.Text & ">==>" & TextBox_vs4.Text & vbCr)
        objWriter.Write(TextBox_n5.Text & ">==>" & TextBox_o1_5.Text & ">==>" & TextBox_is5.Text & ">==>" & TextBox_o2_5.Text & ">==>" & TextBox_ms5.Text & ">==>" & TextBox_o3_5.Text & ">==>" & TextBox_vs5.Text & vbCr)
        objWriter.Write(TextBox_n6.Text & ">==>" & TextBox_o1_6.Text & ">==>" & TextBox_is6.Text & ">==>" & TextBox_o2_6.Text & ">==>" & TextBox_ms6.Text & ">==>" & TextBox_o3_6.Text & ">==>" & TextBox_vs6.Text & vbCr)
        ' Closing flushes the buffered text, so the file holds all six lines only after this call.
        objWriter.Close()
    End Sub
    ''' <summary>
    ''' Closes without saving, so edits made since the last save are dropped.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the six rows from the file. On any open error or an empty file it shows a message and
    ''' leaves the boxes as designed.
    ''' </summary>
    Private Sub flaps_Dialog_oid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objREader As System.IO.StreamReader
        Dim strInput As String
        Dim str_part() As String
        Dim file_lines() As String
        Dim i As Integer
        ' Captured here and reused by every later save_reg call from this dialog.
        working_dir = System.Environment.CurrentDirectory
        Try
            objREader = New System.IO.StreamReader(working_dir & "\config\oid.rgx")
        Catch Excep As System.IO.IOException
            MessageBox.Show("Error: Can't open INI file")
            Exit Sub
        End Try

        ' The whole file is read at once and the reader is closed before parsing, so the file is
        ' not held open while the boxes are filled.
        strInput = objREader.ReadToEnd()
        objREader.Close()

        If Len(strInput) = 0 Then
            MessageBox.Show("Error: Can't read INI file")
            Exit Sub
        End If

        ' Because save_reg ends every line with vbCr, a saved file splits into seven pieces, and
        ' the seventh is an empty string after the last separator.
        file_lines = Split(strInput, vbCr)
        For Each str_line As String In file_lines
            i = i + 1
            ' Fields missing from one of the first six rows leave their boxes empty.
            str_part = Split(str_line, ">==>")
            ' Fixes the array at seven elements, indexes 0 to 6. A line with nine fields keeps
            ' only its first seven, so fields past the seventh are never shown.
            ReDim Preserve str_part(6)
            ' i counts lines from 1, so the first line fills row 1 and the sixth fills row 6.
            Select Case i
                Case 1
                    TextBox_n1.Text = str_part(0)
                    TextBox_o1_1.Text = str_part(1)
                    TextBox_is1.Text = str_part(2)
                    TextBox_o2_1.Text = str_part(3)
                    TextBox_ms1.Text = str_part(4)
                    TextBox_o3_1.Text = str_part(5)
                    TextBox_vs1.Text = str_part(6)

                Case 2
                    TextBox_n2.Text = str_part(0)
                    TextBox_o1_2.Text = str_part(1)
                    TextBox_is2.Text = str_part(2)
                    TextBox_o2_2.Text = str_part(3)
                    TextBox_ms2.Text = str_part(4)
                    TextBox_o3_2.Text = str_part(5)
                    TextBox_vs2.Text = str_part(6)

                Case 3
                    TextBox_n3.Text = str_part(0)
                    TextBox_o1_3.Text = str_part(1)
                    TextBox_is3.Text = str_part(2)
                    TextBox_o2_3.Text = str_part(3)
                    TextBox_ms3.Text = str_part(4)
                    TextBox_o3_3.Text = str_part(5)
                    TextBox_vs3.Text = str_part(6)

                Case 4
                    TextBox_n4.Text = str_part(0)
                    TextBox_o1_4.Text = str_part(1)
                    TextBox_is4.Text = str_part(2)
                    TextBox_o2_4.Text = str_part(3)
                    TextBox_ms4.Text = str_part(4)
                    TextBox_o3_4.Text = str_part(5)
                    TextBox_vs4.Text = str_part(6)

                Case 5
                    TextBox_n5.Text = str_part(0)
                    TextBox_o1_5.Text = str_part(1)
                    TextBox_is5.Text = str_part(2)
                    TextBox_o2_5.Text = str_part(3)
                    TextBox_ms5.Text = str_part(4)
                    TextBox_o3_5.Text = str_part(5)
                    TextBox_vs5.Text = str_part(6)

                Case 6
                    TextBox_n6.Text = str_part(0)
                    TextBox_o1_6.Text = str_part(1)
                    TextBox_is6.Text = str_part(2)
                    TextBox_o2_6.Text = str_part(3)
                    TextBox_ms6.Text = str_part(4)
                    TextBox_o3_6.Text = str_part(5)
                    TextBox_vs6.Text = str_part(6)

                ' The seventh piece, whether it is the trailing empty one or a real seventh line,
                ' ends the load, so only six rows are ever read.
                Case Else
                    Exit Sub
            End Select
        Next str_line
    End Sub

    ''' <summary>
    ''' Saves the current text without closing and without touching the shared values.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        save_reg()
    End Sub

    ''' <summary>
    ''' Makes row 1 the active choice: copies its name, OIDs and separators into the shared
    ''' variables, then saves every row and closes. The handlers for Button2 to Button6 do the same
    ''' for their rows.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Public_oid_name = TextBox_n1.Text
        ' Sets the text box on the options dialog's default instance so that the chosen name
        ' appears there at once.
        flaps_Dialog_options.TextBox_oid_reg.Text = TextBox_n1.Text
        Public_oid_oid = TextBox_o1_1.Text
        ' Drops the first five characters of the OID text; a shorter or empty text gives "". For
        ' example, "1.3.6.1.2.1" gives ".1.2.1".
        Public_oid_int = Mid(Public_oid_oid, 6)
        Public_oid_int_separator = TextBox_is1.Text
        Public_oid_oid2 = TextBox_o2_1.Text
        ' Same five-character drop as for the first OID, applied to the second.
        Public_oid_mac = Mid(Public_oid_oid2, 6)
        Public_oid_mac_separator = TextBox_ms1.Text
        Public_oid_oid3 = TextBox_o3_1.Text
        ' Same five-character drop, applied to the third OID.
        Public_oid_vlan = Mid(Public_oid_oid3, 6)
        Public_oid_vlan_separator = TextBox_vs1.Text
        ' The Close that follows sets no DialogResult, and a modal caller then sees Cancel even
        ' though the row was applied.
        save_reg()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Applies row 2 as Button1 does for row 1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Public_oid_name = TextBox_n2.Text
        flaps_Dialog_options.TextBox_oid_reg.Text = TextBox_n2.Text
        Public_oid_oid = TextBox_o1_2.Text
        Public_oid_int = Mid(Public_oid_oid, 6)
        Public_oid_int_separator = TextBox_is2.Text
        Public_oid_oid2 = TextBox_o2_2.Text
        Public_oid_mac = Mid(Public_oid_oid2, 6)
        Public_oid_mac_separator = TextBox_ms2.Text
        Public_oid_oid3 = TextBox_o3_2.Text
        Public_oid_vlan = Mid(Public_oid_oid3, 6)
        Public_oid_vlan_separator = TextBox_vs2.Text
        save_reg()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Applies row 3 in the same way.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Public_oid_name = TextBox_n3.Text
        flaps_Dialog_options.TextBox_oid_reg.Text = TextBox_n3.Text
        Public_oid_oid = TextBox_o1_3.Text
        Public_oid_int = Mid(Public_oid_oid, 6)
        Public_oid_int_separator = TextBox_is3.Text
        Public_oid_oid2 = TextBox_o2_3.Text
        Public_oid_mac = Mid(Public_oid_oid2, 6)
        Public_oid_mac_separator = TextBox_ms3.Text
        Public_oid_oid3 = TextBox_o3_3.Text
        Public_oid_vlan = Mid(Public_oid_oid3, 6)
        Public_oid_vlan_separator = TextBox_vs3.Text
        save_reg()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Applies row 4 in the same way.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Public_oid_name = TextBox_n4.Text
        flaps_Dialog_options.TextBox_oid_reg.Text = TextBox_n4.Text
        Public_oid_oid = TextBox_o1_4.Text
        Public_oid_int = Mid(Public_oid_oid, 6)
        Public_oid_int_separator = TextBox_is4.Text
        Public_oid_oid2 = TextBox_o2_4.Text
        Public_oid_mac = Mid(Public_oid_oid2, 6)
        Public_oid_mac_separator = TextBox_ms4.Text
        Public_oid_oid3 = TextBox_o3_4.Text
        Public_oid_vlan = Mid(Public_oid_oid3, 6)
        Public_oid_vlan_separator = TextBox_vs4.Text
        save_reg()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Applies row 5 in the same way.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Public_oid_name = TextBox_n5.Text
        flaps_Dialog_options.TextBox_oid_reg.Text = TextBox_n5.Text
        Public_oid_oid = TextBox_o1_5.Text
        Public_oid_int = Mid(Public_oid_oid, 6)
        Public_oid_int_separator = TextBox_is5.Text
        Public_oid_oid2 = TextBox_o2_5.Text
        Public_oid_mac = Mid(Public_oid_oid2, 6)
        Public_oid_mac_separator = TextBox_ms5.Text
        Public_oid_oid3 = TextBox_o3_5.Text
        Public_oid_vlan = Mid(Public_oid_oid3, 6)
        Public_oid_vlan_separator = TextBox_vs5.Text
        save_reg()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Applies row 6 in the same way.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Public_oid_name = TextBox_n6.Text
        flaps_Dialog_options.TextBox_oid_reg.Text = TextBox_n6.Text
        Public_oid_oid = TextBox_o1_6.Text
        Public_oid_int = Mid(Public_oid_oid, 6)
        Public_oid_int_separator = TextBox_is6.Text
        Public_oid_oid2 = TextBox_o2_6.Text
        Public_oid_mac = Mid(Public_oid_oid2, 6)
        Public_oid_mac_separator = TextBox_ms6.Text
        Public_oid_oid3 = TextBox_o3_6.Text
        Public_oid_vlan = Mid(Public_oid_oid3, 6)
        Public_oid_vlan_separator = TextBox_vs6.Text
        save_reg()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the help form modelessly through its default instance, so it can stay open beside this
    ''' dialog.
    ''' </summary>
    Private Sub Button_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_help.Click
        flaps_Dialog_oid_help.Show()
    End Sub
End Class

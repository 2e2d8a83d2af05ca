''' <summary>
''' Dialog that edits up to six named regular expressions kept in config\mac.rgx under the process's
''' current directory. Load fills the paired name and regex boxes from that file; save_reg writes
''' all six pairs back, and OK, Button7 and each numbered selection button call it. Buttons 1 to 6
''' also copy their pair into Public_mac_reg_name and Public_mac_reg_regex before closing.
''' working_dir is set only in Load, so save_reg depends on Load having run first.
''' </summary>
Public Class flaps_Dialog_mac

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Saving comes before the result is set, so the file holds the current box contents
        ' whenever OK is returned.
        save_reg()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Set once in the Load handler and read by save_reg to build the file path.
    ''' </summary>
    Dim working_dir As String
    Public Sub save_reg()

        ' Each entry is written as name>==>regex, ended by a bare carriage return, which is the
        ' separator Load splits on.
        Dim FILE_NAME As String = working_dir & "\config\mac.rgx"

        Dim objWriter As System.IO.StreamWriter
        Try
            ' The StreamWriter constructor creates or overwrites the file, so every save rewrites
            ' all six lines. Only an IOException is caught, and then nothing is written.
            objWriter = New System.IO.StreamWriter(FILE_NAME)
        Catch ex As System.IO.IOException
            MessageBox.Show("Error: Can't write INI file")
            Return
        End Try

        objWriter.Write(TextBox_n1.Text + ">==>" + TextBox_r1.Text + vbCr)
        objWriter.Write(TextBox_n2.Text + ">==>" + TextBox_r2.Text + vbCr)
        objWriter.Write(TextBox_n3.Text + ">==>" + TextBox_r3.Text + vbCr)
        objWriter.Write(TextBox_n4.Text + ">==>" + TextBox_r4.Text + vbCr)
        objWriter.Write(TextBox_n5.Text + ">==>" + TextBox_r5.Text + vbCr)
        objWriter.Write(TextBox_n6.Text + ">==>" + TextBox_r6.Text + vbCr)

        objWriter.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Edits are not saved here unless Button7 was used earlier.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub flaps_Dialog_mac_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim sStreamReader As System.IO.StreamReader
        Dim str_list() As String
        Dim file_lines() As String
        Dim rowcount As Integer
        Dim buffer As String
        Dim str_line As String

        ' The file location follows whatever the current directory is when the dialog loads.
        working_dir = Environment.CurrentDirectory

        Try
            sStreamReader = New System.IO.StreamReader(working_dir & "\config\mac.rgx")
        Catch ex As System.IO.IOException
            ' Cad not open file
            MessageBox.Show("Error: Can't open INI file")
            Return
        End Try

        buffer = sStreamReader.ReadToEnd
        sStreamReader.Close()
        ' An empty file shows a message and leaves the boxes at their designer values.
        If Len(buffer) = 0 Then
            'Empty file
            MessageBox.Show("Error: Can't read INI file")
            Return
        End If

        ' Because save_reg ends every line with vbCr, six saved lines split into seven elements,
        ' and the last one is empty.
        file_lines = Split(buffer, vbCr) ' the buffer is splited into lines

        For Each str_line In file_lines ' Each line goes to str_line, which is clipped into pieces in str_list()
            rowcount = rowcount + 1 ' counts the lines

            ' A line without ">==>" leaves its regex box empty.
            str_list = Split(str_line, ">==>") ' Spliting the lines to peaces
            ' This makes str_list exactly two elements long. A missing separator pads it with
            ' Nothing, and extra pieces are dropped, so "a>==>b>==>c" gives the name "a" and the
            ' regex "b".
            ReDim Preserve str_list(1)

            Select Case rowcount
                Case 1
                    TextBox_n1.Text = str_list(0)
                    TextBox_r1.Text = str_list(1)
                Case 2
                    TextBox_n2.Text = str_list(0)
                    TextBox_r2.Text = str_list(1)
                Case 3
                    TextBox_n3.Text = str_list(0)
                    TextBox_r3.Text = str_list(1)
                Case 4
                    TextBox_n4.Text = str_list(0)
                    TextBox_r4.Text = str_list(1)
                Case 5
                    TextBox_n5.Text = str_list(0)
                    TextBox_r5.Text = str_list(1)
                Case 6
                    TextBox_n6.Text = str_list(0)
                    TextBox_r6.Text = str_list(1)
                ' The seventh element from the trailing vbCr, or any extra line, ends the loop.
                Case Else
                    Exit For
            End Select
        Next

    End Sub

    ''' <summary>
    ''' Saves without closing and without changing DialogResult.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'SAVES the new settings

        save_reg()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Selects the Regexr for the mac address 

        Public_mac_reg_name = TextBox_n1.Text
        Public_mac_reg_regex = TextBox_r1.Text
        save_reg()
        ' No DialogResult is set, so a caller using ShowDialog gets Cancel. The choice comes back
        ' through the two public values instead.
        Me.Close()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Selects the Regexr for the mac address 

        Public_mac_reg_name = TextBox_n2.Text
        Public_mac_reg_regex = TextBox_r2.Text
        save_reg()
        Me.Close()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Selects the Regexr for the mac address 

        Public_mac_reg_name = TextBox_n3.Text
        Public_mac_reg_regex = TextBox_r3.Text
        save_reg()
        Me.Close()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Selects the Regexr for the mac address 

        Public_mac_reg_name = TextBox_n4.Text
        Public_mac_reg_regex = TextBox_r4.Text
        save_reg()
        Me.Close()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Selects the Regexr for the mac address 

        Public_mac_reg_name = TextBox_n5.Text
        Public_mac_reg_regex = TextBox_r5.Text
        save_reg()
        Me.Close()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Selects the Regexr for the mac address 

        Public_mac_reg_name = TextBox_n6.Text
        Public_mac_reg_regex = TextBox_r6.Text
        save_reg()
        ' Same pattern as Button1, using the sixth pair.
        Me.Close()
    End Sub
End Class

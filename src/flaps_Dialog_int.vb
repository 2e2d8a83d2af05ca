''' <summary>
''' Edits six name-and-regex pairs kept in config\int.rgx under the working directory, and lets the
''' user pick one of them. The Load handler reads the file into six pairs of text boxes, and
''' save_reg writes them back in the same format: one line per pair, with the name and the regex
''' joined by "&gt;==&gt;". The OK, save and six pick buttons all save first. A pick button also
''' copies its pair into Public_int_reg_name and Public_int_reg_regex before it closes the dialog.
''' </summary>
Public Class flaps_Dialog_int
    ''' <summary>
    ''' Set once in the Load handler and reused by save_reg, so a save writes to the folder the file
    ''' was read from even if the process directory changes later.
    ''' </summary>
    Dim working_dir As String
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        save_reg()
        ' Saves before closing, so the caller sees OK only after the file has been rewritten.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Public Sub save_reg()
        Dim myStreamWriter As System.IO.StreamWriter
        Try
            ' The StreamWriter(path) constructor overwrites the file, so only the six pairs
            ' written below remain.
            myStreamWriter = New System.IO.StreamWriter(working_dir & "\config\int.rgx")
        Catch exc As System.IO.IOException
            MessageBox.Show("Error: Can't write INI file")
            Exit Sub
        End Try
        ' Lines end with vbCr alone to match the Split on vbCr in the Load handler. WriteLine
        ' would add CRLF, leaving a line feed at the start of each name after the first on reload.
        myStreamWriter.Write(TextBox_n1.Text & ">==>" & TextBox_r1.Text & vbCr)
        myStreamWriter.Write(TextBox_n2.Text & ">==>" & TextBox_r2.Text & vbCr)
        myStreamWriter.Write(TextBox_n3.Text & ">==>" & TextBox_r3.Text & vbCr)
        myStreamWriter.Write(TextBox_n4.Text & ">==>" & TextBox_r4.Text & vbCr)
        myStreamWriter.Write(TextBox_n5.Text & ">==>" & TextBox_r5.Text & vbCr)
        myStreamWriter.Write(TextBox_n6.Text & ">==>" & TextBox_r6.Text & vbCr)
        myStreamWriter.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Closes without saving, so any edits are lost.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub flaps_Dialog_int_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim myStreamReader As System.IO.StreamReader
        Dim file_content, str_line As String, row_number As Integer
        Dim str_part() As String
        Dim file_lines() As String
        ' Captured at load time, so the config path depends on the process's current directory,
        ' not the executable's location.
        working_dir = System.Environment.CurrentDirectory

        Try
            myStreamReader = New System.IO.StreamReader(working_dir & "\config\int.rgx")
        Catch exc As System.IO.IOException
            MessageBox.Show("Error: Can't open INI file")
            Exit Sub
        End Try


        file_content = myStreamReader.ReadToEnd

        myStreamReader.Close()
        ' An empty file leaves every box at its designer default.
        If Len(file_content) = 0 Then
            MessageBox.Show("Error: Can't read INI file")
            Exit Sub

        End If

        ' Six CR-terminated lines split into seven pieces; the last is empty and falls to Case
        ' Else, so it never reaches str_part(1).
        file_lines = Split(file_content, vbCr)
        For Each str_line In file_lines
            row_number += 1
            ' A line without ">==>" leaves its regex box empty. A separator inside the name or
            ' regex shifts or cuts the text on reload.
            str_part = Split(str_line, ">==>")
            ' Pads to two elements so str_part(1) exists for a line with no separator. For
            ' example, "abc" gives {"abc", Nothing}.
            ReDim Preserve str_part(1)

            Select Case row_number

                Case 1
                    TextBox_n1.Text = str_part(0)
                    TextBox_r1.Text = str_part(1)

                Case 2
                    TextBox_n2.Text = str_part(0)
                    TextBox_r2.Text = str_part(1)

                Case 3
                    TextBox_n3.Text = str_part(0)
                    TextBox_r3.Text = str_part(1)

                Case 4
                    TextBox_n4.Text = str_part(0)
                    TextBox_r4.Text = str_part(1)

                Case 5
                    TextBox_n5.Text = str_part(0)
                    TextBox_r5.Text = str_part(1)

                Case 6
                    TextBox_n6.Text = str_part(0)
                    TextBox_r6.Text = str_part(1)

                ' Lines past the sixth are ignored here, and the next save_reg drops them because
                ' it writes only six.
                Case Else
                    Exit Sub

            End Select
        Next

    End Sub


    ''' <summary>
    ''' Saves without closing and without setting a dialog result.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        save_reg()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The pair is copied to the shared values before saving. Closing without setting
        ' DialogResult makes a modal ShowDialog return Cancel, not OK.
        Public_int_reg_name = TextBox_n1.Text
        Public_int_reg_regex = TextBox_r1.Text
        save_reg()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Public_int_reg_name = TextBox_n2.Text
        Public_int_reg_regex = TextBox_r2.Text
        save_reg()
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Public_int_reg_name = TextBox_n3.Text
        Public_int_reg_regex = TextBox_r3.Text
        save_reg()
        Me.Close()
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Public_int_reg_name = TextBox_n4.Text
        Public_int_reg_regex = TextBox_r4.Text
        save_reg()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Public_int_reg_name = TextBox_n5.Text
        Public_int_reg_regex = TextBox_r5.Text
        save_reg()
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Public_int_reg_name = TextBox_n6.Text
        Public_int_reg_regex = TextBox_r6.Text
        save_reg()
        Me.Close()
    End Sub
End Class

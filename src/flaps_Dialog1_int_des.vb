Imports System.IO

Public Class flaps_Dialog1_int_des

    ''' <summary>
    ''' save_reg runs before DialogResult is set, so if the file cannot be opened, its message
    ''' appears and the dialog still closes with OK.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        save_reg()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing is written, so edits made since load are discarded and the file keeps its earlier
    ''' rows.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each call overwrites the whole file with exactly six rows, such as
    ''' "name&gt;==&gt;oid&gt;==&gt;;". Only an IOException on opening is caught; it shows a message
    ''' and writes nothing.
    ''' </summary>
    Public Sub save_reg()
        Dim stm As StreamWriter
        Try
            stm = New StreamWriter(working_dir & "\config\int_des.rgx")
        Catch ex As IOException
            MessageBox.Show("Error: Can't write INI file")
            Exit Sub
        End Try
        ' Rows end with vbCr alone because the loader splits on vbCr. The last row also gets one,
        ' and the loader's row count absorbs it.
        stm.Write(TextBox_n1.Text & ">==>" & TextBox_r1.Text & ">==>" & TextBox_s1.Text & vbCr)
        stm.Write(TextBox_n2.Text & ">==>" & TextBox_r2.Text & ">==>" & TextBox_s2.Text & vbCr)
        stm.Write(TextBox_n3.Text & ">==>" & TextBox_r3.Text & ">==>" & TextBox_s3.Text & vbCr)
        stm.Write(TextBox_n4.Text & ">==>" & TextBox_r4.Text & ">==>" & TextBox_s4.Text & vbCr)
        stm.Write(TextBox_n5.Text & ">==>" & TextBox_r5.Text & ">==>" & TextBox_s5.Text & vbCr)
        stm.Write(TextBox_n6.Text & ">==>" & TextBox_r6.Text & ">==>" & TextBox_s6.Text & vbCr)
        stm.Close()
    End Sub

    ''' <summary>
    ''' If the file cannot be opened or is empty, a message is shown and the boxes keep their
    ''' designer values.
    ''' </summary>
    Private Sub flaps_Dialog1_int_des_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim sr As StreamReader
        Try
            sr = New StreamReader(working_dir & "\config\int_des.rgx")
        Catch ex As IOException
            MessageBox.Show("Error: Can't open INI file")
            Exit Sub
        End Try
        Dim fileContents As String = sr.ReadToEnd
        sr.Close()
        If Len(fileContents) = 0 Then
            MessageBox.Show("Error: Can't read INI file")
            Exit Sub
        End If
        Dim str_part(), file_lines() As String
        Dim str_line As String
        Dim row_number As Integer
        ' The trailing vbCr written by save_reg leaves a seventh empty element, which reaches Case
        ' Else and ends the loop. A file with fewer than six rows leaves the later boxes
        ' untouched.
        file_lines = Split(fileContents, vbCr)
        For Each str_line In file_lines
            row_number = row_number + 1
            ' Splitting "name>==>oid>==>;" gives three parts. ReDim Preserve then fixes the array
            ' at three elements, so any text after a third separator is dropped.
            str_part = Split(str_line, ">==>")
            ' Fields missing from a row leave their boxes empty.
            ReDim Preserve str_part(2)
            Select Case row_number
                Case 1
                    TextBox_n1.Text = str_part(0)
                    TextBox_r1.Text = str_part(1)
                    TextBox_s1.Text = str_part(2)
                Case 2
                    TextBox_n2.Text = str_part(0)
                    TextBox_r2.Text = str_part(1)
                    TextBox_s2.Text = str_part(2)
                Case 3
                    TextBox_n3.Text = str_part(0)
                    TextBox_r3.Text = str_part(1)
                    TextBox_s3.Text = str_part(2)
                Case 4
                    TextBox_n4.Text = str_part(0)
                    TextBox_r4.Text = str_part(1)
                    TextBox_s4.Text = str_part(2)
                Case 5
                    TextBox_n5.Text = str_part(0)
                    TextBox_r5.Text = str_part(1)
                    TextBox_s5.Text = str_part(2)
                Case 6
                    TextBox_n6.Text = str_part(0)
                    TextBox_r6.Text = str_part(1)
                    TextBox_s6.Text = str_part(2)
                Case Else
                    Exit For
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Saving here without closing keeps the edits on disk even if the dialog is later cancelled.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        save_reg()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Copies row 1 into the shared settings and shows its name on flaps_Dialog_options through
        ' that form's default instance. It then saves all six rows and closes without setting
        ' DialogResult. Buttons 2 to 6 do the same for their own rows.
        Public_oid_int_des_name = TextBox_n1.Text
        flaps_Dialog_options.TextBox_oid_int_des.Text = TextBox_n1.Text
        Public_oid_int_des_oid = TextBox_r1.Text
        Public_oid_int_des_separator = TextBox_s1.Text
        save_reg()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Public_oid_int_des_name = TextBox_n2.Text
        flaps_Dialog_options.TextBox_oid_int_des.Text = TextBox_n2.Text
        Public_oid_int_des_oid = TextBox_r2.Text
        Public_oid_int_des_separator = TextBox_s2.Text
        save_reg()
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Public_oid_int_des_name = TextBox_n3.Text
        flaps_Dialog_options.TextBox_oid_int_des.Text = TextBox_n3.Text
        Public_oid_int_des_oid = TextBox_r3.Text
        Public_oid_int_des_separator = TextBox_s3.Text
        save_reg()
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Public_oid_int_des_name = TextBox_n4.Text
        flaps_Dialog_options.TextBox_oid_int_des.Text = TextBox_n4.Text
        Public_oid_int_des_oid = TextBox_r4.Text
        Public_oid_int_des_separator = TextBox_s4.Text
        save_reg()
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Public_oid_int_des_name = TextBox_n5.Text
        flaps_Dialog_options.TextBox_oid_int_des.Text = TextBox_n5.Text
        Public_oid_int_des_oid = TextBox_r5.Text
        Public_oid_int_des_separator = TextBox_s5.Text
        save_reg()
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Public_oid_int_des_name = TextBox_n6.Text
        flaps_Dialog_options.TextBox_oid_int_des.Text = TextBox_n6.Text
        Public_oid_int_des_oid = TextBox_r6.Text
        Public_oid_int_des_separator = TextBox_s6.Text
        save_reg()
        Me.Close()
    End Sub

End Class

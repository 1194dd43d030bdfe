''' <summary>
''' Lets the user tick .txt name lists found in the application folder, then appends their text into
''' the shared _member_name and their names into _member_name_title before opening frm_soom and
''' closing itself.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = g_pro

        Dim get_files() As String = IO.Directory.GetFiles(Application.StartupPath, "*.txt") 'เอาไฟล์ รายชื่อคนแข่ง ทั้งหมดใน Application.StartupPath
        Me.CheckedListBox1.Items.Clear()
        For Each f As String In get_files
            If IO.File.Exists(f) Then
                Me.CheckedListBox1.Items.Add(IO.Path.GetFileNameWithoutExtension(f))
            End If
        Next
    End Sub

    Private Sub btn_start_soom_Click(sender As System.Object, e As System.EventArgs) Handles btn_start_soom.Click
        _member_name_title = ""

        For i As Int16 = 0 To Me.CheckedListBox1.Items.Count - 1
            If Me.CheckedListBox1.GetItemChecked(i) Then
                ' The path is rebuilt from the item text plus ".txt", so each item must still
                ' match a file name in the startup folder.
                Dim temp_i_root As String = Application.StartupPath & "\" & Me.CheckedListBox1.GetItemText(Me.CheckedListBox1.Items.Item(i)) & ".txt"
                ' Only the title is cleared above, so any text already in _member_name stays
                ' first. Lists are joined with CRLF, so checking A and B gives textA CRLF textB
                ' and the title "A,B".
                If _member_name = "" Then
                    _member_name = IO.File.ReadAllText(temp_i_root)
                Else
                    _member_name = _member_name & vbCrLf & IO.File.ReadAllText(temp_i_root)
                End If

                If _member_name_title = "" Then
                    _member_name_title = Me.CheckedListBox1.GetItemText(Me.CheckedListBox1.Items.Item(i))
                Else
                    _member_name_title = _member_name_title & "," & Me.CheckedListBox1.GetItemText(Me.CheckedListBox1.Items.Item(i))
                End If

            End If
        Next

        frm_soom.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' ShowDialog blocks until Form1 closes; only then does this form close.
        Form1.ShowDialog()
        Me.Close()
    End Sub
End Class

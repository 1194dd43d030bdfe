''' <summary>
''' Writes four list files next to the program, ticks three of them in the import dialog and checks
''' what reaches the main window. The files are deleted afterwards even if an assertion fails.
''' </summary>
Public Class ImportTests

    <Fact>
    Sub Import_AppendsTickedFilesInListOrder_AndTheMainWindowStaysUsable()
        ' The fourth file ends up named ชุด4.txt.txt, and the dialog lists it as ชุด4.txt.
        Dim files = {"ชุด1", "ชุด2", "ชุด3", "ชุด4.txt"}.Select(Function(n) IO.Path.Combine(Application.StartupPath, n & ".txt")).ToArray()
        IO.File.WriteAllText(files(0), "ก" & vbCrLf & vbCrLf & "ข" & vbCrLf)
        IO.File.WriteAllText(files(1), "ค" & vbCrLf & "ง")
        IO.File.WriteAllText(files(2), "จ")
        IO.File.WriteAllText(files(3), "ฉ")
        Try
            Dim main = Fresh(Nothing)
            Answer(Sub(f)
                       Dim import As Form2 = f
                       import.CheckedListBox1.SetItemChecked(import.CheckedListBox1.Items.IndexOf("ชุด2"), True)
                       import.CheckedListBox1.SetItemChecked(import.CheckedListBox1.Items.IndexOf("ชุด1"), True)
                       import.CheckedListBox1.SetItemChecked(import.CheckedListBox1.Items.IndexOf("ชุด4.txt"), True)
                       import.btn_start_soom.PerformClick()
                   End Sub)
            main.Button5.PerformClick()
            Application.DoEvents()
            ' The files are ticked out of order, yet the title follows the dialog's list order,
            ' and the unticked ชุด3 is left out.
            Assert.Equal("ชุด1,ชุด2,ชุด4.txt", _member_name_title)
            ' The blank line in ชุด1 adds no item, and items are trimmed before comparing.
            Assert.Equal({"ก", "ข", "ค", "ง", "ฉ"}, main.ListBox1.Items.Cast(Of String).Select(Function(s) s.Trim()))
            Assert.True(main.Enabled)
        Finally
            For Each f In files
                IO.File.Delete(f)
            Next
        End Try
    End Sub

End Class

''' <summary>
''' Exercises the main window: start-up, both draw buttons, copy, export and reset. Draw waits for
''' Timer1 to stop, and Answer handles the modal windows the buttons open.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Sub Start_ShowsTitleAndAsksForAList()
        Dim main = Fresh(Nothing)
        Dim app = Global.superSoom.My.MyProject.Application
        Dim hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' OnCreateMainForm and MainForm are non-public on the application object, so reflection
        ' checks that start-up picks the default frm_soom instance.
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Assert.Same(main, app.GetType().GetProperty("MainForm", hidden).GetValue(app))
        Assert.Equal(g_pro, main.Text)
        Assert.Equal("กดปุ่มเพื่อเพิ่มรายการ", main.Label1.Text)
    End Sub

    <Fact>
    Sub DrawWithoutRepeats_RemovesTheWinnerAndAppendsIt()
        Dim main = Fresh("ก" & vbCrLf & "ข" & vbCrLf & "ค")
        Draw(main.btn_start_soom)
        Dim first As String = main.TextBox1.Text
        Assert.Contains(first, {"ก", "ข", "ค"})
        Assert.Equal("> " & first & " <", main.Label1.Text)
        ' Without repeats the winner leaves ListBox1, so three names drawn once leave two, and
        ' lbl_itemCount shows that count.
        Assert.Equal(2, main.ListBox1.Items.Count)
        Assert.Equal("เหลือสุ่ม 2 รายการ", main.lbl_itemCount.Text)

        Draw(main.btn_start_soom)
        Dim lines = main.TextBox1.Lines
        Assert.Equal(2, lines.Length)
        ' The second draw keeps the first winner on line one and adds a new line; it cannot draw
        ' that name again because it already left the list.
        Assert.Equal(first, lines(0))
        Assert.NotEqual(first, lines(1))
        Assert.Equal(1, main.ListBox1.Items.Count)
    End Sub

    <Fact>
    Sub DrawWithRepeats_KeepsTheWholeList()
        Dim main = Fresh("ก" & vbCrLf & "ข" & vbCrLf & "ค")
        Draw(main.btn_start_soom2)
        Assert.Contains(main.TextBox1.Text, {"ก", "ข", "ค"})
        Assert.Equal("> " & main.TextBox1.Text & " <", main.Label1.Text)
        ' btn_start_soom2 leaves all three names in ListBox1.
        Assert.Equal(3, main.ListBox1.Items.Count)
        Assert.Equal("เหลือสุ่ม 3 รายการ", main.lbl_itemCount.Text)
    End Sub

    <Fact>
    Sub Copy_PutsTheResultsOnTheClipboard()
        Dim main = Fresh("ก")
        main.TextBox1.Text = "ก" & vbCrLf & "ข"
        main.Button2.PerformClick()
        Assert.Equal(main.TextBox1.Text, Clipboard.GetText())
    End Sub

    <Fact>
    Sub Export_ReplacesTheChosenFileWithTheResults()
        Dim main = Fresh("ก")
        main.TextBox1.Text = "ก" & vbCrLf & "ข"
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "superSoom-export.txt")
        ' The existing file is longer than the results, so the equality check below proves it is
        ' replaced rather than overwritten in place.
        IO.File.WriteAllText(path, "an older and longer file")
        Answer(Sub(dialog)
                   main.SaveFileDialog1.FileName = path
                   ' OnFileOk raises FileOk as the dialog's Save button does; the handler then hands the
                   ' file to Process.Start, which this Mono cannot do.
                   Try
                       GetType(FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.SaveFileDialog1, {New ComponentModel.CancelEventArgs()})
                   Catch ex As Reflection.TargetInvocationException
                   End Try
                   ' Closes the dialog's modal window so that Button3's PerformClick returns.
                   dialog.Close()
               End Sub)
        main.Button3.PerformClick()
        Assert.Equal(main.TextBox1.Text, IO.File.ReadAllText(path))
    End Sub

    <Fact>
    Sub Reset_AfterYesRestoresTheListAndClearsResults_AfterNoKeepsThem()
        Dim main = Fresh("ก" & vbCrLf & "ข" & vbCrLf & "ค")
        main.ListBox1.Items.RemoveAt(0)
        main.TextBox1.Text = "ก"

        ' Setting DialogResult on the message box answers and closes it; No must leave both the
        ' shortened list and the results alone.
        Answer(Sub(box) box.DialogResult = DialogResult.No)
        main.Button4.PerformClick()
        Assert.Equal(2, main.ListBox1.Items.Count)
        Assert.Equal("ก", main.TextBox1.Text)

        Answer(Sub(box) box.DialogResult = DialogResult.Yes)
        main.Button4.PerformClick()
        ' Yes refills both lists with the three starting names and empties the results.
        Assert.Equal(3, main.ListBox1.Items.Count)
        Assert.Equal(3, main.ListBox2.Items.Count)
        Assert.Equal("", main.TextBox1.Text)
    End Sub

End Class

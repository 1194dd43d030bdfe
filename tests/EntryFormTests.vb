''' <summary>
''' Drives the list entry form (Form1) from the main window, from a draw on an emptied list and from
''' the import dialog, and checks what reaches the shared _member_name and the main window's lists
''' and labels. Each test queues its answer with Answer before the click that opens the modal form,
''' because PerformClick does not return until that form closes.
''' </summary>
Public Class EntryFormTests

    ''' <summary>Types the lines into the entry form as Mono's TextBox keeps them (LF alone) and presses OK.</summary>
    Private Shared Sub TypeAndOk(entry As Form, ParamArray lines() As String)
        Dim f As Form1 = entry
        f.TextBox1.Text = String.Join(vbLf, lines)
        f.btn_start_soom.PerformClick()
    End Sub

    <Fact>
    Sub AddList_TypedNamesBecomeTheList()
        Dim main = Fresh(Nothing)
        ' The names are typed with LF separators but come back joined by CRLF, because Form1
        ' rebuilds the text from TextBox1.Lines.
        Answer(Sub(f) TypeAndOk(f, "ก", "ข", "ค"))
        main.Button1.PerformClick()
        Assert.Equal("ก" & vbCrLf & "ข" & vbCrLf & "ค", _member_name)
        Assert.Equal(">สมาชิก 3 รายการพร้อมสุ่ม<", main.Label1.Text)
        Assert.Equal(3, main.ListBox1.Items.Count)
        Assert.Equal(3, main.ListBox2.Items.Count)
        Assert.Equal("+ แก้ไขรายการ", main.Button1.Text)
        Assert.True(main.Enabled)
    End Sub

    <Fact>
    Sub EditList_ShowsTheList_CloseKeepsIt_EmptyClearsIt_BlankLinesAskAgain()
        Dim main = Fresh("ก" & vbCrLf & "ข")
        Dim shown() As String = Nothing
        Answer(Sub(f)
                   Dim entry As Form1 = f
                   shown = entry.TextBox1.Lines
                   entry.TextBox1.Text = "ค"
                   ' Closing without OK never assigns _member_name, so the edited "ค" must not
                   ' replace the list.
                   entry.Close()
               End Sub)
        main.Button1.PerformClick()
        Assert.Equal({"ก", "ข"}, shown)
        Assert.Equal("ก" & vbCrLf & "ข", _member_name)
        Assert.Equal(2, main.ListBox1.Items.Count)

        ' OK on an empty box clears the list rather than keeping the old one.
        Answer(Sub(f) TypeAndOk(f))
        main.Button1.PerformClick()
        Assert.Equal("กดปุ่มเพื่อเพิ่มรายการ", main.Label1.Text)
        Assert.Equal(0, main.ListBox1.Items.Count)
        Assert.Equal(0, main.ListBox2.Items.Count)

        ' Blank lines (a space and an empty line) give a different prompt than an empty list does.
        Answer(Sub(f) TypeAndOk(f, " ", ""))
        main.Button1.PerformClick()
        Assert.Equal("ย้อนกลับเพื่อป้อนรายการ", main.Label1.Text)
    End Sub

    <Fact>
    Sub DrawOnUsedUpList_OpensTheEntryForm()
        Dim main = Fresh("ก")
        main.ListBox1.Items.Clear()
        ' sartSoom returns False once ListBox1 is used up, so the draw button opens the entry form
        ' instead of starting Timer1.
        Assert.False(main.sartSoom())
        Dim opened As Form = Nothing
        Answer(Sub(f)
                   opened = f
                   TypeAndOk(f, "ข", "ค")
               End Sub)
        main.btn_start_soom.PerformClick()
        Assert.Same(Forms.Form1, opened)
        Assert.False(main.Timer1.Enabled)
        Assert.Equal(2, main.ListBox1.Items.Count)
    End Sub

    <Fact>
    Sub NewSetInImportDialog_BringsTheTypedListToTheMainWindow()
        Dim main = Fresh(Nothing)
        Answer(Sub(f)
                   ' This is queued inside the import dialog's answer, so it fires only after
                   ' Form2's Button1 has opened the entry form on top of the dialog.
                   Answer(Sub(entry) TypeAndOk(entry, "ก", "ข"))
                   CType(f, Form2).Button1.PerformClick()
               End Sub)
        main.Button5.PerformClick()
        Assert.False(Forms.Form2.Visible)
        Assert.Equal(2, main.ListBox1.Items.Count)
        Assert.Equal(">สมาชิก 2 รายการพร้อมสุ่ม<", main.Label1.Text)
    End Sub

End Class

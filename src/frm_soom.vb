''' <summary>
''' Draws entries one at a time from the lines of _member_name, showing a flashing, slowing spin
''' before settling on a pick. setInterface splits the text into ListBox1 and ListBox2 and resets
''' the labels. Either start button sets oparator and calls sartSoom, which arms Timer1, and each
''' Timer1 tick shows a random entry until the tick counter G passes t. The pick is appended to
''' TextBox1, and when oparator is 1 it is also removed from ListBox1 so it cannot be drawn again.
''' When ListBox1 is empty, the start buttons open Form1 instead and then rebuild the lists.
''' </summary>
Public Class frm_soom


    Private Sub frm_soom_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = g_pro
        setInterface()
    End Sub
    ''' <summary>
    ''' Called on load, after each dialog closes and on restart, so it also refills ListBox1 with
    ''' entries removed by earlier no-repeat draws.
    ''' </summary>
    Function setInterface()
        ' An empty _member_name clears the lists but leaves btn_start_soom's Enabled state as it
        ' was.
        If _member_name = "" Then
            '=== ไม่เจอรายชื่อ ====
            Label1.Font = New Font(Label1.Font.Name, 20, Label1.Font.Style)
            Label1.Text = "กดปุ่มเพื่อเพิ่มรายการ"
            lbl_itemCount.Text = ""
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()
            Exit Function
        End If

        Dim i%
        Dim _str$
        Dim _ii% = 0

        btn_start_soom.Enabled = True

        ' //เคลียร์ คำที่ค้างอยู่ในอูฐ ก่อน...เอาใหม่ ตั้งนับใหม่
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()

        '=== แยกแต่ละรายการมาใส่ใน ListBox
        For i = 0 To _member_name.Split(Chr(13)).Count - 1
            _str = _member_name.Split(Chr(13))(i)
            If _str.Trim <> "" Then
                ListBox1.Items.Add(_str)
                ListBox2.Items.Add(_str)
                _ii += 1
            End If
        Next
        ' _ii counts only non-blank lines, so text made only of line breaks lands here.
        If _ii < 1 Then
            '=== ไม่เจอรายชื่อ ====
            Label1.Font = New Font(Label1.Font.Name, 20, Label1.Font.Style)
            Label1.Text = "ย้อนกลับเพื่อป้อนรายการ"
        Else '=== เจอรายชื่อ ====
            Label1.Font = New Font(Label1.Font.Name, 20, Label1.Font.Style)
            Label1.Text = ">สมาชิก " & _ii & " รายการพร้อมสุ่ม<"
        End If
        Button1.Text = "+ แก้ไขรายการ"

        lbl_itemCount.Text = "เหลือสุ่ม " & ListBox1.Items.Count & " รายการ"
    End Function

    Private Sub btn_start_soom_Click(sender As System.Object, e As System.EventArgs) Handles btn_start_soom.Click
        ' oparator 1 marks a no-repeat draw; Timer1_Tick reads it when the spin ends to decide
        ' whether to remove the winner.
        oparator = 1
        If sartSoom() = True Then
            btn_start_soom.Text = "กำลัง..สุ่มไม่ซ้ำ"
        Else
            Form1.ShowDialog()
            setInterface()
        End If
    End Sub

    ''' <summary>
    ''' t is the tick count after which a spin stops (sartSoom sets 50); G counts ticks of the
    ''' current spin, and j bounds the inner loop in Timer1_Tick.
    ''' </summary>
    Dim t As Integer = 2
    Dim G, j, i As Integer
    Dim oparator As Int16
    Dim bb As Int16
    Private Sub btn_start_soom2_Click(sender As System.Object, e As System.EventArgs) Handles btn_start_soom2.Click
        oparator = 2
        If sartSoom() = True Then
            btn_start_soom2.Text = "กำลัง..สุ่มซ้ำ"
        Else
            Form1.ShowDialog()
            setInterface()
        End If
    End Sub


    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        ' Beeps on each tick until bb reaches 2, then turns itself off; sartSoom resets bb to 0.
        If bb < 2 Then
            Beep()
            bb += 1

        Else
            Timer2.Enabled = False
        End If
    End Sub

    Function sartSoom() As Boolean
        If ListBox1.Items.Count > 0 Then

            G = 0
            t = 50
            bb = 0
            ' The seconds of the clock (0 to 59) become j; with j = 0 the loop in Timer1_Tick
            ' still runs once, since Random.Next(0, 0) returns 0.
            j = Val(Format(Now, "ss"))
            ' Starting at 1 ms, the interval is lengthened by Timer1_Tick as G grows.
            Timer1.Interval = 1
            Timer1.Enabled = True
            Timer2.Enabled = False ' ยกเลิกเสียงแต่ละคำ
            Timer2.Interval = 400

            Label1.Font = New Font(Label1.Font.Name, 40, Label1.Font.Style)

            Return True
        End If
        Return False
    End Function

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Dim r As Random
        Dim N_read As Integer
        G += 1
        r = New Random
        ' Random.Next(0, j) is at most j - 1, so the loop runs 1 to j times, each pass picking a
        ' fresh index; only the last one stays in N_read.
        For i = 0 To r.Next(0, j) Step 1
            N_read = r.Next(0, ListBox1.Items.Count)
            Application.DoEvents()
        Next

        Label1.Text = ListBox1.Items(N_read).ToString.Trim

        Label1.ForeColor = Color.FromArgb(r.Next(0, 256), r.Next(0, 256), r.Next(0, 256))

        Label2.BackColor = Color.FromArgb(r.Next(0, 256), r.Next(0, 256), r.Next(0, 256))
        Beep()
        Application.DoEvents()
        ' With t = 50, ticks 1 to 44 set the interval to G * 2 ms (2, 4, ... 88), and later ticks
        ' use 500 ms.
        If G < t - 5 Then
            Timer1.Interval = G * 2
        Else
            Timer1.Interval = 500
        End If

        ' First true on tick 51; the name already shown on this tick is the winner, read again
        ' through the same N_read.
        If G > t Then
            Label1.BackColor = Color.White
            Label1.ForeColor = Color.Black
            lbl_itemCount.BackColor = Label1.BackColor
            Timer1.Enabled = False
            Dim rr As String = ListBox1.Items(N_read).ToString.Trim
            Label1.Text = "> " & rr & " <"
            ' Results pile up one per line across draws until Button4 clears them.
            If TextBox1.Text = "" Then
                TextBox1.Text = rr
            Else
                TextBox1.Text &= vbNewLine & rr
            End If
            ' Only a no-repeat draw removes the winner; ListBox2 keeps the full list either way.
            If oparator = 1 Then
                ListBox1.Items.RemoveAt(N_read)
                btn_start_soom.Text = "ไม่สุ่มซ้ำ"
            Else
                btn_start_soom2.Text = "สุ่มซ้ำ"
            End If
            lbl_itemCount.Text = "เหลือสุ่ม " & ListBox1.Items.Count & " รายการ"
        End If

    End Sub

    Function random_list(ByVal data As String) As String
        Return ""
    End Function

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Form1.ShowDialog()
        setInterface()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Form2.ShowDialog()
        setInterface()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        TextBox1.SelectAll()
        ' SelectAll first so SelectedText holds the whole text, then focus and reselect so the
        ' copied range stays highlighted.
        Clipboard.SetDataObject(TextBox1.SelectedText)
        TextBox1.Focus()
        TextBox1.SelectAll()

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' Runs only after the user confirms a file name; the saved file is then opened with the
        ' application the system associates with its type.
        System.IO.File.WriteAllText(SaveFileDialog1.FileName, TextBox1.Text)

        ' Open with Default app
        Process.Start(SaveFileDialog1.FileName)
    End Sub


    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' On Yes, setInterface refills ListBox1 from _member_name and the history is cleared; No
        ' leaves both unchanged.
        If MsgBox("แน่ใจหรือไม่ที่จะเริ่มสุ่มใหม่", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "ยืนยัน") = MsgBoxResult.Yes Then

            setInterface()
            TextBox1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Each menu item and the link label open a web page through Process.Start in the default
    ''' browser.
    ''' </summary>
    Private Sub การใชงานToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles การใชงานToolStripMenuItem.Click
        Process.Start("https://www.picker-online.example/help")
    End Sub

    Private Sub แนะนำการพฒนาToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles แนะนำการพฒนาToolStripMenuItem.Click
        Process.Start("https://www.picker-online.example/recommend")
    End Sub

    Private Sub เกยวกบToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles เกยวกบToolStripMenuItem.Click
        Process.Start("https://www.picker-online.example/about")

    End Sub

    Private Sub เลยงขาวโปรแกรมเมอรToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles เลยงขาวโปรแกรมเมอรToolStripMenuItem.Click
        Process.Start("https://www.picker-online.example/donate")
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("https://www.picker-online.example")
    End Sub

End Class

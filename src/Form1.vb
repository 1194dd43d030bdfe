Public Class Form1

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = g_pro
        Me.TextBox1.Text = _member_name
    End Sub

    Private Sub btn_start_soom_Click(sender As System.Object, e As System.EventArgs) Handles btn_start_soom.Click
        ' Lines, not Text: a typed Enter under Mono puts LF alone between lines, and setInterface splits on CR.
        _member_name = String.Join(vbCrLf, Me.TextBox1.Lines)
        Me.Close()
    End Sub
End Class

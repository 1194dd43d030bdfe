<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program's forms through their default instances, as the program itself does.</summary>
Module Helpers

    ReadOnly Property Forms As Global.superSoom.My.MyProject.MyForms
        Get
            Return Global.superSoom.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Starts from new forms with the given list and shows the main window, as the start does.</summary>
    Function Fresh(list As String) As frm_soom
        _member_name = list
        _member_name_title = Nothing
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        Forms.frm_soom = Nothing
        Forms.frm_soom.Show()
        Application.DoEvents()
        Return Forms.frm_soom
    End Function

    ''' <summary>Answers the next modal window (a dialog or a MsgBox) once its message loop runs.</summary>
    Sub Answer(action As Action(Of Form))
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               t.Dispose()
                               action(Application.OpenForms.Cast(Of Form).Last(Function(f) f.Modal))
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Clicks a draw button and pumps messages until the animation has ended.</summary>
    Sub Draw(button As Button)
        Dim main As frm_soom = Forms.frm_soom
        button.PerformClick()
        Dim until As Date = Now.AddSeconds(30)
        While main.Timer1.Enabled AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        Assert.False(main.Timer1.Enabled)
    End Sub

End Module

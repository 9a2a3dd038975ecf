Namespace My

    ''' <summary>
    ''' The compiler's My.Application (MyType WindowsForms) supplies Sub Main; this names the form
    ''' it opens. The default shutdown style ends the program when that form closes.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.kurohige.kurohige
        End Sub

    End Class

End Namespace

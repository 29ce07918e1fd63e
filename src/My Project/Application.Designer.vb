Namespace My
    ''' <summary>
    ''' The program's start: StartupObject GenomeABC.My.MyApplication opens home as the main form.
    ''' </summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GenomeABC.home
        End Sub
    End Class
End Namespace

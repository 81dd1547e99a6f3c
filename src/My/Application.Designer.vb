Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The main menu is the default instance of Form6, the one whose language flags the other
        ''' screens read.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TotalColor.Form6
        End Sub
    End Class
End Namespace

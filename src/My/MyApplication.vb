Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' Makes the AKB48scroll form's default instance the window that Run shows.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AKB48scroll.AKB48scroll
        End Sub
    End Class
End Namespace

Namespace My

    ''' <summary>
    ''' The start: My.MyApplication.Main opens F000_IconMain as the main window.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.NetWork.F000_IconMain
        End Sub
    End Class
End Namespace

''' <summary>
''' Starts MainWindow as the program does, through its default instance.
''' </summary>
Friend Module TestWindow

    Function StartWindow() As MainWindow
        Dim window = Global.PelmeRen.My.MyProject.Forms.MainWindow
        window.Show()
        Return window
    End Function
End Module

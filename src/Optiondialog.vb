''' <summary>
''' Settings: the translucency level of MainWindow, in tenths. OK hands it to MainWindow, where it
''' takes effect the next time translucency is switched on.
''' </summary>
Public Class Optiondialog

    Private Sub Optiondialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GlassLvUpDown.Value = MainWindow.WindowGlassLv
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        MainWindow.SetWindowGlassLv(GlassLvUpDown.Value)
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub
End Class

''' <summary>
''' Each test starts MainWindow as the program does, through its default instance, and closes it
''' when it ends.
''' </summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Protected ReadOnly window As MainWindow = Global.PelmeRen.My.MyProject.Forms.MainWindow

    Protected Sub New()
        window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        window.Dispose()
    End Sub
End Class

''' <summary>
''' Writes sound files and drives MainWindow's open dialog.
''' </summary>
Friend Module TestWindow

    ''' <summary>Writes a silent 8 kHz, 8-bit mono WAVE file of the given length.</summary>
    Function WriteWave(ByVal name As String, ByVal milliseconds As Integer) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), name)
        Dim size = milliseconds * 8
        Using w As New IO.BinaryWriter(IO.File.Create(path))
            w.Write("RIFF".ToCharArray()) : w.Write(36 + size) : w.Write("WAVEfmt ".ToCharArray())
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(8000)
            w.Write(CShort(1)) : w.Write(CShort(8)) : w.Write("data".ToCharArray()) : w.Write(size)
            w.Write(New Byte(size - 1) {})
        End Using
        Return path
    End Function

    ''' <summary>Clicks the item and, once its open dialog is up, picks the file and confirms.</summary>
    Sub OpenWithDialog(ByVal openItem As ToolStripItem, ByVal path As String)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "ファイルを開く")
                If dialog Is Nothing Then Return
                timer.Stop()
                dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "音声メディアファイル").Text = path
                dialog.AcceptButton.PerformClick()
            End Sub
        timer.Start()
        openItem.PerformClick()
        timer.Dispose()
    End Sub
End Module

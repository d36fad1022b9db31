''' <summary>
''' Opens silent WAVE files written by WriteWave through MainWindow's open dialog, then drives play,
''' pause, stop and repeat and checks the status, time and info texts. Each file's length is chosen
''' so that the expected time texts follow from it.
''' </summary>
Public Class PlaybackTests
    Inherits WindowTest

    <Fact>
    Public Sub OpenShowsNameTypeAndPath()
        ' 90700 ms at 8000 bytes per second is 90.7 s, which PlayPausesAndResumes expects as
        ' 01:30.
        Dim path = WriteWave("song.wav", 90700)
        OpenWithDialog(window.開くOToolStripButton, path)
        Assert.Contains("ファイル名：song" & vbCrLf & "ファイルの種類：Wave サウンド", window.InfoBoxtxt.Text)
        Assert.EndsWith("パス：" & path, window.InfoBoxtxt.Text)
    End Sub

    <Fact>
    Public Sub ShowFileNameWithAndWithoutFile()
        window.ファイル名を表示MToolStripMenuItem.PerformClick()
        Assert.EndsWith("現在開いているファイルはありません。", window.InfoBoxtxt.Text)
        OpenWithDialog(window.開くOToolStripMenuItem, WriteWave("song.wav", 90700))
        ' Cleared because opening already wrote the file name, so the assertion below sees only
        ' what the menu item wrote.
        window.InfoBoxtxt.Text = ""
        window.ファイル名を表示MToolStripMenuItem.PerformClick()
        Assert.Contains("ファイル名：song", window.InfoBoxtxt.Text)
    End Sub

    <Fact>
    Public Sub PlayPausesAndResumes()
        OpenWithDialog(window.開くOToolStripMenuItem, WriteWave("song.wav", 90700))
        window.再生PToolStripMenuItem1.PerformClick()
        Assert.Equal("♪再生中...", window.PlayStat.Text)
        Assert.Equal("song", window.PlayingFile.Text)
        Assert.Equal("00:00/01:30", window.Playtime.Text)
        window.再生.PerformClick()
        Assert.Equal("一時停止", window.PlayStat.Text)
        window.再生PToolStripMenuItem1.PerformClick()
        Assert.Equal("♪再生中...", window.PlayStat.Text)
    End Sub

    <Fact>
    Public Sub StopThenPlayStartsOver()
        OpenWithDialog(window.開くOToolStripMenuItem, WriteWave("song.wav", 2500))
        window.再生.PerformClick()
        window.停止SToolStripMenuItem.PerformClick()
        Assert.Equal("■停止", window.PlayStat.Text)
        ' Cleared so the check below proves play rewrote the time, starting again from 00:00 of a
        ' 2.5 s file.
        window.Playtime.Text = ""
        window.再生.PerformClick()
        Assert.Equal("♪再生中...", window.PlayStat.Text)
        Assert.Equal("00:00/00:02", window.Playtime.Text)
    End Sub

    <Theory>
    <InlineData(False, "♪再生中...")>
    <InlineData(True, "一時停止")>
    Public Sub PlayAfterTheEndStartsOverUnlessRepeated(ByVal repeated As Boolean, ByVal expected As String)
        OpenWithDialog(window.開くOToolStripMenuItem, WriteWave("short.wav", 100))
        If repeated Then window.有効ToolStripMenuItem.PerformClick()
        window.再生.PerformClick()
        ' Waits past the end of the 100 ms file, so the next click finds it finished: it is
        ' expected to start over, or to pause when repeat is on.
        Threading.Thread.Sleep(300)
        window.再生.PerformClick()
        Assert.Equal(expected, window.PlayStat.Text)
    End Sub

    <Fact>
    Public Sub TypeIgnoresCaseOfExtension()
        OpenWithDialog(window.開くOToolStripMenuItem, WriteWave("UPPER.WAV", 1000))
        Assert.Contains("ファイルの種類：Wave サウンド", window.InfoBoxtxt.Text)
    End Sub
End Class

''' <summary>
''' Drives MainWindow's menu items with PerformClick and checks the texts and opacity they leave,
''' each test on the window that WindowTest shows. The settings test needs its steps in this order:
''' a level kept with OK, a level dropped with Cancel, and only then translucency switched on to
''' show which one took effect.
''' </summary>
Public Class MainWindowTests
    Inherits WindowTest

    <Fact>
    Public Sub StartShowsHeaderAndStoppedState()
        Assert.StartsWith("■ PelmeRen", window.InfoBoxtxt.Text)
        Assert.Equal("■停止", window.PlayStat.Text)
        Assert.Equal("--:--/--:--", window.Playtime.Text)
    End Sub

    <Fact>
    Public Sub TranslucencyTogglesBetweenOpaqueAndLevel()
        Assert.Equal(1.0, window.Opacity)
        window.ウィンドウの半透明GToolStripMenuItem.PerformClick()
        ' Compared to three places, since 0.7 need not be exact as a double.
        Assert.Equal(0.7, window.Opacity, 3)
        window.ウィンドウの半透明GToolStripMenuItem.PerformClick()
        Assert.Equal(1.0, window.Opacity)
    End Sub

    <Fact>
    Public Sub SettingsOkSetsNextLevelAndCancelKeepsIt()
        window.設定OToolStripMenuItem.PerformClick()
        Dim dialog = Global.PelmeRen.My.MyProject.Forms.Optiondialog
        Assert.Equal(7D, dialog.GlassLvUpDown.Value)
        dialog.GlassLvUpDown.Value = 3
        dialog.OK_Button.PerformClick()
        Assert.True(dialog.IsDisposed)

        window.設定OToolStripMenuItem.PerformClick()
        ' OK disposed the first dialog, so it is fetched again; My.Forms makes a new default
        ' instance once the old one is disposed.
        dialog = Global.PelmeRen.My.MyProject.Forms.Optiondialog
        Assert.Equal(3D, dialog.GlassLvUpDown.Value)
        dialog.GlassLvUpDown.Value = 9
        dialog.Cancel_Button.PerformClick()
        Assert.True(dialog.IsDisposed)

        window.ウィンドウの半透明GToolStripMenuItem.PerformClick()
        ' Level 3 from OK, not the 9 dropped by Cancel, gives 0.3.
        Assert.Equal(0.3, window.Opacity, 3)
    End Sub

    <Fact>
    Public Sub VersionInfoShowsAssemblyVersion()
        window.バージョン情報ToolStripMenuItem.PerformClick()
        Dim about = Global.PelmeRen.My.MyProject.Forms.VersionInfo
        Assert.True(about.Visible)
        Assert.Equal("バージョン " & GetType(MainWindow).Assembly.GetName().Version.ToString(), about.VersionLabel.Text)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExitClosesWindow()
        window.終了ToolStripMenuItem.PerformClick()
        Assert.True(window.IsDisposed)
    End Sub
End Class

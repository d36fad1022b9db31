' Plays one audio file at a time through the Windows MCI string interface (mciSendString in
' winmm.dll), driven by toolbar and menu clicks. Opening runs MusicOpen, then Openfile (the dialog
' stores Fname and shows file info), then "close all", then opens Fname under the fixed alias
' Music. Every later play, pause, resume, stop or status command names that alias, so only one
' device is addressed. MusicPlay uses the Pmode field to cycle play, pause and resume on repeated
' presses, and MusicStop resets it. Repeat mode, window translucency level and MessageHead are
' form fields; the Load handler initialises them.
Imports System.Runtime.InteropServices
Public Class MainWindow

    'mciSendString関数
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As IntPtr) As Integer

    'インスタンス

    'ダイアログ系
    Dim ofd As New OpenFileDialog


    '変数
    Dim Pmode As Integer 'プレイモード 0:停止 ,1:時停止 ,2:再生
    ''' <summary>
    ''' Only the value 1 makes PlaySound append " repeat"; any other value plays once.
    ''' </summary>
    Dim repeatmode As Integer '繰り返しモード
    ''' <summary>
    ''' Tenths of full opacity, so 7 gives Opacity 0.7 when translucency is toggled on.
    ''' </summary>
    Public WindowGlassLv As Integer 'ウィンドウの透明度 整数値(単位なし)
    ''' <summary>
    ''' Set once in the Load handler and prefixed to every text MesFileName writes to InfoBoxtxt.
    ''' </summary>
    Dim MessageHead As String '音楽名表示メッセージの「Printmessage」の冒頭の値を格納する変数
    Dim FilesName As String 'ファイル名(フルパス必须)
    Dim PrintName As String '拡張子抜きのファイル名
    Dim PrintExtension As String '拡張子
    Dim PrintPath As String 'フルパス
    Dim Printmessage As String '音楽名表示メッセージ
    Dim Printmeshead As String ' printmessageの頭部分変数
    Dim FileTypeName As String 'ファイルの種類名
    '再生中の音楽の各パラメータ
    Dim RetBuffer As String 'バッファー
    ''' <summary>
    ''' Shared with GetLength, which overwrites it on each call.
    ''' </summary>
    Dim MCICommandString As String 'MCIコマンド
    Dim Fname As String '再生中のファイルのフルパス
    Dim MusicAlias As String '再生中のファイルのエイリアス
    Dim WindowHandle As Integer 'ウィンドウハンドル


    '関数
    Private Sub OpenSound(ByVal FileName As String)
        ' Every command in this form addresses the device through the alias Music, so the previous
        ' alias must be closed (ClosesoundALL) before this open succeeds again.
        Dim OpenCmd As String = "open ""{0}"" alias Music" '[TYPE mpegvideo]を[open ... ]と[alias 任意の文字]の間に入れると動画をロードする
        Dim cmd As String
        Dim ret As String
        cmd = String.Format(OpenCmd, FileName)
        ret = ""
        mciSendString(cmd, ret, 0, 0)
    End Sub

    Private Sub PlaySound(ByVal FileName As String, ByVal RMode As Integer)
        ' Play always restarts at position 0; resuming from a pause goes through ResumeSound
        ' instead.
        Dim PlayCmd As String = "play ""Music"" from 0"
        Dim PlayCmd2 As String = " repeat" '[repeat]を ["]の後ろに入れると繰り返し再生
        Dim cmd As String
        Dim ret As String
        If RMode = 1 Then
            cmd = PlayCmd & PlayCmd2
        Else
            cmd = PlayCmd
        End If
        ret = ""
        mciSendString(cmd, ret, 0, 0)
    End Sub

    Private Sub StopSound(ByVal FileName As String)
        Dim StopCmd As String = "stop Music"
        Dim ret As String
        ret = ""
        mciSendString(StopCmd, ret, 0, 0)
    End Sub

    Private Sub PauseSound(ByVal FileName As String)
        Dim PauseCmd As String = "pause Music"
        Dim ret As String
        ret = ""
        mciSendString(PauseCmd, ret, 0, 0)
    End Sub

    Private Sub ResumeSound(ByVal FileName As String)
        Dim ResumeCmd As String = "resume Music"
        Dim ret As String
        ret = ""
        mciSendString(ResumeCmd, ret, 0, 0)
    End Sub

    ''' <summary>
    ''' MCI reports length in the device's time format, which defaults to milliseconds; Val reads
    ''' the leading digits of the padded reply. For example, a reply of "184320" gives 184.32
    ''' seconds.
    ''' </summary>
    Private Function GetLength(ByVal FileName As String) As Double
        Dim ret As Double
        MCICommandString = "status Music length"
        ' MCI writes the reply into this preallocated 128-character buffer, and the length passed
        ' next tells it how much room there is.
        RetBuffer = Space(128)
        mciSendString(MCICommandString, RetBuffer, Len(RetBuffer), 0)
        ret = Val(RetBuffer) / 1000.0
        Return ret ' / 1000.0が秒換算の変数
    End Function

    Private Sub ClosesoundALL()
        Dim ClosesCmd As String = "close all"
        Dim ret As String
        ret = ""
        mciSendString(ClosesCmd, ret, 0, 0)
    End Sub

    Private Sub onswitchrepeat()
        repeatmode = 1
    End Sub

    Private Sub offswitchrepeat()
        repeatmode = 0
    End Sub

    Private Sub MesFileName(ByVal Filename As String)
        ' Placeholder text shown until one of the branches below replaces it.
        Printmessage = MessageHead & "ファイル名表示エラー1"
        InfoBoxtxt.Text = Printmessage
        FilesName = Filename
        ' An empty name means nothing has been opened yet, which is how Fname starts after Load.
        If FilesName = "" Then
            Printmeshead = MessageHead
            Printmessage = Printmeshead & "現在開いているファイルはありません。"
            InfoBoxtxt.Text = Printmessage
            Exit Sub
        End If
        PrintName = IO.Path.GetFileNameWithoutExtension(FilesName)
        ' The extension is lower-cased, so ".WAV" and ".Mp3" match the comparisons below.
        PrintExtension = IO.Path.GetExtension(FilesName).ToLowerInvariant()
        PrintPath = IO.Path.GetFullPath(FilesName)

        If PrintExtension = ".wav" Then
            ' Windows Wave シーケンス
            FileTypeName = "Wave サウンド"
        Else
            If PrintExtension = "mp3" Then
                FileTypeName = "MPEG Layer 3 オーディオ"
            Else
                If PrintExtension = ".mid" Then
                    ' Musical Instrument Digital Interface シーケンス
                    FileTypeName = "Musical Instrument Digital Interface シーケンス"
                Else

                    If PrintExtension = ".mp3" Then
                        ' MPEG Layer 3 オーディオファイル
                        FileTypeName = "MPEG Layer 3 オーディオ"
                    Else
                        If PrintExtension = ".wma" Then
                            ' Windows Media オーディオファイル
                            FileTypeName = "Windows Media オーディオファイル"
                        Else
                            If PrintExtension = ".exe" Then
                                FileTypeName = "何でアプリケーションなんて開いてんですか（-д- ）"
                            Else
                                FileTypeName = "不明"
                            End If

                        End If

                    End If

                End If

            End If

        End If

        Printmeshead = MessageHead
        Printmessage = Printmeshead & "ファイル名：" & PrintName & vbCrLf & "ファイルの種類：" & FileTypeName & vbCrLf & vbCrLf & "パス：" & PrintPath

        ' Catches a name with no extension and no base name, where there is nothing meaningful to
        ' show, and falls back to the "no file" message.
        If FileTypeName = "不明" And PrintName = "" Then
            Printmessage = Printmeshead & "現在開いているファイルはありません。"
        End If


        InfoBoxtxt.Text = Printmessage

    End Sub

    Private Sub Openfile()
        '初期表示するファイル名の設定
        ofd.FileName = "音声メディアファイル"
        '初期表示するディレクトリの設定
        ofd.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        'ファイルの種類を設定
        ofd.Filter = _
            "音声メディアファイル(*.wav;*.mid;*.mp3;*.wma)|*.wav;*.mid;*.mp3;*.wma|WAVEサウンド (*.wav)|*.wav|MIDIシーケンス (*.mid)|*.mid|MPEG Layer 3 オーディオ (*.mp3)|*.mp3|Windows Media オーディオファイル (*.wma)|*.wma|すべてのファイル(*.*)|*.*"
        '１番目の「音声メディアファイル」が選択されているようにする
        ofd.FilterIndex = 1
        'ダイアログボックスのタイトルを設定
        ofd.Title = "ファイルを開く"
        'ダイアログボックスを閉じる前に現在のディレクトリを復元するようにする
        ofd.RestoreDirectory = True
        '存在しないファイルは指定できないようにする
        ofd.CheckFileExists = True
        '存在しないパスが指定されたとき警告を表示するようにする（デフォルトで？）
        ofd.CheckPathExists = True
        'ダイアログボックスを表示する
        If ofd.ShowDialog() = DialogResult.OK Then
            'ファイル名を取得
            Fname = ofd.FileName
            ' Only a confirmed dialog updates Fname; on cancel the previously chosen file stays
            ' current.
            MesFileName(Fname)
        End If

    End Sub

    Private Sub OpenMedia()
        OpenSound(Fname)
    End Sub

    Private Sub PlayMedia()
        PlayStat.Text = "♪再生中..."
        PlayingFile.Text = PrintName
        ' Int drops the fraction before splitting into minutes and seconds: 184.32 becomes 184,
        ' shown as "00:00/03:04".
        Dim LengthSec As Integer = Int(GetLength(Fname))
        Playtime.Text = "00:00/" & Format(LengthSec \ 60, "00") & ":" & Format(LengthSec Mod 60, "00")
        ' The current repeatmode is read only here, so changing repeat takes effect the next time
        ' playback starts from 0.
        PlaySound(ofd.FileName, repeatmode)
    End Sub

    Private Sub StopMedia()
        PlayStat.Text = "■停止"
        StopSound(ofd.FileName)
    End Sub

    Private Sub PauseMedia()
        PlayStat.Text = "一時停止"
        PauseSound(ofd.FileName)
    End Sub
    Private Sub resumemedia()
        PlayStat.Text = "♪再生中..."
        ResumeSound(ofd.FileName)
    End Sub

    Private Sub MusicPlay()

        ' A sound that has played to its end is stopped again, so play starts it from 0.
        RetBuffer = Space(128)
        ' MCI answers with the device mode as text, such as "playing", "paused" or "stopped".
        mciSendString("status Music mode", RetBuffer, Len(RetBuffer), 0)
        If Pmode = 2 And RetBuffer.StartsWith("stopped") Then Pmode = 0
        ' Pmode 0 starts playback, 1 resumes, and 2 pauses, so the same button toggles between
        ' playing and paused.
        If Pmode = 0 Then
            PlayMedia()
            Pmode = 2
        Else
            If Pmode = 1 Then
                resumemedia()
                Pmode = 2
            Else
                PauseMedia()
                Pmode = 1

            End If
        End If


    End Sub
    Private Sub MusicStop()

        ' Resetting to 0 makes the next MusicPlay start from the beginning rather than resume.
        Pmode = 0
        StopMedia()
    End Sub

    Private Sub MusicOpen()
        Pmode = 0
        Openfile()
        ' Closing after the dialog frees the Music alias; if the dialog was cancelled, the earlier
        ' Fname is reopened, so playback stops and returns to its start.
        ClosesoundALL()
        OpenMedia()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub 再生_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 再生.Click
        MusicPlay()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        MusicStop()
    End Sub


    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
    End Sub


    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel1.Click


    End Sub

    Private Sub 開くOToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くOToolStripButton.Click
        MusicOpen()
    End Sub

    Private Sub LineShape1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LineShape1.Click

    End Sub

    Private Sub ツールTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ツールTToolStripMenuItem.Click

    End Sub

    Private Sub 開くOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くOToolStripMenuItem.Click
        MusicOpen()
    End Sub

    Private Sub 再生PToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 再生PToolStripMenuItem1.Click
        MusicPlay()
    End Sub

    Private Sub 停止SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 停止SToolStripMenuItem.Click
        MusicStop()
    End Sub

    Private Sub ウィンドウの半透明GToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ウィンドウの半透明GToolStripMenuItem.Click
        ' Compares against exactly 1, so any translucent level counts as "on" and the next click
        ' restores full opacity. A level of 10 makes both states fully opaque.
        If Me.Opacity = 1 Then
            Me.Opacity = WindowGlassLv / 10
        Else
            Me.Opacity = 1
        End If
    End Sub

    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        VersionInfo.Show()

    End Sub

    Private Sub 有効ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 有効ToolStripMenuItem.Click
        onswitchrepeat()
    End Sub

    Private Sub 無効ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 無効ToolStripMenuItem.Click
        offswitchrepeat()
    End Sub

    Private Sub 有効TToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 有効TToolStripMenuItem1.Click
        onswitchrepeat()
    End Sub

    Private Sub 無効UToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 無効UToolStripMenuItem.Click
        offswitchrepeat()
    End Sub

    Private Sub ファイル名を表示MToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ファイル名を表示MToolStripMenuItem.Click
        MesFileName(Fname)
    End Sub

    Private Sub 設定OToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 設定OToolStripMenuItem.Click
        Optiondialog.Show()
    End Sub

    Public Sub SetWindowGlassLv(ByVal windowglv As Integer)

        ' Only stored here; an open translucent window keeps its old opacity until translucency is
        ' toggled off and on again.
        WindowGlassLv = windowglv
    End Sub

    Private Sub ファイルのプロパティToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ファイルのプロパティToolStripMenuItem.Click

    End Sub

    Public Sub CloseApplication()

        Me.Close()

    End Sub


    Private Sub 終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click
        CloseApplication()
    End Sub

    Private Sub MainWindow_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Fname = "" 'フルパスを空
        ' Default translucency level, giving 0.7 opacity on the first toggle.
        WindowGlassLv = 7
        PlayStat.Text = "■停止"
        ' Must be set before any MesFileName call, since every info message begins with this
        ' header.
        MessageHead = "■ PelmeRen " & vbCrLf & "￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣￣" & vbCrLf
        InfoBoxtxt.Text = MessageHead

    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Optiondialog
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GlassLvLabel = New System.Windows.Forms.Label
        Me.GlassLvUpDown = New System.Windows.Forms.NumericUpDown
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        CType(Me.GlassLvUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GlassLvLabel
        '
        Me.GlassLvLabel.AutoSize = True
        Me.GlassLvLabel.Location = New System.Drawing.Point(12, 16)
        Me.GlassLvLabel.Name = "GlassLvLabel"
        Me.GlassLvLabel.Size = New System.Drawing.Size(161, 12)
        Me.GlassLvLabel.TabIndex = 0
        Me.GlassLvLabel.Text = "ウィンドウの半透明度 (1～9)"
        '
        'GlassLvUpDown
        '
        Me.GlassLvUpDown.Location = New System.Drawing.Point(179, 12)
        Me.GlassLvUpDown.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.GlassLvUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GlassLvUpDown.Name = "GlassLvUpDown"
        Me.GlassLvUpDown.Size = New System.Drawing.Size(53, 19)
        Me.GlassLvUpDown.TabIndex = 1
        Me.GlassLvUpDown.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(76, 48)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 2
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(157, 48)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 3
        Me.Cancel_Button.Text = "キャンセル"
        '
        'Optiondialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(244, 83)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.GlassLvUpDown)
        Me.Controls.Add(Me.GlassLvLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Optiondialog"
        Me.Text = "設定"
        CType(Me.GlassLvUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GlassLvLabel As System.Windows.Forms.Label
    Friend WithEvents GlassLvUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class

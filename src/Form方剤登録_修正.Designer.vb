<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form方剤登録_修正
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
        Me.TabControl方剤の登録修正 = New System.Windows.Forms.TabControl()
        Me.TabPage登録 = New System.Windows.Forms.TabPage()
        Me.TextBox処方構成内容in登録 = New System.Windows.Forms.TextBox()
        Me.TabPage変更 = New System.Windows.Forms.TabPage()
        Me.TextBox変更処方構成 = New System.Windows.Forms.TextBox()
        Me.Button構成生薬の選択 = New System.Windows.Forms.Button()
        Me.TabControl方剤の登録修正.SuspendLayout()
        Me.TabPage登録.SuspendLayout()
        Me.TabPage変更.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl方剤の登録修正
        '
        Me.TabControl方剤の登録修正.Controls.Add(Me.TabPage登録)
        Me.TabControl方剤の登録修正.Controls.Add(Me.TabPage変更)
        Me.TabControl方剤の登録修正.Location = New System.Drawing.Point(12, 12)
        Me.TabControl方剤の登録修正.Name = "TabControl方剤の登録修正"
        Me.TabControl方剤の登録修正.SelectedIndex = 0
        Me.TabControl方剤の登録修正.Size = New System.Drawing.Size(600, 160)
        Me.TabControl方剤の登録修正.TabIndex = 0
        '
        'TabPage登録
        '
        Me.TabPage登録.Controls.Add(Me.TextBox処方構成内容in登録)
        Me.TabPage登録.Location = New System.Drawing.Point(4, 25)
        Me.TabPage登録.Name = "TabPage登録"
        Me.TabPage登録.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage登録.Size = New System.Drawing.Size(592, 131)
        Me.TabPage登録.TabIndex = 0
        Me.TabPage登録.Text = "登録"
        '
        'TextBox処方構成内容in登録
        '
        Me.TextBox処方構成内容in登録.Location = New System.Drawing.Point(6, 6)
        Me.TextBox処方構成内容in登録.Multiline = True
        Me.TextBox処方構成内容in登録.Name = "TextBox処方構成内容in登録"
        Me.TextBox処方構成内容in登録.Size = New System.Drawing.Size(580, 119)
        Me.TextBox処方構成内容in登録.TabIndex = 0
        '
        'TabPage変更
        '
        Me.TabPage変更.Controls.Add(Me.TextBox変更処方構成)
        Me.TabPage変更.Location = New System.Drawing.Point(4, 25)
        Me.TabPage変更.Name = "TabPage変更"
        Me.TabPage変更.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage変更.Size = New System.Drawing.Size(592, 131)
        Me.TabPage変更.TabIndex = 1
        Me.TabPage変更.Text = "変更"
        '
        'TextBox変更処方構成
        '
        Me.TextBox変更処方構成.Location = New System.Drawing.Point(6, 6)
        Me.TextBox変更処方構成.Multiline = True
        Me.TextBox変更処方構成.Name = "TextBox変更処方構成"
        Me.TextBox変更処方構成.Size = New System.Drawing.Size(580, 119)
        Me.TextBox変更処方構成.TabIndex = 0
        '
        'Button構成生薬の選択
        '
        Me.Button構成生薬の選択.Location = New System.Drawing.Point(12, 180)
        Me.Button構成生薬の選択.Name = "Button構成生薬の選択"
        Me.Button構成生薬の選択.Size = New System.Drawing.Size(160, 36)
        Me.Button構成生薬の選択.TabIndex = 1
        Me.Button構成生薬の選択.Text = "構成生薬の選択"
        Me.Button構成生薬の選択.UseVisualStyleBackColor = True
        '
        'Form方剤登録_修正
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(624, 228)
        Me.Controls.Add(Me.Button構成生薬の選択)
        Me.Controls.Add(Me.TabControl方剤の登録修正)
        Me.Name = "Form方剤登録_修正"
        Me.Text = "方剤登録・修正"
        Me.TabControl方剤の登録修正.ResumeLayout(False)
        Me.TabPage登録.ResumeLayout(False)
        Me.TabPage登録.PerformLayout()
        Me.TabPage変更.ResumeLayout(False)
        Me.TabPage変更.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl方剤の登録修正 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage登録 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox処方構成内容in登録 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage変更 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox変更処方構成 As System.Windows.Forms.TextBox
    Friend WithEvents Button構成生薬の選択 As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form方剤構成の生薬選択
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
        Me.TextBox構成生薬 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox生薬ひらがな検索 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox生薬漢字検索 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ListBox候補生薬 = New System.Windows.Forms.ListBox()
        Me.Button編集結果を転記して画面を閉じる = New System.Windows.Forms.Button()
        Me.Buttonキャンセル = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox構成生薬
        '
        Me.TextBox構成生薬.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox構成生薬.Location = New System.Drawing.Point(35, 539)
        Me.TextBox構成生薬.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox構成生薬.Name = "TextBox構成生薬"
        Me.TextBox構成生薬.Size = New System.Drawing.Size(1096, 24)
        Me.TextBox構成生薬.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 519)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 17)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "構成生薬"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(5, 118)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(269, 118)
        Me.TabControl1.TabIndex = 13
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TextBox生薬ひらがな検索)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(261, 87)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "生薬ひらがな検索"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(143, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 42)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "ひらがなを" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定すれば" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "検索開始します"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(218, 15)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "二文字以上のひらがなで検索します"
        '
        'TextBox生薬ひらがな検索
        '
        Me.TextBox生薬ひらがな検索.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox生薬ひらがな検索.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox生薬ひらがな検索.Location = New System.Drawing.Point(28, 44)
        Me.TextBox生薬ひらがな検索.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TextBox生薬ひらがな検索.Name = "TextBox生薬ひらがな検索"
        Me.TextBox生薬ひらがな検索.Size = New System.Drawing.Size(98, 25)
        Me.TextBox生薬ひらがな検索.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.TextBox生薬漢字検索)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(261, 89)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "生薬漢字検索"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(159, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 42)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "漢字を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "確定すれば" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "検索開始します"
        '
        'TextBox生薬漢字検索
        '
        Me.TextBox生薬漢字検索.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox生薬漢字検索.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBox生薬漢字検索.Location = New System.Drawing.Point(51, 41)
        Me.TextBox生薬漢字検索.Name = "TextBox生薬漢字検索"
        Me.TextBox生薬漢字検索.Size = New System.Drawing.Size(72, 25)
        Me.TextBox生薬漢字検索.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(22, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(201, 15)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "一文字以上の漢字で検索します"
        '
        'ListBox候補生薬
        '
        Me.ListBox候補生薬.Font = New System.Drawing.Font("ＭＳ 明朝", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox候補生薬.FormattingEnabled = True
        Me.ListBox候補生薬.ItemHeight = 17
        Me.ListBox候補生薬.Location = New System.Drawing.Point(280, 14)
        Me.ListBox候補生薬.Name = "ListBox候補生薬"
        Me.ListBox候補生薬.Size = New System.Drawing.Size(934, 497)
        Me.ListBox候補生薬.TabIndex = 8
        '
        'Button編集結果を転記して画面を閉じる
        '
        Me.Button編集結果を転記して画面を閉じる.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button編集結果を転記して画面を閉じる.Location = New System.Drawing.Point(402, 573)
        Me.Button編集結果を転記して画面を閉じる.Name = "Button編集結果を転記して画面を閉じる"
        Me.Button編集結果を転記して画面を閉じる.Size = New System.Drawing.Size(591, 43)
        Me.Button編集結果を転記して画面を閉じる.TabIndex = 10
        Me.Button編集結果を転記して画面を閉じる.Text = "編集結果を転記して、この画面を閉じる"
        Me.Button編集結果を転記して画面を閉じる.UseVisualStyleBackColor = True
        '
        'Buttonキャンセル
        '
        Me.Buttonキャンセル.Location = New System.Drawing.Point(1082, 587)
        Me.Buttonキャンセル.Name = "Buttonキャンセル"
        Me.Buttonキャンセル.Size = New System.Drawing.Size(104, 28)
        Me.Buttonキャンセル.TabIndex = 11
        Me.Buttonキャンセル.Text = "キャンセル"
        Me.Buttonキャンセル.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(16, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(258, 85)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "選択キーワードをいれて" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enterを押すと" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "右に検索生薬が表" & _
            "示されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外登証約をクリックすると" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下の構成生薬として記入されます。"
        '
        'Form方剤構成の生薬選択
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1226, 624)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Buttonキャンセル)
        Me.Controls.Add(Me.Button編集結果を転記して画面を閉じる)
        Me.Controls.Add(Me.ListBox候補生薬)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox構成生薬)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "Form方剤構成の生薬選択"
        Me.Text = "方剤構成の生薬選択"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox構成生薬 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox生薬ひらがな検索 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox生薬漢字検索 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ListBox候補生薬 As System.Windows.Forms.ListBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button編集結果を転記して画面を閉じる As System.Windows.Forms.Button
    Friend WithEvents Buttonキャンセル As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class

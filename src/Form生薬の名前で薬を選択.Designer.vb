<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form生薬の名前で薬を選択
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox生薬ひらがな検索 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox生薬漢字検索 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DataGridView候補生薬 = New System.Windows.Forms.DataGridView()
        Me.生薬の名前 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView候補生薬, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(3, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(269, 118)
        Me.TabControl1.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TextBox生薬ひらがな検索)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(261, 89)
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
        'DataGridView候補生薬
        '
        Me.DataGridView候補生薬.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView候補生薬.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.生薬の名前, Me.ID})
        Me.DataGridView候補生薬.Location = New System.Drawing.Point(3, 163)
        Me.DataGridView候補生薬.MultiSelect = False
        Me.DataGridView候補生薬.Name = "DataGridView候補生薬"
        Me.DataGridView候補生薬.RowTemplate.Height = 24
        Me.DataGridView候補生薬.Size = New System.Drawing.Size(377, 278)
        Me.DataGridView候補生薬.TabIndex = 16
        '
        '生薬の名前
        '
        Me.生薬の名前.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.生薬の名前.HeaderText = "生薬の名前"
        Me.生薬の名前.Name = "生薬の名前"
        Me.生薬の名前.Width = 104
        '
        'ID
        '
        Me.ID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.Width = 46
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(12, 141)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(381, 19)
        Me.Label33.TabIndex = 17
        Me.Label33.Text = "下のリストをクリックして、処方に上げてください。"
        '
        'Form生薬の名前で薬を選択
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(383, 445)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.DataGridView候補生薬)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form生薬の名前で薬を選択"
        Me.Text = "生薬の名前で薬を選択"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGridView候補生薬, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox生薬ひらがな検索 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox生薬漢字検索 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridView候補生薬 As System.Windows.Forms.DataGridView
    Friend WithEvents 生薬の名前 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label33 As System.Windows.Forms.Label
End Class

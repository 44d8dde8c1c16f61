<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 表紙_漢方処方加減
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem基本処方選択 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem生薬の名前で選択 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem症状で選択 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem類似処方リスト = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem処方箋印刷の設定 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem薬効名称の集約 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem症状名称の集約 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem方剤登録_修正 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView薬価収載薬品 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView薬価未収載薬品 = New System.Windows.Forms.DataGridView()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox未分析の構成生薬 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView薬価収載薬品, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView薬価未収載薬品, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem基本処方選択, Me.ToolStripMenuItem生薬の名前で選択, Me.ToolStripMenuItem症状で選択, Me.ToolStripMenuItem類似処方リスト, Me.ToolStripMenuItem処方箋印刷の設定, Me.ToolStripMenuItem薬効名称の集約, Me.ToolStripMenuItem症状名称の集約, Me.ToolStripMenuItem方剤登録_修正})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1121, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem基本処方選択
        '
        Me.ToolStripMenuItem基本処方選択.Name = "ToolStripMenuItem基本処方選択"
        Me.ToolStripMenuItem基本処方選択.Size = New System.Drawing.Size(120, 24)
        Me.ToolStripMenuItem基本処方選択.Text = "基本処方選択"
        '
        'ToolStripMenuItem生薬の名前で選択
        '
        Me.ToolStripMenuItem生薬の名前で選択.Name = "ToolStripMenuItem生薬の名前で選択"
        Me.ToolStripMenuItem生薬の名前で選択.Size = New System.Drawing.Size(120, 24)
        Me.ToolStripMenuItem生薬の名前で選択.Text = "生薬の名前で選択"
        '
        'ToolStripMenuItem症状で選択
        '
        Me.ToolStripMenuItem症状で選択.Name = "ToolStripMenuItem症状で選択"
        Me.ToolStripMenuItem症状で選択.Size = New System.Drawing.Size(120, 24)
        Me.ToolStripMenuItem症状で選択.Text = "症状で選択"
        '
        'ToolStripMenuItem類似処方リスト
        '
        Me.ToolStripMenuItem類似処方リスト.Name = "ToolStripMenuItem類似処方リスト"
        Me.ToolStripMenuItem類似処方リスト.Size = New System.Drawing.Size(120, 24)
        Me.ToolStripMenuItem類似処方リスト.Text = "類似処方リスト"
        '
        'ToolStripMenuItem処方箋印刷の設定
        '
        Me.ToolStripMenuItem処方箋印刷の設定.Name = "ToolStripMenuItem処方箋印刷の設定"
        Me.ToolStripMenuItem処方箋印刷の設定.Size = New System.Drawing.Size(120, 24)
        Me.ToolStripMenuItem処方箋印刷の設定.Text = "処方箋印刷の設定"
        '
        'ToolStripMenuItem薬効名称の集約
        '
        Me.ToolStripMenuItem薬効名称の集約.Name = "ToolStripMenuItem薬効名称の集約"
        Me.ToolStripMenuItem薬効名称の集約.Size = New System.Drawing.Size(120, 24)
        Me.ToolStripMenuItem薬効名称の集約.Text = "薬効名称の集約"
        '
        'ToolStripMenuItem症状名称の集約
        '
        Me.ToolStripMenuItem症状名称の集約.Name = "ToolStripMenuItem症状名称の集約"
        Me.ToolStripMenuItem症状名称の集約.Size = New System.Drawing.Size(120, 24)
        Me.ToolStripMenuItem症状名称の集約.Text = "症状名称の集約"
        '
        'ToolStripMenuItem方剤登録_修正
        '
        Me.ToolStripMenuItem方剤登録_修正.Name = "ToolStripMenuItem方剤登録_修正"
        Me.ToolStripMenuItem方剤登録_修正.Size = New System.Drawing.Size(120, 24)
        Me.ToolStripMenuItem方剤登録_修正.Text = "方剤登録・修正"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "薬価収載薬品"
        '
        'DataGridView薬価収載薬品
        '
        Me.DataGridView薬価収載薬品.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView薬価収載薬品.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.DataGridView薬価収載薬品.Location = New System.Drawing.Point(12, 56)
        Me.DataGridView薬価収載薬品.Name = "DataGridView薬価収載薬品"
        Me.DataGridView薬価収載薬品.RowTemplate.Height = 24
        Me.DataGridView薬価収載薬品.Size = New System.Drawing.Size(1097, 250)
        Me.DataGridView薬価収載薬品.TabIndex = 2
        '
        'Column1
        '
        Me.Column1.HeaderText = "薬剤名"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 150
        '
        'Column2
        '
        Me.Column2.HeaderText = "量"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 80
        '
        'Column3
        '
        Me.Column3.HeaderText = "寒熱"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 60
        '
        'Column4
        '
        Me.Column4.HeaderText = "味"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 60
        '
        'Column5
        '
        Me.Column5.HeaderText = "効能"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 300
        '
        'Column6
        '
        Me.Column6.HeaderText = "帰経"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 100
        '
        'Column7
        '
        Me.Column7.HeaderText = "ID"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 50
        '
        'Column8
        '
        Me.Column8.HeaderText = "生薬名"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 100
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 314)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "薬価未収載薬品"
        '
        'DataGridView薬価未収載薬品
        '
        Me.DataGridView薬価未収載薬品.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView薬価未収載薬品.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16})
        Me.DataGridView薬価未収載薬品.Location = New System.Drawing.Point(12, 334)
        Me.DataGridView薬価未収載薬品.Name = "DataGridView薬価未収載薬品"
        Me.DataGridView薬価未収載薬品.RowTemplate.Height = 24
        Me.DataGridView薬価未収載薬品.Size = New System.Drawing.Size(1097, 190)
        Me.DataGridView薬価未収載薬品.TabIndex = 4
        '
        'Column9
        '
        Me.Column9.HeaderText = "薬剤名"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 150
        '
        'Column10
        '
        Me.Column10.HeaderText = "量"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 80
        '
        'Column11
        '
        Me.Column11.HeaderText = "寒熱"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 60
        '
        'Column12
        '
        Me.Column12.HeaderText = "味"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 60
        '
        'Column13
        '
        Me.Column13.HeaderText = "効能"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 300
        '
        'Column14
        '
        Me.Column14.HeaderText = "帰経"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 100
        '
        'Column15
        '
        Me.Column15.HeaderText = "ID"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 50
        '
        'Column16
        '
        Me.Column16.HeaderText = "生薬名"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 100
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 532)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "未分析の構成生薬"
        '
        'TextBox未分析の構成生薬
        '
        Me.TextBox未分析の構成生薬.Location = New System.Drawing.Point(12, 552)
        Me.TextBox未分析の構成生薬.Multiline = True
        Me.TextBox未分析の構成生薬.Name = "TextBox未分析の構成生薬"
        Me.TextBox未分析の構成生薬.Size = New System.Drawing.Size(1097, 60)
        Me.TextBox未分析の構成生薬.TabIndex = 6
        '
        '表紙_漢方処方加減
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1121, 630)
        Me.Controls.Add(Me.TextBox未分析の構成生薬)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DataGridView薬価未収載薬品)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView薬価収載薬品)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "表紙_漢方処方加減"
        Me.Text = "漢方処方加減"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView薬価収載薬品, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView薬価未収載薬品, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem基本処方選択 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem生薬の名前で選択 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem症状で選択 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem類似処方リスト As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem処方箋印刷の設定 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem薬効名称の集約 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem症状名称の集約 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem方剤登録_修正 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView薬価収載薬品 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView薬価未収載薬品 As System.Windows.Forms.DataGridView
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox未分析の構成生薬 As System.Windows.Forms.TextBox
End Class

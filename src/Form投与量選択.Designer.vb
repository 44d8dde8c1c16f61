<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form投与量選択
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
        Me.GroupBox生薬データ = New System.Windows.Forms.GroupBox()
        Me.Label参考 = New System.Windows.Forms.Label()
        Me.TextBox効能と応用 = New System.Windows.Forms.TextBox()
        Me.Label効能と応用 = New System.Windows.Forms.Label()
        Me.Buttonその他の参考 = New System.Windows.Forms.Button()
        Me.TextBox臨床使用の要点 = New System.Windows.Forms.TextBox()
        Me.Label臨床使用の要点 = New System.Windows.Forms.Label()
        Me.TextBox症候インデックス = New System.Windows.Forms.TextBox()
        Me.Label症候インデックス = New System.Windows.Forms.Label()
        Me.TextBox効能インデックス表示 = New System.Windows.Forms.TextBox()
        Me.TextBox生薬使用の注意点 = New System.Windows.Forms.TextBox()
        Me.Label生薬使用の注意点 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label生薬マスターから選択された生薬の先頭の生薬名 = New System.Windows.Forms.Label()
        Me.Label稀少マーク = New System.Windows.Forms.Label()
        Me.ListBox研末の量 = New System.Windows.Forms.ListBox()
        Me.ListBox煎薬の量 = New System.Windows.Forms.ListBox()
        Me.TextBox量 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox薬剤名 = New System.Windows.Forms.TextBox()
        Me.LabelID = New System.Windows.Forms.Label()
        Me.Label経絡 = New System.Windows.Forms.Label()
        Me.Label味 = New System.Windows.Forms.Label()
        Me.Label寒熱 = New System.Windows.Forms.Label()
        Me.Buttonキャンセル = New System.Windows.Forms.Button()
        Me.Label参考量 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label処方箋名称 = New System.Windows.Forms.Label()
        Me.Label薬価収載の有無 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox生薬データ.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox生薬データ
        '
        Me.GroupBox生薬データ.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox生薬データ.Controls.Add(Me.Label参考)
        Me.GroupBox生薬データ.Controls.Add(Me.TextBox効能と応用)
        Me.GroupBox生薬データ.Controls.Add(Me.Label効能と応用)
        Me.GroupBox生薬データ.Controls.Add(Me.Buttonその他の参考)
        Me.GroupBox生薬データ.Controls.Add(Me.TextBox臨床使用の要点)
        Me.GroupBox生薬データ.Controls.Add(Me.Label臨床使用の要点)
        Me.GroupBox生薬データ.Controls.Add(Me.TextBox症候インデックス)
        Me.GroupBox生薬データ.Controls.Add(Me.Label症候インデックス)
        Me.GroupBox生薬データ.Controls.Add(Me.TextBox効能インデックス表示)
        Me.GroupBox生薬データ.Controls.Add(Me.TextBox生薬使用の注意点)
        Me.GroupBox生薬データ.Controls.Add(Me.Label生薬使用の注意点)
        Me.GroupBox生薬データ.Controls.Add(Me.Label1)
        Me.GroupBox生薬データ.Location = New System.Drawing.Point(296, 46)
        Me.GroupBox生薬データ.Name = "GroupBox生薬データ"
        Me.GroupBox生薬データ.Size = New System.Drawing.Size(478, 590)
        Me.GroupBox生薬データ.TabIndex = 102
        Me.GroupBox生薬データ.TabStop = False
        Me.GroupBox生薬データ.Text = "生薬データ"
        '
        'Label参考
        '
        Me.Label参考.AutoSize = True
        Me.Label参考.Location = New System.Drawing.Point(64, 561)
        Me.Label参考.Name = "Label参考"
        Me.Label参考.Size = New System.Drawing.Size(37, 15)
        Me.Label参考.TabIndex = 113
        Me.Label参考.Text = "参考"
        Me.Label参考.Visible = False
        '
        'TextBox効能と応用
        '
        Me.TextBox効能と応用.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox効能と応用.Location = New System.Drawing.Point(6, 428)
        Me.TextBox効能と応用.Multiline = True
        Me.TextBox効能と応用.Name = "TextBox効能と応用"
        Me.TextBox効能と応用.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox効能と応用.Size = New System.Drawing.Size(465, 116)
        Me.TextBox効能と応用.TabIndex = 112
        '
        'Label効能と応用
        '
        Me.Label効能と応用.AutoSize = True
        Me.Label効能と応用.Location = New System.Drawing.Point(110, 410)
        Me.Label効能と応用.Name = "Label効能と応用"
        Me.Label効能と応用.Size = New System.Drawing.Size(76, 15)
        Me.Label効能と応用.TabIndex = 111
        Me.Label効能と応用.Text = "効能と応用"
        '
        'Buttonその他の参考
        '
        Me.Buttonその他の参考.Location = New System.Drawing.Point(186, 559)
        Me.Buttonその他の参考.Name = "Buttonその他の参考"
        Me.Buttonその他の参考.Size = New System.Drawing.Size(173, 25)
        Me.Buttonその他の参考.TabIndex = 110
        Me.Buttonその他の参考.Text = "その他の参考"
        Me.Buttonその他の参考.UseVisualStyleBackColor = True
        '
        'TextBox臨床使用の要点
        '
        Me.TextBox臨床使用の要点.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox臨床使用の要点.Location = New System.Drawing.Point(6, 301)
        Me.TextBox臨床使用の要点.Multiline = True
        Me.TextBox臨床使用の要点.Name = "TextBox臨床使用の要点"
        Me.TextBox臨床使用の要点.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox臨床使用の要点.Size = New System.Drawing.Size(466, 98)
        Me.TextBox臨床使用の要点.TabIndex = 109
        '
        'Label臨床使用の要点
        '
        Me.Label臨床使用の要点.AutoSize = True
        Me.Label臨床使用の要点.Location = New System.Drawing.Point(110, 283)
        Me.Label臨床使用の要点.Name = "Label臨床使用の要点"
        Me.Label臨床使用の要点.Size = New System.Drawing.Size(109, 15)
        Me.Label臨床使用の要点.TabIndex = 108
        Me.Label臨床使用の要点.Text = "臨床使用の要点"
        '
        'TextBox症候インデックス
        '
        Me.TextBox症候インデックス.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox症候インデックス.Location = New System.Drawing.Point(6, 113)
        Me.TextBox症候インデックス.Multiline = True
        Me.TextBox症候インデックス.Name = "TextBox症候インデックス"
        Me.TextBox症候インデックス.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox症候インデックス.Size = New System.Drawing.Size(466, 59)
        Me.TextBox症候インデックス.TabIndex = 107
        '
        'Label症候インデックス
        '
        Me.Label症候インデックス.AutoSize = True
        Me.Label症候インデックス.Location = New System.Drawing.Point(110, 95)
        Me.Label症候インデックス.Name = "Label症候インデックス"
        Me.Label症候インデックス.Size = New System.Drawing.Size(101, 15)
        Me.Label症候インデックス.TabIndex = 106
        Me.Label症候インデックス.Text = "症候インデックス"
        '
        'TextBox効能インデックス表示
        '
        Me.TextBox効能インデックス表示.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox効能インデックス表示.Location = New System.Drawing.Point(6, 34)
        Me.TextBox効能インデックス表示.Multiline = True
        Me.TextBox効能インデックス表示.Name = "TextBox効能インデックス表示"
        Me.TextBox効能インデックス表示.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox効能インデックス表示.Size = New System.Drawing.Size(466, 54)
        Me.TextBox効能インデックス表示.TabIndex = 105
        '
        'TextBox生薬使用の注意点
        '
        Me.TextBox生薬使用の注意点.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox生薬使用の注意点.Location = New System.Drawing.Point(6, 197)
        Me.TextBox生薬使用の注意点.Multiline = True
        Me.TextBox生薬使用の注意点.Name = "TextBox生薬使用の注意点"
        Me.TextBox生薬使用の注意点.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox生薬使用の注意点.Size = New System.Drawing.Size(466, 77)
        Me.TextBox生薬使用の注意点.TabIndex = 104
        '
        'Label生薬使用の注意点
        '
        Me.Label生薬使用の注意点.AutoSize = True
        Me.Label生薬使用の注意点.Location = New System.Drawing.Point(110, 179)
        Me.Label生薬使用の注意点.Name = "Label生薬使用の注意点"
        Me.Label生薬使用の注意点.Size = New System.Drawing.Size(124, 15)
        Me.Label生薬使用の注意点.TabIndex = 103
        Me.Label生薬使用の注意点.Text = "生薬使用の注意点"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(110, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 15)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "効能インデックス表示"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label生薬マスターから選択された生薬の先頭の生薬名)
        Me.Panel1.Controls.Add(Me.Label稀少マーク)
        Me.Panel1.Controls.Add(Me.ListBox研末の量)
        Me.Panel1.Controls.Add(Me.ListBox煎薬の量)
        Me.Panel1.Controls.Add(Me.TextBox量)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TextBox薬剤名)
        Me.Panel1.Controls.Add(Me.LabelID)
        Me.Panel1.Controls.Add(Me.Label経絡)
        Me.Panel1.Controls.Add(Me.Label味)
        Me.Panel1.Controls.Add(Me.Label寒熱)
        Me.Panel1.Controls.Add(Me.Buttonキャンセル)
        Me.Panel1.Controls.Add(Me.Label参考量)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label処方箋名称)
        Me.Panel1.Controls.Add(Me.Label薬価収載の有無)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(288, 634)
        Me.Panel1.TabIndex = 103
        '
        'Label生薬マスターから選択された生薬の先頭の生薬名
        '
        Me.Label生薬マスターから選択された生薬の先頭の生薬名.AutoSize = True
        Me.Label生薬マスターから選択された生薬の先頭の生薬名.Location = New System.Drawing.Point(205, 204)
        Me.Label生薬マスターから選択された生薬の先頭の生薬名.Name = "Label生薬マスターから選択された生薬の先頭の生薬名"
        Me.Label生薬マスターから選択された生薬の先頭の生薬名.Size = New System.Drawing.Size(297, 15)
        Me.Label生薬マスターから選択された生薬の先頭の生薬名.TabIndex = 122
        Me.Label生薬マスターから選択された生薬の先頭の生薬名.Text = "生薬マスターから選択された生薬の先頭の生薬名"
        Me.Label生薬マスターから選択された生薬の先頭の生薬名.Visible = False
        '
        'Label稀少マーク
        '
        Me.Label稀少マーク.AutoSize = True
        Me.Label稀少マーク.Font = New System.Drawing.Font("MS UI Gothic", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label稀少マーク.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label稀少マーク.Location = New System.Drawing.Point(214, 239)
        Me.Label稀少マーク.Name = "Label稀少マーク"
        Me.Label稀少マーク.Size = New System.Drawing.Size(35, 72)
        Me.Label稀少マーク.TabIndex = 121
        Me.Label稀少マーク.Text = "稀" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "少" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "薬"
        Me.Label稀少マーク.Visible = False
        '
        'ListBox研末の量
        '
        Me.ListBox研末の量.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox研末の量.FormattingEnabled = True
        Me.ListBox研末の量.ItemHeight = 18
        Me.ListBox研末の量.Location = New System.Drawing.Point(120, 264)
        Me.ListBox研末の量.Name = "ListBox研末の量"
        Me.ListBox研末の量.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListBox研末の量.Size = New System.Drawing.Size(60, 310)
        Me.ListBox研末の量.TabIndex = 1
        '
        'ListBox煎薬の量
        '
        Me.ListBox煎薬の量.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox煎薬の量.FormattingEnabled = True
        Me.ListBox煎薬の量.ItemHeight = 18
        Me.ListBox煎薬の量.Location = New System.Drawing.Point(18, 264)
        Me.ListBox煎薬の量.Name = "ListBox煎薬の量"
        Me.ListBox煎薬の量.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListBox煎薬の量.Size = New System.Drawing.Size(60, 328)
        Me.ListBox煎薬の量.TabIndex = 0
        '
        'TextBox量
        '
        Me.TextBox量.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox量.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox量.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox量.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox量.Location = New System.Drawing.Point(30, 196)
        Me.TextBox量.Multiline = True
        Me.TextBox量.Name = "TextBox量"
        Me.TextBox量.Size = New System.Drawing.Size(252, 44)
        Me.TextBox量.TabIndex = 117
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(-9, 173)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(292, 15)
        Me.Label5.TabIndex = 116
        Me.Label5.Text = "───────────────────"
        '
        'TextBox薬剤名
        '
        Me.TextBox薬剤名.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox薬剤名.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox薬剤名.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox薬剤名.ForeColor = System.Drawing.Color.Red
        Me.TextBox薬剤名.Location = New System.Drawing.Point(4, 5)
        Me.TextBox薬剤名.Multiline = True
        Me.TextBox薬剤名.Name = "TextBox薬剤名"
        Me.TextBox薬剤名.Size = New System.Drawing.Size(279, 63)
        Me.TextBox薬剤名.TabIndex = 114
        Me.TextBox薬剤名.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelID
        '
        Me.LabelID.AutoSize = True
        Me.LabelID.Location = New System.Drawing.Point(177, 75)
        Me.LabelID.Name = "LabelID"
        Me.LabelID.Size = New System.Drawing.Size(21, 15)
        Me.LabelID.TabIndex = 112
        Me.LabelID.Text = "ID"
        Me.LabelID.Visible = False
        '
        'Label経絡
        '
        Me.Label経絡.AutoSize = True
        Me.Label経絡.Location = New System.Drawing.Point(167, 158)
        Me.Label経絡.Name = "Label経絡"
        Me.Label経絡.Size = New System.Drawing.Size(37, 15)
        Me.Label経絡.TabIndex = 111
        Me.Label経絡.Text = "経絡"
        '
        'Label味
        '
        Me.Label味.AutoSize = True
        Me.Label味.Location = New System.Drawing.Point(125, 158)
        Me.Label味.Name = "Label味"
        Me.Label味.Size = New System.Drawing.Size(22, 15)
        Me.Label味.TabIndex = 110
        Me.Label味.Text = "味"
        '
        'Label寒熱
        '
        Me.Label寒熱.AutoSize = True
        Me.Label寒熱.Location = New System.Drawing.Point(74, 158)
        Me.Label寒熱.Name = "Label寒熱"
        Me.Label寒熱.Size = New System.Drawing.Size(37, 15)
        Me.Label寒熱.TabIndex = 109
        Me.Label寒熱.Text = "寒熱"
        '
        'Buttonキャンセル
        '
        Me.Buttonキャンセル.Location = New System.Drawing.Point(228, 348)
        Me.Buttonキャンセル.Name = "Buttonキャンセル"
        Me.Buttonキャンセル.Size = New System.Drawing.Size(45, 184)
        Me.Buttonキャンセル.TabIndex = 108
        Me.Buttonキャンセル.Text = "処" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "方" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "せ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ず" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "キ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ャ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ン" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "セ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ル"
        Me.Buttonキャンセル.UseVisualStyleBackColor = True
        '
        'Label参考量
        '
        Me.Label参考量.AutoSize = True
        Me.Label参考量.Font = New System.Drawing.Font("MS UI Gothic", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label参考量.ForeColor = System.Drawing.Color.Maroon
        Me.Label参考量.Location = New System.Drawing.Point(3, 191)
        Me.Label参考量.Name = "Label参考量"
        Me.Label参考量.Size = New System.Drawing.Size(21, 42)
        Me.Label参考量.TabIndex = 107
        Me.Label参考量.Text = "参" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "考" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "量"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(82, 319)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 152)
        Me.Label12.TabIndex = 106
        Me.Label12.Text = "必" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "要" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "量" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ク" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "リ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ッ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ク"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 246)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(187, 15)
        Me.Label4.TabIndex = 105
        Me.Label4.Text = "煎薬の量(g)   研末の量(g)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(31, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(139, 14)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "処方箋に記入する名称"
        '
        'Label処方箋名称
        '
        Me.Label処方箋名称.AutoSize = True
        Me.Label処方箋名称.Font = New System.Drawing.Font("MS UI Gothic", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label処方箋名称.ForeColor = System.Drawing.Color.Red
        Me.Label処方箋名称.Location = New System.Drawing.Point(2, 119)
        Me.Label処方箋名称.Name = "Label処方箋名称"
        Me.Label処方箋名称.Size = New System.Drawing.Size(247, 28)
        Me.Label処方箋名称.TabIndex = 103
        Me.Label処方箋名称.Text = "処方箋名称（　　　）"
        '
        'Label薬価収載の有無
        '
        Me.Label薬価収載の有無.AutoSize = True
        Me.Label薬価収載の有無.Location = New System.Drawing.Point(3, 73)
        Me.Label薬価収載の有無.Name = "Label薬価収載の有無"
        Me.Label薬価収載の有無.Size = New System.Drawing.Size(109, 15)
        Me.Label薬価収載の有無.TabIndex = 102
        Me.Label薬価収載の有無.Text = "薬価収載の有無"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(-3, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(292, 15)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "───────────────────"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(74, 301)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 20)
        Me.Label6.TabIndex = 120
        Me.Label6.Text = "←→"
        '
        'Form投与量選択
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(779, 635)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox生薬データ)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form投与量選択"
        Me.Text = "投与量選択"
        Me.GroupBox生薬データ.ResumeLayout(False)
        Me.GroupBox生薬データ.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox生薬データ As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox効能インデックス表示 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox生薬使用の注意点 As System.Windows.Forms.TextBox
    Friend WithEvents Label生薬使用の注意点 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox効能と応用 As System.Windows.Forms.TextBox
    Friend WithEvents Label効能と応用 As System.Windows.Forms.Label
    Friend WithEvents Buttonその他の参考 As System.Windows.Forms.Button
    Friend WithEvents TextBox臨床使用の要点 As System.Windows.Forms.TextBox
    Friend WithEvents Label臨床使用の要点 As System.Windows.Forms.Label
    Friend WithEvents TextBox症候インデックス As System.Windows.Forms.TextBox
    Friend WithEvents Label症候インデックス As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Buttonキャンセル As System.Windows.Forms.Button
    Friend WithEvents Label参考量 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label処方箋名称 As System.Windows.Forms.Label
    Friend WithEvents Label薬価収載の有無 As System.Windows.Forms.Label
    Friend WithEvents LabelID As System.Windows.Forms.Label
    Friend WithEvents Label経絡 As System.Windows.Forms.Label
    Friend WithEvents Label味 As System.Windows.Forms.Label
    Friend WithEvents Label寒熱 As System.Windows.Forms.Label
    Friend WithEvents Label参考 As System.Windows.Forms.Label
    Friend WithEvents TextBox薬剤名 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox量 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox研末の量 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox煎薬の量 As System.Windows.Forms.ListBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label稀少マーク As System.Windows.Forms.Label
    Friend WithEvents Label生薬マスターから選択された生薬の先頭の生薬名 As System.Windows.Forms.Label
End Class

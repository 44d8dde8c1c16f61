<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form基本処方選択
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Label入力された検索文字 = New System.Windows.Forms.Label()
        Me.Button検索文字キャンセル = New System.Windows.Forms.Button()
        Me.DataGridView方剤候補リスト = New System.Windows.Forms.DataGridView()
        Me.Column処方名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column出展 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column構成生薬 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column薬効 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Columnひらがな = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Frame選択方剤 = New System.Windows.Forms.GroupBox()
        Me.Text選択方剤構成内容 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Text選択方剤効能 = New System.Windows.Forms.TextBox()
        Me.Command名前のみ処方に転記 = New System.Windows.Forms.Button()
        Me.Command処方の内容の量を決めながら転記 = New System.Windows.Forms.Button()
        Me.Command5 = New System.Windows.Forms.Button()
        CType(Me.DataGridView方剤候補リスト, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame選択方剤.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 30)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "あ"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(12, 44)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(30, 30)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "い"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(12, 76)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(30, 30)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "う"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(12, 108)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(30, 30)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "え"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(12, 140)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(30, 30)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "お"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.Location = New System.Drawing.Point(44, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(30, 30)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "か"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.Location = New System.Drawing.Point(44, 44)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(30, 30)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "き"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button8.Location = New System.Drawing.Point(44, 76)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(30, 30)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "く"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button9.Location = New System.Drawing.Point(44, 108)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(30, 30)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "け"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button10.Location = New System.Drawing.Point(44, 140)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(30, 30)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "こ"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button11.Location = New System.Drawing.Point(76, 12)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(30, 30)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "さ"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button12.Location = New System.Drawing.Point(76, 44)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(30, 30)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "し"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button13.Location = New System.Drawing.Point(76, 76)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(30, 30)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "す"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button14.Location = New System.Drawing.Point(76, 108)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(30, 30)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "せ"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button15.Location = New System.Drawing.Point(76, 140)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(30, 30)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "そ"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button16.Location = New System.Drawing.Point(108, 12)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(30, 30)
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "た"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button17.Location = New System.Drawing.Point(108, 44)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(30, 30)
        Me.Button17.TabIndex = 16
        Me.Button17.Text = "ち"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button18.Location = New System.Drawing.Point(108, 76)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(30, 30)
        Me.Button18.TabIndex = 17
        Me.Button18.Text = "つ"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button19.Location = New System.Drawing.Point(108, 108)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(30, 30)
        Me.Button19.TabIndex = 18
        Me.Button19.Text = "て"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button20.Location = New System.Drawing.Point(108, 140)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(30, 30)
        Me.Button20.TabIndex = 19
        Me.Button20.Text = "と"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button21.Location = New System.Drawing.Point(140, 12)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(30, 30)
        Me.Button21.TabIndex = 20
        Me.Button21.Text = "な"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button22.Location = New System.Drawing.Point(140, 44)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(30, 30)
        Me.Button22.TabIndex = 21
        Me.Button22.Text = "に"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button23.Location = New System.Drawing.Point(140, 76)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(30, 30)
        Me.Button23.TabIndex = 22
        Me.Button23.Text = "ぬ"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button24.Location = New System.Drawing.Point(140, 108)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(30, 30)
        Me.Button24.TabIndex = 23
        Me.Button24.Text = "ね"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button25.Location = New System.Drawing.Point(140, 140)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(30, 30)
        Me.Button25.TabIndex = 24
        Me.Button25.Text = "の"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button26.Location = New System.Drawing.Point(172, 12)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(30, 30)
        Me.Button26.TabIndex = 25
        Me.Button26.Text = "は"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button27.Location = New System.Drawing.Point(172, 44)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(30, 30)
        Me.Button27.TabIndex = 26
        Me.Button27.Text = "ひ"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button28.Location = New System.Drawing.Point(172, 76)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(30, 30)
        Me.Button28.TabIndex = 27
        Me.Button28.Text = "ふ"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button29.Location = New System.Drawing.Point(172, 108)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(30, 30)
        Me.Button29.TabIndex = 28
        Me.Button29.Text = "へ"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button30.Location = New System.Drawing.Point(172, 140)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(30, 30)
        Me.Button30.TabIndex = 29
        Me.Button30.Text = "ほ"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button31.Location = New System.Drawing.Point(204, 12)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(30, 30)
        Me.Button31.TabIndex = 30
        Me.Button31.Text = "ま"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button32.Location = New System.Drawing.Point(204, 44)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(30, 30)
        Me.Button32.TabIndex = 31
        Me.Button32.Text = "み"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button33.Location = New System.Drawing.Point(204, 76)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(30, 30)
        Me.Button33.TabIndex = 32
        Me.Button33.Text = "む"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button34.Location = New System.Drawing.Point(204, 108)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(30, 30)
        Me.Button34.TabIndex = 33
        Me.Button34.Text = "め"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button35.Location = New System.Drawing.Point(204, 140)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(30, 30)
        Me.Button35.TabIndex = 34
        Me.Button35.Text = "も"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button36.Location = New System.Drawing.Point(236, 12)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(30, 30)
        Me.Button36.TabIndex = 35
        Me.Button36.Text = "ら"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button37.Location = New System.Drawing.Point(236, 44)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(30, 30)
        Me.Button37.TabIndex = 36
        Me.Button37.Text = "り"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button38.Location = New System.Drawing.Point(236, 76)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(30, 30)
        Me.Button38.TabIndex = 37
        Me.Button38.Text = "る"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button39.Location = New System.Drawing.Point(236, 108)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(30, 30)
        Me.Button39.TabIndex = 38
        Me.Button39.Text = "れ"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button40.Location = New System.Drawing.Point(236, 140)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(30, 30)
        Me.Button40.TabIndex = 39
        Me.Button40.Text = "ろ"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button41.Location = New System.Drawing.Point(268, 12)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(30, 30)
        Me.Button41.TabIndex = 40
        Me.Button41.Text = "が"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button42.Location = New System.Drawing.Point(268, 44)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(30, 30)
        Me.Button42.TabIndex = 41
        Me.Button42.Text = "ぎ"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button43.Location = New System.Drawing.Point(268, 76)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(30, 30)
        Me.Button43.TabIndex = 42
        Me.Button43.Text = "ぐ"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button44.Location = New System.Drawing.Point(268, 108)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(30, 30)
        Me.Button44.TabIndex = 43
        Me.Button44.Text = "げ"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button45.Location = New System.Drawing.Point(268, 140)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(30, 30)
        Me.Button45.TabIndex = 44
        Me.Button45.Text = "ご"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button46.Location = New System.Drawing.Point(300, 12)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(30, 30)
        Me.Button46.TabIndex = 45
        Me.Button46.Text = "ざ"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button47.Location = New System.Drawing.Point(300, 44)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(30, 30)
        Me.Button47.TabIndex = 46
        Me.Button47.Text = "じ"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button48.Location = New System.Drawing.Point(300, 76)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(30, 30)
        Me.Button48.TabIndex = 47
        Me.Button48.Text = "ず"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button49.Location = New System.Drawing.Point(300, 108)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(30, 30)
        Me.Button49.TabIndex = 48
        Me.Button49.Text = "ぜ"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button50.Location = New System.Drawing.Point(300, 140)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(30, 30)
        Me.Button50.TabIndex = 49
        Me.Button50.Text = "ぞ"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button51.Location = New System.Drawing.Point(332, 12)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(30, 30)
        Me.Button51.TabIndex = 50
        Me.Button51.Text = "だ"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button52.Location = New System.Drawing.Point(332, 44)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(30, 30)
        Me.Button52.TabIndex = 51
        Me.Button52.Text = "ぢ"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button53.Location = New System.Drawing.Point(332, 76)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(30, 30)
        Me.Button53.TabIndex = 52
        Me.Button53.Text = "づ"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button54.Location = New System.Drawing.Point(332, 108)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(30, 30)
        Me.Button54.TabIndex = 53
        Me.Button54.Text = "で"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button55.Location = New System.Drawing.Point(332, 140)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(30, 30)
        Me.Button55.TabIndex = 54
        Me.Button55.Text = "ど"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button56.Location = New System.Drawing.Point(364, 12)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(30, 30)
        Me.Button56.TabIndex = 55
        Me.Button56.Text = "ば"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button57.Location = New System.Drawing.Point(364, 44)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(30, 30)
        Me.Button57.TabIndex = 56
        Me.Button57.Text = "び"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button58.Location = New System.Drawing.Point(364, 76)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(30, 30)
        Me.Button58.TabIndex = 57
        Me.Button58.Text = "ぶ"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button59.Location = New System.Drawing.Point(364, 108)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(30, 30)
        Me.Button59.TabIndex = 58
        Me.Button59.Text = "べ"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button60.Location = New System.Drawing.Point(364, 140)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(30, 30)
        Me.Button60.TabIndex = 59
        Me.Button60.Text = "ぼ"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button61.Location = New System.Drawing.Point(396, 12)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(30, 30)
        Me.Button61.TabIndex = 60
        Me.Button61.Text = "わ"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button62.Location = New System.Drawing.Point(396, 44)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(30, 30)
        Me.Button62.TabIndex = 61
        Me.Button62.Text = "ん"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button63.Location = New System.Drawing.Point(428, 12)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(30, 30)
        Me.Button63.TabIndex = 62
        Me.Button63.Text = "ぱ"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button64.Location = New System.Drawing.Point(428, 44)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(30, 30)
        Me.Button64.TabIndex = 63
        Me.Button64.Text = "ぴ"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button65.Location = New System.Drawing.Point(428, 76)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(30, 30)
        Me.Button65.TabIndex = 64
        Me.Button65.Text = "ぷ"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button66.Location = New System.Drawing.Point(428, 108)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(30, 30)
        Me.Button66.TabIndex = 65
        Me.Button66.Text = "ぺ"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button67.Location = New System.Drawing.Point(428, 140)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(30, 30)
        Me.Button67.TabIndex = 66
        Me.Button67.Text = "ぽ"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button68.Location = New System.Drawing.Point(460, 12)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(30, 30)
        Me.Button68.TabIndex = 67
        Me.Button68.Text = "っ"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button69.Location = New System.Drawing.Point(492, 12)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(30, 30)
        Me.Button69.TabIndex = 68
        Me.Button69.Text = "や"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button70.Location = New System.Drawing.Point(492, 44)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(30, 30)
        Me.Button70.TabIndex = 69
        Me.Button70.Text = "ゆ"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button71.Location = New System.Drawing.Point(492, 76)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(30, 30)
        Me.Button71.TabIndex = 70
        Me.Button71.Text = "よ"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button72.Location = New System.Drawing.Point(524, 12)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(30, 30)
        Me.Button72.TabIndex = 71
        Me.Button72.Text = "ゃ"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button73.Location = New System.Drawing.Point(524, 44)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(30, 30)
        Me.Button73.TabIndex = 72
        Me.Button73.Text = "ゅ"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button74.Location = New System.Drawing.Point(524, 76)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(30, 30)
        Me.Button74.TabIndex = 73
        Me.Button74.Text = "ょ"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button75.Location = New System.Drawing.Point(556, 12)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(30, 30)
        Me.Button75.TabIndex = 74
        Me.Button75.Text = "ぁ"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button76.Location = New System.Drawing.Point(556, 44)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(30, 30)
        Me.Button76.TabIndex = 75
        Me.Button76.Text = "ぃ"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button77.Location = New System.Drawing.Point(556, 76)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(30, 30)
        Me.Button77.TabIndex = 76
        Me.Button77.Text = "ぅ"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button78.Location = New System.Drawing.Point(556, 108)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(30, 30)
        Me.Button78.TabIndex = 77
        Me.Button78.Text = "ぇ"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button79.Location = New System.Drawing.Point(556, 140)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(30, 30)
        Me.Button79.TabIndex = 78
        Me.Button79.Text = "ぉ"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Label入力された検索文字
        '
        Me.Label入力された検索文字.AutoSize = True
        Me.Label入力された検索文字.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label入力された検索文字.Location = New System.Drawing.Point(12, 182)
        Me.Label入力された検索文字.Name = "Label入力された検索文字"
        Me.Label入力された検索文字.Size = New System.Drawing.Size(0, 19)
        Me.Label入力された検索文字.TabIndex = 79
        '
        'Button検索文字キャンセル
        '
        Me.Button検索文字キャンセル.Location = New System.Drawing.Point(12, 176)
        Me.Button検索文字キャンセル.Name = "Button検索文字キャンセル"
        Me.Button検索文字キャンセル.Size = New System.Drawing.Size(75, 30)
        Me.Button検索文字キャンセル.TabIndex = 80
        Me.Button検索文字キャンセル.Text = "キャンセル"
        Me.Button検索文字キャンセル.UseVisualStyleBackColor = True
        '
        'DataGridView方剤候補リスト
        '
        Me.DataGridView方剤候補リスト.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView方剤候補リスト.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column処方名, Me.Column出展, Me.Column構成生薬, Me.Column薬効, Me.Columnひらがな})
        Me.DataGridView方剤候補リスト.Location = New System.Drawing.Point(12, 214)
        Me.DataGridView方剤候補リスト.MultiSelect = False
        Me.DataGridView方剤候補リスト.Name = "DataGridView方剤候補リスト"
        Me.DataGridView方剤候補リスト.RowTemplate.Height = 24
        Me.DataGridView方剤候補リスト.Size = New System.Drawing.Size(576, 250)
        Me.DataGridView方剤候補リスト.TabIndex = 81
        '
        'Column処方名
        '
        Me.Column処方名.HeaderText = "処方名"
        Me.Column処方名.Name = "Column処方名"
        Me.Column処方名.Width = 200
        '
        'Column出展
        '
        Me.Column出展.HeaderText = "出展"
        Me.Column出展.Name = "Column出展"
        Me.Column出展.Width = 120
        '
        'Column構成生薬
        '
        Me.Column構成生薬.HeaderText = "構成生薬"
        Me.Column構成生薬.Name = "Column構成生薬"
        Me.Column構成生薬.Width = 300
        '
        'Column薬効
        '
        Me.Column薬効.HeaderText = "薬効"
        Me.Column薬効.Name = "Column薬効"
        Me.Column薬効.Width = 300
        '
        'Columnひらがな
        '
        Me.Columnひらがな.HeaderText = "ひらがな"
        Me.Columnひらがな.Name = "Columnひらがな"
        Me.Columnひらがな.Width = 120
        '
        'Frame選択方剤
        '
        Me.Frame選択方剤.Controls.Add(Me.Text選択方剤構成内容)
        Me.Frame選択方剤.Controls.Add(Me.Label11)
        Me.Frame選択方剤.Controls.Add(Me.Text選択方剤効能)
        Me.Frame選択方剤.Controls.Add(Me.Command名前のみ処方に転記)
        Me.Frame選択方剤.Controls.Add(Me.Command処方の内容の量を決めながら転記)
        Me.Frame選択方剤.Controls.Add(Me.Command5)
        Me.Frame選択方剤.Location = New System.Drawing.Point(12, 474)
        Me.Frame選択方剤.Name = "Frame選択方剤"
        Me.Frame選択方剤.Size = New System.Drawing.Size(576, 200)
        Me.Frame選択方剤.TabIndex = 82
        Me.Frame選択方剤.TabStop = False
        Me.Frame選択方剤.Visible = False
        '
        'Text選択方剤構成内容
        '
        Me.Text選択方剤構成内容.Location = New System.Drawing.Point(6, 22)
        Me.Text選択方剤構成内容.Multiline = True
        Me.Text選択方剤構成内容.Name = "Text選択方剤構成内容"
        Me.Text選択方剤構成内容.ReadOnly = True
        Me.Text選択方剤構成内容.Size = New System.Drawing.Size(564, 50)
        Me.Text選択方剤構成内容.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 15)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "効能"
        '
        'Text選択方剤効能
        '
        Me.Text選択方剤効能.Location = New System.Drawing.Point(6, 96)
        Me.Text選択方剤効能.Multiline = True
        Me.Text選択方剤効能.Name = "Text選択方剤効能"
        Me.Text選択方剤効能.ReadOnly = True
        Me.Text選択方剤効能.Size = New System.Drawing.Size(564, 50)
        Me.Text選択方剤効能.TabIndex = 2
        '
        'Command名前のみ処方に転記
        '
        Me.Command名前のみ処方に転記.Location = New System.Drawing.Point(6, 154)
        Me.Command名前のみ処方に転記.Name = "Command名前のみ処方に転記"
        Me.Command名前のみ処方に転記.Size = New System.Drawing.Size(200, 36)
        Me.Command名前のみ処方に転記.TabIndex = 3
        Me.Command名前のみ処方に転記.Text = "名前のみ処方に転記"
        Me.Command名前のみ処方に転記.UseVisualStyleBackColor = True
        '
        'Command処方の内容の量を決めながら転記
        '
        Me.Command処方の内容の量を決めながら転記.Location = New System.Drawing.Point(212, 154)
        Me.Command処方の内容の量を決めながら転記.Name = "Command処方の内容の量を決めながら転記"
        Me.Command処方の内容の量を決めながら転記.Size = New System.Drawing.Size(250, 36)
        Me.Command処方の内容の量を決めながら転記.TabIndex = 4
        Me.Command処方の内容の量を決めながら転記.Text = "処方の内容の量を決めながら転記"
        Me.Command処方の内容の量を決めながら転記.UseVisualStyleBackColor = True
        '
        'Command5
        '
        Me.Command5.Location = New System.Drawing.Point(470, 154)
        Me.Command5.Name = "Command5"
        Me.Command5.Size = New System.Drawing.Size(100, 36)
        Me.Command5.TabIndex = 5
        Me.Command5.Text = "閉じる"
        Me.Command5.UseVisualStyleBackColor = True
        '
        'Form基本処方選択
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(600, 686)
        Me.Controls.Add(Me.Frame選択方剤)
        Me.Controls.Add(Me.DataGridView方剤候補リスト)
        Me.Controls.Add(Me.Button検索文字キャンセル)
        Me.Controls.Add(Me.Label入力された検索文字)
        Me.Controls.Add(Me.Button79)
        Me.Controls.Add(Me.Button78)
        Me.Controls.Add(Me.Button77)
        Me.Controls.Add(Me.Button76)
        Me.Controls.Add(Me.Button75)
        Me.Controls.Add(Me.Button74)
        Me.Controls.Add(Me.Button73)
        Me.Controls.Add(Me.Button72)
        Me.Controls.Add(Me.Button71)
        Me.Controls.Add(Me.Button70)
        Me.Controls.Add(Me.Button69)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Button67)
        Me.Controls.Add(Me.Button66)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.Button63)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.Button59)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Form基本処方選択"
        Me.Text = "基本処方選択"
        CType(Me.DataGridView方剤候補リスト, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame選択方剤.ResumeLayout(False)
        Me.Frame選択方剤.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

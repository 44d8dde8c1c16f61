<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form処方箋印刷の設定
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
        Me.GroupBox市販処方箋に対する印刷位置調整 = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox保険用紙左端からの距離 = New System.Windows.Forms.TextBox()
        Me.TextBox保険用紙上端からの距離 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox自費用紙左端からの距離 = New System.Windows.Forms.TextBox()
        Me.TextBox自費用紙上端からの距離 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button保険処方箋印刷 = New System.Windows.Forms.Button()
        Me.Button自費処方箋印刷 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox市販処方箋に対する印刷位置調整.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox市販処方箋に対する印刷位置調整
        '
        Me.GroupBox市販処方箋に対する印刷位置調整.Controls.Add(Me.TabControl1)
        Me.GroupBox市販処方箋に対する印刷位置調整.Location = New System.Drawing.Point(9, 160)
        Me.GroupBox市販処方箋に対する印刷位置調整.Name = "GroupBox市販処方箋に対する印刷位置調整"
        Me.GroupBox市販処方箋に対する印刷位置調整.Size = New System.Drawing.Size(257, 183)
        Me.GroupBox市販処方箋に対する印刷位置調整.TabIndex = 0
        Me.GroupBox市販処方箋に対する印刷位置調整.TabStop = False
        Me.GroupBox市販処方箋に対する印刷位置調整.Text = "市販処方箋に対する印刷位置調整"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(6, 21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(241, 162)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TextBox保険用紙左端からの距離)
        Me.TabPage1.Controls.Add(Me.TextBox保険用紙上端からの距離)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(233, 133)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "　保険処方箋　"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(170, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 12)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "dot"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(170, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 12)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "dot"
        '
        'TextBox保険用紙左端からの距離
        '
        Me.TextBox保険用紙左端からの距離.Location = New System.Drawing.Point(131, 66)
        Me.TextBox保険用紙左端からの距離.Name = "TextBox保険用紙左端からの距離"
        Me.TextBox保険用紙左端からの距離.Size = New System.Drawing.Size(39, 22)
        Me.TextBox保険用紙左端からの距離.TabIndex = 5
        '
        'TextBox保険用紙上端からの距離
        '
        Me.TextBox保険用紙上端からの距離.Location = New System.Drawing.Point(131, 41)
        Me.TextBox保険用紙上端からの距離.Name = "TextBox保険用紙上端からの距離"
        Me.TextBox保険用紙上端からの距離.Size = New System.Drawing.Size(39, 22)
        Me.TextBox保険用紙上端からの距離.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(178, 28)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "プリンターやその設定によって　　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変わってきます。"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(36, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "用紙左端から"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(34, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "用紙上端から"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(174, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "印字を開始する文字の位置"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.TextBox自費用紙左端からの距離)
        Me.TabPage2.Controls.Add(Me.TextBox自費用紙上端からの距離)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(233, 133)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "　自費処方箋　"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(171, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 12)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "dot"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(171, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 12)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "dot"
        '
        'TextBox自費用紙左端からの距離
        '
        Me.TextBox自費用紙左端からの距離.Location = New System.Drawing.Point(132, 66)
        Me.TextBox自費用紙左端からの距離.Name = "TextBox自費用紙左端からの距離"
        Me.TextBox自費用紙左端からの距離.Size = New System.Drawing.Size(39, 22)
        Me.TextBox自費用紙左端からの距離.TabIndex = 14
        '
        'TextBox自費用紙上端からの距離
        '
        Me.TextBox自費用紙上端からの距離.Location = New System.Drawing.Point(132, 41)
        Me.TextBox自費用紙上端からの距離.Name = "TextBox自費用紙上端からの距離"
        Me.TextBox自費用紙上端からの距離.Size = New System.Drawing.Size(39, 22)
        Me.TextBox自費用紙上端からの距離.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(29, 100)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(178, 28)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "プリンターやその設定によって　　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変わってきます。"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(37, 69)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 15)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "用紙左端から"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(35, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 15)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "用紙上端から"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(13, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(174, 15)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "印字を開始する文字の位置"
        '
        'Button保険処方箋印刷
        '
        Me.Button保険処方箋印刷.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button保険処方箋印刷.Location = New System.Drawing.Point(40, 54)
        Me.Button保険処方箋印刷.Name = "Button保険処方箋印刷"
        Me.Button保険処方箋印刷.Size = New System.Drawing.Size(185, 37)
        Me.Button保険処方箋印刷.TabIndex = 1
        Me.Button保険処方箋印刷.Text = "保険処方箋印刷"
        Me.Button保険処方箋印刷.UseVisualStyleBackColor = True
        '
        'Button自費処方箋印刷
        '
        Me.Button自費処方箋印刷.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button自費処方箋印刷.Location = New System.Drawing.Point(40, 101)
        Me.Button自費処方箋印刷.Name = "Button自費処方箋印刷"
        Me.Button自費処方箋印刷.Size = New System.Drawing.Size(185, 37)
        Me.Button自費処方箋印刷.TabIndex = 2
        Me.Button自費処方箋印刷.Text = "自費処方箋印刷"
        Me.Button自費処方箋印刷.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(33, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(217, 34)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "市販の処方箋に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　生薬名とg数を印刷します。"
        '
        'Form処方箋印刷の設定
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(282, 355)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button自費処方箋印刷)
        Me.Controls.Add(Me.Button保険処方箋印刷)
        Me.Controls.Add(Me.GroupBox市販処方箋に対する印刷位置調整)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form処方箋印刷の設定"
        Me.Text = "処方箋印刷設定"
        Me.GroupBox市販処方箋に対する印刷位置調整.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox市販処方箋に対する印刷位置調整 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox保険用紙左端からの距離 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox保険用紙上端からの距離 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox自費用紙左端からの距離 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox自費用紙上端からの距離 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button保険処方箋印刷 As System.Windows.Forms.Button
    Friend WithEvents Button自費処方箋印刷 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class

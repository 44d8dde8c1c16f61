<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form市販処方箋への印刷画面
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
        Me.Label薬剤記入の行間隔 = New System.Windows.Forms.Label()
        Me.Label保険処方箋の行数 = New System.Windows.Forms.Label()
        Me.Label薬剤記入の行開始X = New System.Windows.Forms.Label()
        Me.Label薬剤記入の行開始Y = New System.Windows.Forms.Label()
        Me.Button処方箋印刷 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label薬剤記入の行間隔
        '
        Me.Label薬剤記入の行間隔.AutoSize = True
        Me.Label薬剤記入の行間隔.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label薬剤記入の行間隔.Location = New System.Drawing.Point(259, 57)
        Me.Label薬剤記入の行間隔.Name = "Label薬剤記入の行間隔"
        Me.Label薬剤記入の行間隔.Size = New System.Drawing.Size(166, 19)
        Me.Label薬剤記入の行間隔.TabIndex = 0
        Me.Label薬剤記入の行間隔.Text = "薬剤記入の行間隔"
        Me.Label薬剤記入の行間隔.Visible = False
        '
        'Label保険処方箋の行数
        '
        Me.Label保険処方箋の行数.AutoSize = True
        Me.Label保険処方箋の行数.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label保険処方箋の行数.Location = New System.Drawing.Point(259, 27)
        Me.Label保険処方箋の行数.Name = "Label保険処方箋の行数"
        Me.Label保険処方箋の行数.Size = New System.Drawing.Size(166, 19)
        Me.Label保険処方箋の行数.TabIndex = 1
        Me.Label保険処方箋の行数.Text = "保険処方箋の行数"
        Me.Label保険処方箋の行数.Visible = False
        '
        'Label薬剤記入の行開始X
        '
        Me.Label薬剤記入の行開始X.AutoSize = True
        Me.Label薬剤記入の行開始X.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label薬剤記入の行開始X.Location = New System.Drawing.Point(12, 57)
        Me.Label薬剤記入の行開始X.Name = "Label薬剤記入の行開始X"
        Me.Label薬剤記入の行開始X.Size = New System.Drawing.Size(178, 19)
        Me.Label薬剤記入の行開始X.TabIndex = 3
        Me.Label薬剤記入の行開始X.Text = "薬剤記入の行開始X"
        Me.Label薬剤記入の行開始X.Visible = False
        '
        'Label薬剤記入の行開始Y
        '
        Me.Label薬剤記入の行開始Y.AutoSize = True
        Me.Label薬剤記入の行開始Y.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label薬剤記入の行開始Y.Location = New System.Drawing.Point(12, 27)
        Me.Label薬剤記入の行開始Y.Name = "Label薬剤記入の行開始Y"
        Me.Label薬剤記入の行開始Y.Size = New System.Drawing.Size(178, 19)
        Me.Label薬剤記入の行開始Y.TabIndex = 4
        Me.Label薬剤記入の行開始Y.Text = "薬剤記入の行開始Y"
        Me.Label薬剤記入の行開始Y.Visible = False
        '
        'Button処方箋印刷
        '
        Me.Button処方箋印刷.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button処方箋印刷.Location = New System.Drawing.Point(450, 18)
        Me.Button処方箋印刷.Name = "Button処方箋印刷"
        Me.Button処方箋印刷.Size = New System.Drawing.Size(155, 58)
        Me.Button処方箋印刷.TabIndex = 5
        Me.Button処方箋印刷.Text = "処方箋印刷"
        Me.Button処方箋印刷.UseVisualStyleBackColor = True
        '
        'Form市販処方箋への印刷画面
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(976, 1030)
        Me.Controls.Add(Me.Button処方箋印刷)
        Me.Controls.Add(Me.Label薬剤記入の行開始Y)
        Me.Controls.Add(Me.Label薬剤記入の行開始X)
        Me.Controls.Add(Me.Label保険処方箋の行数)
        Me.Controls.Add(Me.Label薬剤記入の行間隔)
        Me.Name = "Form市販処方箋への印刷画面"
        Me.Text = "市販処方箋への印刷画面"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label薬剤記入の行間隔 As System.Windows.Forms.Label
    Friend WithEvents Label保険処方箋の行数 As System.Windows.Forms.Label
    Friend WithEvents Label薬剤記入の行開始X As System.Windows.Forms.Label
    Friend WithEvents Label薬剤記入の行開始Y As System.Windows.Forms.Label
    Friend WithEvents Button処方箋印刷 As System.Windows.Forms.Button
End Class

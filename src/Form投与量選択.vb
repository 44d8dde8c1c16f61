''' <summary>
''' Lets the user pick an amount for one crude drug and appends that drug as a row to one of two
''' grids on the form referenced as clone表紙_漢方処方加減. The drug's details are read from this form's
''' labels and text box, which must already be filled before an amount is picked. Picking a value in
''' either amount list copies those details plus the amount into the grid chosen by Label薬価収載の有無,
''' then closes and disposes this form. The two list handlers differ only in the text appended to
''' the amount, and Cancel closes the form without writing anything.
''' </summary>
Public Class Form投与量選択

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
    ''' <summary>
    ''' Places the form's top-left corner at desktop coordinates (640, 32) and makes the decoction
    ''' amount list the active control, so it receives keyboard input first.
    ''' </summary>
    Private Sub Form投与量選択_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'デスクトップの左上座標を設定
        Me.SetDesktopLocation(640, 32)

        'フォーカスを設定する
        'アクティブ コントロールを設定する
        Me.ActiveControl = Me.ListBox煎薬の量

    End Sub

    ''' <summary>
    ''' Shows the reference text already held in Label参考 in a message box; neither grid is changed.
    ''' </summary>
    Private Sub Buttonその他の参考_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonその他の参考.Click
        'MSGボックスの表示
        MsgBox(Label参考.Text)

    End Sub

    ''' <summary>
    ''' Leaves both grids on clone表紙_漢方処方加減 untouched, so cancelling adds no row.
    ''' </summary>
    Private Sub Buttonキャンセル_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonキャンセル.Click

        Me.Close()
        Me.Dispose()

    End Sub

    '煎薬
    Private Sub ListBox煎薬の量_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox煎薬の量.SelectedIndexChanged

        ' SelectedIndexChanged can also fire when the selection is cleared and Text is empty; the
        ' empty branch ignores that case so no row is written.
        If Me.ListBox煎薬の量.Text = "" Then
        Else

            '煎薬データグリッドが空の時、煎薬の一番上の行に書き込む

            '変数の宣言
            Dim i As Integer
            Dim j As Integer

            'データグリッドの初期値
            i = clone表紙_漢方処方加減.DataGridView薬価収載薬品.RowCount - 1
            ' Both indices are taken before any row is added, so each points at its grid's current
            ' last row. Example: with 3 rows, i is 2; after RowCount += 1 the grid has 4 rows, the
            ' drug goes into index 2 and index 3 becomes the new last row.
            j = clone表紙_漢方処方加減.DataGridView薬価未収載薬品.RowCount - 1

            ' Only the exact text 薬価収載 selects the listed-drug grid; any other text, including an
            ' empty label, sends the row to the unlisted-drug grid.
            If Me.Label薬価収載の有無.Text = "薬価収載" Then

                '薬価収載薬品　陽薬のデータをデータグリッドに移送する
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.RowCount += 1
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(0, i).Value = Me.Label処方箋名称.Text '薬剤名
                ' The chosen list text becomes the amount with a g suffix, so a pick of 3 is
                ' stored as 3g.
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(1, i).Value = Me.ListBox煎薬の量.Text & "g" '量
                ' Columns 2 to 7 follow one fixed order, and both branches of both list handlers
                ' must keep it.
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(2, i).Value = Me.Label寒熱.Text
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(3, i).Value = Me.Label味.Text
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(4, i).Value = Me.TextBox効能インデックス表示.Text
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(5, i).Value = Me.Label経絡.Text
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(6, i).Value = Me.LabelID.Text
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(7, i).Value = Me.Label生薬マスターから選択された生薬の先頭の生薬名.Text

                'クリックされた行数＋１でグリッドの行数をカウントする
                i = i + 1

            Else

                '薬価未収載薬品　陽薬のデータをデータグリッドに移送する
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.RowCount += 1
                ' Same column layout as the listed-drug branch, written at index j of the other
                ' grid.
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(0, j).Value = Me.Label処方箋名称.Text '薬剤名
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(1, j).Value = Me.ListBox煎薬の量.Text & "g" '量
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(2, j).Value = Me.Label寒熱.Text
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(3, j).Value = Me.Label味.Text
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(4, j).Value = Me.TextBox効能インデックス表示.Text
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(5, j).Value = Me.Label経絡.Text
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(6, j).Value = Me.LabelID.Text
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(7, j).Value = Me.Label生薬マスターから選択された生薬の先頭の生薬名.Text

            End If

            'フォームの終了
            Me.Close()
            'フォームの破棄
            Me.Dispose()

        End If


    End Sub

    '研末
    Private Sub ListBox研末の量_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox研末の量.SelectedIndexChanged

        ' Same empty-text guard as the decoction list.
        If Me.ListBox研末の量.Text = "" Then
        Else

            '煎薬データグリッドが空の時、煎薬の一番上の行に書き込む

            '変数の宣言
            Dim i As Integer
            Dim j As Integer

            'データグリッドの初期値
            i = clone表紙_漢方処方加減.DataGridView薬価収載薬品.RowCount - 1
            j = clone表紙_漢方処方加減.DataGridView薬価未収載薬品.RowCount - 1

            If Me.Label薬価収載の有無.Text = "薬価収載" Then

                '薬価収載薬品　陽薬のデータをデータグリッドに移送する
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.RowCount += 1
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(0, i).Value = Me.Label処方箋名称.Text '薬剤名
                ' Powder amounts get the suffix g研末, so a pick of 2 is stored as 2g研末; this suffix
                ' is the only difference from the decoction handler.
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(1, i).Value = Me.ListBox研末の量.Text & "g研末" '量
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(2, i).Value = Me.Label寒熱.Text
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(3, i).Value = Me.Label味.Text
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(4, i).Value = Me.TextBox効能インデックス表示.Text
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(5, i).Value = Me.Label経絡.Text
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(6, i).Value = Me.LabelID.Text
                clone表紙_漢方処方加減.DataGridView薬価収載薬品.Item(7, i).Value = Me.Label生薬マスターから選択された生薬の先頭の生薬名.Text

                'クリックされた行数＋１でグリッドの行数をカウントする
                i = i + 1

            Else

                '薬価未収載薬品　陽薬のデータをデータグリッドに移送する
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.RowCount += 1
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(0, j).Value = Me.Label処方箋名称.Text '薬剤名
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(1, j).Value = Me.ListBox研末の量.Text & "g研末" '量
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(2, j).Value = Me.Label寒熱.Text
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(3, j).Value = Me.Label味.Text
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(4, j).Value = Me.TextBox効能インデックス表示.Text
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(5, j).Value = Me.Label経絡.Text
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(6, j).Value = Me.LabelID.Text
                clone表紙_漢方処方加減.DataGridView薬価未収載薬品.Item(7, j).Value = Me.Label生薬マスターから選択された生薬の先頭の生薬名.Text

                'クリックされた行数＋１でグリッドの行数をカウントする
                j = j + 1

            End If

            'フォームの終了
            Me.Close()
            'フォームの破棄
            Me.Dispose()

        End If

    End Sub

    Private Sub GroupBox生薬データ_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox生薬データ.Enter

    End Sub
End Class

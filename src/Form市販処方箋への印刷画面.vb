' Lays out 60 labels holding the prescription row texts at positions taken from on-form
' calibration labels. When the print button is clicked, the form hides that button, copies its own
' client area into a bitmap with BitBlt and draws that bitmap on one page through a PrintDocument.
' Rows 1–16 form the left column, and rows 17–60 form a column 450 pixels to the right. After
' printing, the form closes and disposes itself.
Partial Public Class Form市販処方箋への印刷画面
    Private 各印刷行() As Windows.Forms.Label

    ''' <summary>
    ''' Shared by PrintForm and the PrintPage handler: it is set before Print() runs and disposed
    ''' once Print() returns.
    ''' </summary>
    Private memoryImage As Bitmap
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, _
    ByVal dwRop As Integer) As Boolean
    Private Const SRCCOPY As Integer = &HCC0020

    Public Sub PrintForm(ByVal frm As Form)

        ' キャプチャしたBitmapオブジェクトの参照を保持
        memoryImage = CaptureControl(frm)

        ' PrintDocumentオブジェクトを作成し、
        ' PrintPageイベント・ハンドラを追加
        Dim pd As New System.Drawing.Printing.PrintDocument
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage

        ' PrintDocument.Print()を呼び出し、印刷の実行
        pd.Print()

        ' Bitmapオブジェクトの解放
        memoryImage.Dispose()
    End Sub

    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        ' Bitmapの作成
        Dim myGraphics As System.Drawing.Graphics = ctrl.CreateGraphics()
        Dim memoryImage As New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, myGraphics)
        Dim memoryGraphics As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(memoryImage)

        ' コントロールのイメージを取得する
        Dim dc1 As IntPtr = myGraphics.GetHdc()
        Dim dc2 As IntPtr = memoryGraphics.GetHdc()
        ' Copies the screen pixels of the client area into the bitmap; both device contexts are
        ' released before their Graphics objects are disposed.
        BitBlt(dc2, 0, 0, memoryImage.Width, memoryImage.Height, dc1, 0, 0, SRCCOPY)
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)

        ' 後始末
        memoryGraphics.Dispose()
        myGraphics.Dispose()

        Return memoryImage
    End Function

    ' PrintPageイベントで印刷
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' BitmapオブジェクトをPrintPageEventArgs.Graphicsに描画する
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub
    Private Sub Form市販処方箋への印刷画面_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.SetDesktopLocation(clone処方箋印刷の設定.Width, 0)
        各印刷行の設定()

    End Sub


    Private Sub 各印刷行の設定()
        '各行の設定
        ReDim 各印刷行(60)
        Dim i, x, y As Integer

        For i = 1 To 60
            各印刷行(i) = New Windows.Forms.Label()
            各印刷行(i).Name = "各印刷行" & i.ToString
            各印刷行(i).Text = 処方箋記入各行内容(i - 1)         ' 初期データを設定
            各印刷行(i).Size = New System.Drawing.Size(450, 26)
            各印刷行(i).Font = New System.Drawing.Font("", 11.0!)
            各印刷行(i).BackColor = System.Drawing.Color.White
            各印刷行(i).BorderStyle = System.Windows.Forms.BorderStyle.None
            各印刷行(i).TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            If i < 17 Then
                x = CInt(Label薬剤記入の行開始X.Text)
            Else
                x = CInt(CDbl(Label薬剤記入の行開始X.Text) + 450)
            End If '行17移動のadjust
            If i < 17 Then
                ' Example: with a start Y of 100 and a spacing of 20, row 1 sits at y = 120 and
                ' row 16 at y = 420.
                y = CInt(CDbl(Label薬剤記入の行開始Y.Text) + CDbl(Label薬剤記入の行間隔.Text) * i)
            Else
                ' Row 17 restarts at the first row's height, so with the same values it sits at y
                ' = 120 in the right column.
                y = CInt(CDbl(Label薬剤記入の行開始Y.Text) + CDbl(Label薬剤記入の行間隔.Text) * (i - 16))
            End If '行17移動のadjust
            各印刷行(i).Location = New System.Drawing.Point(x, y)
        Next

        Me.Controls.AddRange(各印刷行)

        '各枠の設定（終わり）
    End Sub

    Private Sub Button処方箋印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button処方箋印刷.Click
        ' Hidden so that the button does not appear in the captured image.
        Button処方箋印刷.Visible = False
        PrintForm(Me)
        Me.Close()
        Me.Dispose()
    End Sub
End Class

' Prints the form as a screenshot of its client area. The print button hides itself and the form
' repaints. The client area is then copied from the screen into a bitmap with BitBlt and drawn at
' the page origin by the PrintPage handler. Finally the form closes and a module-level field is
' cleared. The bitmap is passed from PrintForm to the handler through the memoryImage field.
Imports System.Windows.Forms
Imports System.drawing.Printing
Public Class Form食材指導箋弁証のみ

    Private Sub Button印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button印刷.Click
        ' Hide the button first and repaint the form. The capture copies on-screen pixels, so the
        ' button would otherwise appear on the printout.
        Button印刷.Visible = False '印刷禁止
        Me.Refresh()
        PrintForm(Me)
        Me.Close()
        ' This runs after Close, so the module field is cleared only once the form has been
        ' closed.
        Module薬膳食材検索.g食材指導箋弁証のみ = Nothing
    End Sub
    ''' <summary>
    ''' Holds the capture for the PrintPage handler; it is valid only while pd.Print runs and is
    ''' disposed right after.
    ''' </summary>
    Private memoryImage As Bitmap
    Public Sub PrintForm(ByVal frm As Form)
        '印刷するフォームの表示された大きさのBitmapオブジェクトを作成
        memoryImage = CaptureControl(frm)

        'PrintDocumentオブジェクトの作成
        Dim pd As New System.Drawing.Printing.PrintDocument()
        '印刷するときに呼び出されるイベントハンドラを追加
        AddHandler pd.PrintPage, AddressOf Me.PrintDocument1_PrintPage
        ' The Finally block disposes the bitmap and the document even if Print throws.
        Try
            '印刷
            pd.Print()
        Finally
            'Bitmapオブジェクトの後始末
            memoryImage.Dispose()
            pd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' SRCCOPY is the GDI raster operation that copies source pixels unchanged.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020
    <System.Runtime.InteropServices.DllImport("gdi32.dll")> _
    Private Shared Function BitBlt(ByVal hdcDest As IntPtr, _
        ByVal nXDest As Integer, ByVal nYDest As Integer, _
        ByVal nWidth As Integer, ByVal nHeight As Integer, _
        ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, _
        ByVal nYSrc As Integer, ByVal dwRop As System.Int32 _
    ) As Boolean
    End Function

    ''' <summary>
    ''' Copies only the client rectangle, so the title bar and border are left out; the caller owns
    ''' and must dispose the returned bitmap.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        Dim appGraphics As System.Drawing.Graphics
        appGraphics = ctrl.CreateGraphics()
        '描画先とするImageオブジェクトを作成する
        Dim canvas As Bitmap = New Bitmap( _
            ctrl.ClientRectangle.Width, _
            ctrl.ClientRectangle.Height, _
            appGraphics)
        'ImageオブジェクトのGraphicsオブジェクトを作成する
        Dim canvasGraphics As Graphics = Graphics.FromImage(canvas)
        'コントロールのデバイスコンテキストハンドルを取得する
        Dim hdc1 As IntPtr = appGraphics.GetHdc()
        Dim hdc2 As IntPtr = canvasGraphics.GetHdc()
        'Bitmapオブジェクトに描画する
        BitBlt(hdc2, 0, 0, canvas.Width, canvas.Height, hdc1, 0, 0, SRCCOPY)
        'デバイスコンテキストハンドルを解放する
        appGraphics.ReleaseHdc(hdc1)
        ' Both handles are released before their Graphics objects are disposed, because a Graphics
        ' cannot be used while its HDC is held.
        canvasGraphics.ReleaseHdc(hdc2)
        'リソースを解放する
        canvasGraphics.Dispose()
        appGraphics.Dispose()

        Return canvas
    End Function


    '印刷ページが作成されるたびに発生するイベントハンドラ
    Private Sub PrintDocument1_PrintPage( _
            ByVal sender As Object, _
            ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        'ページに印刷メモリ上のBitmapオブジェクトを描画
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub

    Private Sub Form食材指導箋弁証のみ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub
End Class

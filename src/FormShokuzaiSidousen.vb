Imports System.Runtime.InteropServices
Imports System.Drawing.Printing

Public Class Form食材指導箋

    Private Sub Form食材指導箋_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Button印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button印刷.Click
        ' Hidden and repainted before capture because the print is a copy of the form's on-screen
        ' pixels.
        Button印刷.Visible = False
        Me.Refresh()
        Me.PrintForm(Me)
        Me.Close()
        Module薬膳食材検索.g食材指導箋弁証と病名症状から = Nothing

    End Sub


    ' プリントするフォーム
    '＊＊＊＊＊＊＊　何故か？縦につぶれて印刷または印刷プレビューされる　＊＊＊＊＊＊＊＊＊＊＊＊＊
    Public Sub PrintForm(ByVal frm As Form)
        ' 画面のイメージをメモリに取り込む
        Me.memoryImage = Me.CaptureControl(frm)
        ' 印刷ドキュメントの作成
        Dim pd As New PrintDocument
        ' 印刷ページを指定するイベントハンドラの追加
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage
        Try
            ' 印刷の実行
            pd.Print()
        Finally
            ' 解放
            memoryImage.Dispose()
            pd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Set by PrintForm, read by the PrintPage handler, and disposed once Print returns or fails.
    ''' </summary>
    Private memoryImage As Bitmap

    ' Windows APIのBitBlt関数の宣言
    Const SRCCOPY As Integer = &HCC0020

    <DllImport("gdi32.dll", EntryPoint:="BitBlt")> _
    Private Shared Function BitBlt(ByVal hdcDest As IntPtr, _
                 ByVal nXDest As Integer, ByVal nYDest As Integer, _
                 ByVal nWidth As Integer, ByVal nHeight As Integer, _
                 ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, _
                 ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    End Function


    ''' <summary>
    ''' Returns a new bitmap of the control's client area that the caller must dispose. A zero-size
    ''' client area makes the Bitmap constructor throw.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        ' コントロールのDeviceContextの取得
        Dim g As Graphics = ctrl.CreateGraphics()
        ' Bitmapの作成
        Dim img As New Bitmap(ctrl.ClientRectangle.Width, _
            ctrl.ClientRectangle.Height, g)
        ' Bitmapの新しいGraphicsオブジェクトの作成
        Dim memg As Graphics = Graphics.FromImage(img)
        ' DeviceContextの取得(フォームコントロール)
        Dim dc1 As IntPtr = g.GetHdc()
        ' DeviceContexの取得(Bitmapなどのメモリ上にある現在のGDIオブジェクト)
        Dim dc2 As IntPtr = memg.GetHdc()
        ' Bitmapへの描写
        BitBlt(dc2, 0, 0, img.Width, img.Height, dc1, 0, 0, SRCCOPY)
        ' DeviceContextの解放
        g.ReleaseHdc(dc1)
        ' Pixels written through an HDC are committed to the bitmap only on ReleaseHdc, so both
        ' releases must come before the Graphics are disposed and img is returned.
        memg.ReleaseHdc(dc2)
        ' リソースを解放
        memg.Dispose()
        g.Dispose()
        Return img
    End Function
    'ここでメモリ上のイメージをプリンタに渡す
    Private Sub PrintDocument1_PrintPage( _
        ByVal sender As Object, ByVal e As PrintPageEventArgs)
        ' 印刷するイメージの座標
        e.Graphics.DrawImage(Me.memoryImage, 0, 0)
    End Sub

End Class

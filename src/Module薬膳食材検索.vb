Imports System.Data.OleDb

''' <summary>
''' What the forms share: the one database connection with its command and reader (cn is closed,
''' disposed and opened again by each query), the folder that holds 薬膳.mdb, the lookup arrays
''' and flags, and the forms that one window opens and another fills or closes.
''' </summary>
Module Module薬膳食材検索

    Public cn As New OleDbConnection
    Public command As OleDbCommand
    Public reader As OleDbDataReader

    ''' <summary>
    ''' The exe's folder; 薬膳.mdb sits in it.
    ''' </summary>
    Public FilePath As String = Application.StartupPath

    Public I As Integer
    Public 食材ID As Integer
    Public 文字入力FormOpen As String = "no"
    Public 診療科No(30) As Integer
    Public ListBox食材のおおまかな分類No(50)

    Public clone食材データの登録_訂正削除 As Form食材データの登録_訂正削除
    Public clone病名_症状登録 As 病名_症状登録
    Public g食材指導箋 As Form食材指導箋
    Public g食材指導箋弁証のみ As Form食材指導箋弁証のみ
    Public g食材指導箋弁証と病名症状から As Form食材指導箋
    Public clone寒熱八綱弁証から検索 As Form寒熱八綱弁証から検索
    Public clone寒熱八綱弁証と病名症状から検索 As Form寒熱八綱弁証と病名症状から検索
    Public clone食材データひらがな検索 As 食材データひらがな検索
    Public clone食材の新規登録 As 食材の新規登録
    Public clone参考文献 As Form参考文献
    Public clone食材データ表示 As Form食材データ表示
    Public clone文字入力 As Form文字入力
    Public clone文字入力_for_New_Data As Form文字入力_for_New_Data
    Public clone新規入力食品のおおまか分類表示選択 As Form新規入力食品のおおまか分類表示選択

    ''' <summary>
    ''' A column value as text; NULL reads as "".
    ''' </summary>
    Public Function BlankIfNull(ByVal value As Object) As String
        If IsDBNull(value) Then Return ""
        Return value
    End Function

End Module

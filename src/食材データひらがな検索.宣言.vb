<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 食材データひらがな検索
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as "close", so a save click validates and writes at once. Any other value makes a
    ''' save click only reset the flag to "close", and a later click then does the save.
    ''' </summary>
    Dim GroupOpen As String = "close"

    ''' <summary>
    ''' InitializeComponent has to run first, because every handler in the class reads or writes the
    ''' WithEvents controls declared below.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even when disposing the component container
        ' throws.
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

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its text is written unchanged to the 食品機能 column on save.
    ''' </summary>
    Friend WithEvents TextBox食品機能 As System.Windows.Forms.TextBox
    Friend WithEvents Label線3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' On save, a space is appended to this text before it is stored.
    ''' </summary>
    Friend WithEvents TextBox注意点 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    ''' <summary>
    ''' The update stores this label's text, not the edit box's, so a change typed in the edit box
    ''' counts only after the confirm button copies it here.
    ''' </summary>
    Friend WithEvents Label適応弁証名 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label禁忌弁証名 As System.Windows.Forms.Label
    ''' <summary>
    ''' After each confirm, this button is moved to 5 pixels past the label's right edge.
    ''' </summary>
    Friend WithEvents Button禁忌弁証名 As System.Windows.Forms.Button
    Friend WithEvents Button適応弁証名 As System.Windows.Forms.Button
    ''' <summary>
    ''' Both the confirm button and the cancel label hide this box. Only confirm copies the text
    ''' into the label.
    ''' </summary>
    Friend WithEvents GroupBox適応弁証名編集 As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Button適応弁証名決定 As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Panel適応弁証名編集 As System.Windows.Forms.Panel
    Friend WithEvents LabelCancel適応弁証名編集 As System.Windows.Forms.Label
    Friend WithEvents TextBox適応弁証名 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox適応弁証名候補 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox禁忌弁証名 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox禁忌弁証名 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each selection appends its text to TextBox禁忌弁証名, joined with "･" unless the box is blank.
    ''' </summary>
    Friend WithEvents ComboBox禁忌弁証名候補 As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button禁忌弁証名決定 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label適応病名 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents GroupBox適応病名 As System.Windows.Forms.GroupBox
    Friend WithEvents Button症状病名候補追加1 As System.Windows.Forms.Button
    ''' <summary>
    ''' The selected position plus one is used as the department ID in the disease query, so list
    ''' order must match the IDs. A change in either department list reloads both candidate lists.
    ''' </summary>
    Friend WithEvents ListBox診療科1 As System.Windows.Forms.ListBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button適応病名 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox病名 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Picking an entry appends it to TextBox病名. Index -1, seen when the list is cleared, adds
    ''' nothing.
    ''' </summary>
    Friend WithEvents ListBox病名候補 As System.Windows.Forms.ListBox
    Friend WithEvents Panel適応病名 As System.Windows.Forms.Panel
    Friend WithEvents Label適応病名編集 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelCancel禁忌弁証名編集 As System.Windows.Forms.Label
    Friend WithEvents Button適応病名編集 As System.Windows.Forms.Button
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Button適応症状編集 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label適応症状 As System.Windows.Forms.Label
    Friend WithEvents GroupBox適応症状編集 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Picking an entry appends it to TextBox症状 with the same "･" rule.
    ''' </summary>
    Friend WithEvents ListBox症状候補 As System.Windows.Forms.ListBox
    Friend WithEvents Panel適応症状 As System.Windows.Forms.Panel
    Friend WithEvents Label適応症状編集 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button症状病名候補追加2 As System.Windows.Forms.Button
    Friend WithEvents ListBox診療科2 As System.Windows.Forms.ListBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox症状 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button適応症状編集決定 As System.Windows.Forms.Button
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Button最初のページに戻る As System.Windows.Forms.Button
    ''' <summary>
    ''' After all three checks pass, it writes twelve positional parameters, then closes the form
    ''' and shows the start screen.
    ''' </summary>
    Friend WithEvents Buttonデータを保存 As System.Windows.Forms.Button
    Friend WithEvents Buttonリストに戻る As System.Windows.Forms.Button
    ''' <summary>
    ''' Its text is bound as the ID in the WHERE clause of both the UPDATE and the DELETE.
    ''' </summary>
    Friend WithEvents LabelDataBaseID As System.Windows.Forms.Label
    ''' <summary>
    ''' The row is deleted only if the user chooses OK in the confirmation box.
    ''' </summary>
    Friend WithEvents Button削除 As System.Windows.Forms.Button
    Friend WithEvents Label52 As System.Windows.Forms.Label
    ''' <summary>
    ''' Closes this form, then creates and initialises the new-item registration form.
    ''' </summary>
    Friend WithEvents Button新規登録 As System.Windows.Forms.Button
End Class

''' <summary>
''' A stepwise search form: the user picks one cold-to-hot nature, one or more pattern checkboxes, a
''' department, and up to two diseases and three symptoms, and the form grows at each step to reveal
''' the next. The search button runs two scans of the food table. The first lists foods to reduce,
''' either for a nature mismatch or because their contraindicated patterns include a selected one.
''' The second lists foods that pass a nature filter, whose suitable patterns match the selected
''' ones in any or all mode, and whose disease or symptom text contains a chosen entry. Both scans
''' use the shared connection, command and reader, and the row-writing helpers read the reader's
''' current row, so they run only inside those loops. Clicking a result opens a food detail form,
''' and the print button copies both grids' food names into a guidance form.
''' </summary>
Public Class Form寒熱八綱弁証と病名症状から検索
    ''' <summary>
    ''' Next row of the disease/symptom grid to write; reset to 0 before each scan and advanced only
    ''' by 病名症状マッチング when a food qualifies.
    ''' </summary>
    Public K As Integer
    ''' <summary>
    ''' Checks the inputs, fills the reduce-list grid through its own scan, then scans the food
    ''' table again and hands each surviving row to 病名症状マッチング, which decides whether to write it.
    ''' </summary>
    Private Sub Button病名症状選択_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button病名症状選択.Click
        Dim n, I, J As Integer

        ' A nature must be chosen; these are radio buttons, so at most one is checked, and each
        ' filter below tests them one after another.
        If RadioButton寒.Checked = False And RadioButton涼.Checked = False And RadioButton平.Checked = False And RadioButton温.Checked = False And RadioButton熱.Checked = False Then
            MsgBox("寒涼平温熱を選んでください。")
            Exit Sub
        End If

        ' At least one entry is required, because a blank box becomes the 無記入 placeholder in
        ' 病名症状マッチング and five placeholders would find nothing meaningful.
        If ComboBox病名1.Text = "" And ComboBox病名2.Text = "" And ComboBox症状1.Text = "" And ComboBox症状2.Text = "" And ComboBox症状3.Text = "" Then
            MsgBox("病名や症状を選んでください。")
            Exit Sub
        End If

        体質のため減らしたい食品検索()

        ' The reduce-list search has already opened and closed the connection and used the reader,
        ' so the scan below starts its own fresh query on them.
        Panel2.Visible = True
        DataGridView病名症状検索結果.Rows.Clear()

        ' Ten slots for nine checkboxes; checked patterns are packed from index 0 in checkbox
        ' order, so n ends as the count checked. Example: 陰虚 and 湿 checked gives (0)=陰虚, (1)=湿 and
        ' n=2.
        Dim 八綱弁証(9) As String
        n = 0
        If CheckBox陽虚.Checked Then
            八綱弁証(n) = "陽虚"
            n = n + 1
        End If
        If CheckBox陰虚.Checked Then
            八綱弁証(n) = "陰虚"
            n = n + 1
        End If

        If CheckBox気虚.Checked Then
            八綱弁証(n) = "気虚"
            n = n + 1
        End If

        If CheckBox血虚.Checked Then
            八綱弁証(n) = "血虚"
            n = n + 1
        End If

        If CheckBox気滞.Checked Then
            八綱弁証(n) = "気滞"
            n = n + 1
        End If

        If CheckBox血瘀.Checked Then
            八綱弁証(n) = "血瘀"
            n = n + 1
        End If

        If CheckBox痰.Checked Then
            八綱弁証(n) = "痰"
            n = n + 1
        End If
        If CheckBox湿.Checked Then
            八綱弁証(n) = "湿"
            n = n + 1
        End If

        If CheckBox風.Checked Then
            八綱弁証(n) = "風"
            n = n + 1
        End If

        ' Past this check J lies between 1 and 9, because nine checkboxes feed it and 0 is
        ' rejected here, so the Case Else branch below is not reached.
        J = n
        If J = 0 Then
            MsgBox("弁証チェックボックスに一つ以上のチェックを")
        Else
            Panel2.Visible = True
            ' Widens the form so the result grid area fits beside the selection controls.
            Me.Width = 1300
            Me.Height = 866

            ' The database file is found under FilePath; the same connection object is
            ' reconfigured and reopened by every query in this form.
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
            cn.Open()
            command = cn.CreateCommand()
            K = 0
            ' Sorting by rough food category keeps results grouped by category; the selected
            ' columns must include every field 病名症状マッチング reads from the reader.
            command.CommandText = "SELECT ID, 食品名, 検索, 性味, 適応弁証名, 適応症状, 適応病名, 注意点 FROM 食材データ ORDER BY 食材の大まかな分類"
            reader = command.ExecuteReader()

            ' Each food passes three gates in order: the nature filter, the pattern match, and the
            ' disease/symptom match inside 病名症状マッチング, which also writes the grid row.
            Do While reader.Read() = True

                ' For a 寒 constitution, foods whose 性味 contains 寒, 涼 or 平 are skipped, so only
                ' warmer foods remain. Example: a 性味 of 温 passes, one of 平 is skipped.
                If RadioButton寒.Checked = True Then
                    If InStr(reader("性味"), "寒") > 0 Then
                        GoTo NEXT食品
                    ElseIf InStr(reader("性味"), "涼") > 0 Then
                        GoTo NEXT食品
                    ElseIf InStr(reader("性味"), "平") > 0 Then
                        GoTo NEXT食品
                    End If
                End If

                ' For 涼, only foods containing 寒 or 涼 are skipped, so neutral 平 foods remain.
                If RadioButton涼.Checked = True Then
                    If InStr(reader("性味"), "寒") > 0 Then
                        GoTo NEXT食品
                    ElseIf InStr(reader("性味"), "涼") > 0 Then
                        GoTo NEXT食品
                    End If
                End If

                ' For 平, strong cold and heat are skipped but mild forms stay: 微寒 passes because
                ' the test also requires 微寒 to be absent, while 寒 alone is skipped; 熱 and 微熱 work
                ' the same way.
                If RadioButton平.Checked = True Then
                    If InStr(reader("性味"), "寒") > 0 And InStr(reader("性味"), "微寒") = 0 Then
                        GoTo NEXT食品
                    ElseIf InStr(reader("性味"), "熱") > 0 And InStr(reader("性味"), "微熱") = 0 Then
                        GoTo NEXT食品

                    End If
                End If

                ' For 温, foods containing 温 or 熱 are skipped, leaving neutral and cooler foods.
                If RadioButton温.Checked = True Then
                    If InStr(reader("性味"), "温") > 0 Then
                        GoTo NEXT食品
                    ElseIf InStr(reader("性味"), "熱") > 0 Then
                        GoTo NEXT食品
                    End If
                End If

                ' 熱 mirrors 寒 from the other side: foods containing 温, 熱 or 平 are skipped.
                If RadioButton熱.Checked = True Then
                    If InStr(reader("性味"), "温") > 0 Then
                        GoTo NEXT食品
                    ElseIf InStr(reader("性味"), "熱") > 0 Then
                        GoTo NEXT食品
                    ElseIf InStr(reader("性味"), "平") > 0 Then
                        GoTo NEXT食品
                    End If
                End If
                ' OR mode: one selected pattern found as a substring of 適応弁証名 is enough, and Exit
                ' For stops the same food from being written twice.
                If RadioButtonAndOr1.Checked = True Then
                    For I = 0 To J - 1
                        If InStr(reader("適応弁証名"), 八綱弁証(I)) > 0 Then
                            病名症状マッチング()
                            Exit For
                        End If
                    Next
                Else
                    ' AND mode: every selected pattern must appear as a substring, and the case
                    ' equal to J tests exactly the filled slots. Example: J=2 with 陰虚 and 湿
                    ' requires both in 適応弁証名.
                    Select Case J
                        Case 1
                            If InStr(reader("適応弁証名"), 八綱弁証(0)) > 0 Then
                                病名症状マッチング()
                            End If
                        Case 2
                            If InStr(reader("適応弁証名"), 八綱弁証(0)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(1)) > 0 Then
                                病名症状マッチング()
                            End If
                        Case 3
                            If InStr(reader("適応弁証名"), 八綱弁証(0)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(1)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(2)) > 0 Then
                                病名症状マッチング()
                            End If

                        Case 4
                            If InStr(reader("適応弁証名"), 八綱弁証(0)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(1)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(2)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(3)) > 0 Then
                                病名症状マッチング()
                            End If
                        Case 5
                            If InStr(reader("適応弁証名"), 八綱弁証(0)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(1)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(2)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(3)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(4)) > 0 Then
                                病名症状マッチング()
                            End If
                        Case 6
                            If InStr(reader("適応弁証名"), 八綱弁証(0)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(1)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(2)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(3)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(4)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(5)) > 0 Then
                                病名症状マッチング()
                            End If
                        Case 7
                            If InStr(reader("適応弁証名"), 八綱弁証(0)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(1)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(2)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(3)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(4)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(5)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(6)) > 0 Then
                                病名症状マッチング()
                            End If
                        Case 8
                            If InStr(reader("適応弁証名"), 八綱弁証(0)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(1)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(2)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(3)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(4)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(5)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(6)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(7)) > 0 Then
                                病名症状マッチング()
                            End If
                        Case 9
                            If InStr(reader("適応弁証名"), 八綱弁証(0)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(1)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(2)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(3)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(4)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(5)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(6)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(7)) > 0 And InStr(reader("適応弁証名"), 八綱弁証(8)) > 0 Then
                                病名症状マッチング()
                            End If
                        Case Else
                            Stop
                    End Select
                End If
' Target for foods rejected by the nature filter; it falls straight to Loop, which reads the next
' row.
NEXT食品:
            Loop
            ' Closing here leaves the grid filled; the row helpers have finished reading because
            ' they run only inside the loop.
            cn.Close()

        End If
    End Sub
    ''' <summary>
    ''' Works on the reader's current row, so it is valid only while the search scan is positioned
    ''' on a food; when any chosen disease or symptom is found, it writes the food into grid row K
    ''' and advances K.
    ''' </summary>
    Private Sub 病名症状マッチング()

        ' 登録病名0 and 登録症状a collect only the entries that actually matched, for display in the grid.
        Dim 登録病名0 As String = ""
        Dim 登録病名1 As String = ""
        Dim 登録病名2 As String = ""
        Dim 登録症状a As String = ""
        Dim 登録症状1 As String = ""
        Dim 登録症状2 As String = ""
        Dim 登録症状3 As String = ""

        ' Blank boxes become 無記入 so an empty string is never the search term; InStr reports a
        ' zero-length search string as found, which would match every food.
        If ComboBox病名1.Text = "" Then
            登録病名1 = "無記入"
        Else
            登録病名1 = ComboBox病名1.Text
        End If
        If ComboBox病名2.Text = "" Then
            登録病名2 = "無記入"
        Else
            登録病名2 = ComboBox病名2.Text
        End If
        If ComboBox症状1.Text = "" Then
            登録症状1 = "無記入"
        Else
            登録症状1 = ComboBox症状1.Text
        End If
        If ComboBox症状2.Text = "" Then
            登録症状2 = "無記入"
        Else
            登録症状2 = ComboBox症状2.Text
        End If
        If ComboBox症状3.Text = "" Then
            登録症状3 = "無記入"
        Else
            登録症状3 = ComboBox症状3.Text
        End If

        ' Any single hit among the two diseases and three symptoms qualifies the food; the disease
        ' and symptom columns pass through BlankIfNull before searching.
        If InStr(BlankIfNull(reader("適応病名")), 登録病名1) > 0 Or InStr(BlankIfNull(reader("適応病名")), 登録病名2) > 0 Or
           InStr(BlankIfNull(reader("適応症状")), 登録症状1) > 0 Or InStr(BlankIfNull(reader("適応症状")), 登録症状2) > 0 Or InStr(BlankIfNull(reader("適応症状")), 登録症状3) > 0 Then

            ' Matched entries are joined with a space, which leaves a leading space when an
            ' earlier entry missed. Example: only 病名2 = B matching gives " B"; both diseases A and
            ' B give "A B".
            If InStr(BlankIfNull(reader("適応病名")), 登録病名1) > 0 Then
                登録病名0 = 登録病名1
            End If
            If InStr(BlankIfNull(reader("適応病名")), 登録病名2) > 0 Then
                登録病名0 = 登録病名0 & " " & 登録病名2
            End If

            If InStr(BlankIfNull(reader("適応症状")), 登録症状1) > 0 Then
                登録症状a = 登録症状1
            End If
            If InStr(BlankIfNull(reader("適応症状")), 登録症状2) > 0 Then
                登録症状a = 登録症状a & " " & 登録症状2
            End If
            If InStr(BlankIfNull(reader("適応症状")), 登録症状3) > 0 Then
                登録症状a = 登録症状a & " " & 登録症状3
            End If

            ' Setting RowCount to K+2 makes row K exist with one more row after it; the print
            ' routine stops at RowCount-2 to leave that last row out. Example: after three matches
            ' K=3 and RowCount=4.
            DataGridView病名症状検索結果.RowCount = K + 2
            DataGridView病名症状検索結果.Item(0, K).Value = reader("食品名")
            DataGridView病名症状検索結果.Item(1, K).Value = reader("性味")
            DataGridView病名症状検索結果.Item(2, K).Value = reader("適応弁証名")
            DataGridView病名症状検索結果.Item(3, K).Value = 登録病名0
            DataGridView病名症状検索結果.Item(4, K).Value = 登録症状a
            DataGridView病名症状検索結果.Item(5, K).Value = reader("注意点")
            ' Column 6 holds the food ID that this grid's CellClick reads back.
            DataGridView病名症状検索結果.Item(6, K).Value = reader("ID")
            ' Lets the grid repaint during a long scan. Only the grid is painted: clicks are not
            ' processed while the shared reader is open.
            DataGridView病名症状検索結果.Refresh()
            K = K + 1
        End If
    End Sub


    ''' <summary>
    ''' Starts compact with only the first step in view; the change handlers below enlarge the form
    ''' as each choice is made.
    ''' </summary>
    Private Sub Form寒熱八綱弁証と病名症状から検索_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = 190
        Me.Height = 300
        ListBox診療科addItem()
    End Sub

    ''' <summary>
    ''' Adds names in reader order with no sorting, because the disease and symptom queries use list
    ''' position + 1 as 診療科ID.
    ''' </summary>
    Private Sub ListBox診療科addItem()

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()
        command = cn.CreateCommand()

        command.CommandText = "SELECT ID, 診療科目名 FROM 診療科目データ"
        reader = command.ExecuteReader()

        Do While reader.Read() = True

            ' CStr makes each item a plain string rather than the raw field value.
            ListBox診療科.Items.Add(CStr(reader("診療科目名")))


        Loop
        cn.Close()
    End Sub


    ''' <summary>
    ''' Narrows the form and empties both result grids; each nature and pattern method below repeats
    ''' this same body.
    ''' </summary>
    Private Sub RadioButton寒_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView病名症状検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub RadioButton涼_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView病名症状検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub RadioButton平_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView病名症状検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub RadioButton温_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView病名症状検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub RadioButton熱_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView病名症状検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub
    Private Sub CheckBox陽虚_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView病名症状検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox陰虚_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView病名症状検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox気虚_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView病名症状検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox血虚_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView病名症状検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox気滞_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView病名症状検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox血瘀_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView病名症状検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox痰_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView病名症状検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox湿_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView病名症状検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox風_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView病名症状検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub
    ''' <summary>
    ''' Choosing any nature enlarges the form to height 520 for the pattern step; all five nature
    ''' handlers do the same.
    ''' </summary>
    Private Sub RadioButton寒_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton寒.CheckedChanged
        Me.Height = 520
    End Sub

    Private Sub RadioButton涼_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton涼.CheckedChanged
        Me.Height = 520
    End Sub

    Private Sub RadioButton平_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton平.CheckedChanged
        Me.Height = 520
    End Sub

    Private Sub RadioButton温_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton温.CheckedChanged
        Me.Height = 520
    End Sub

    Private Sub RadioButton熱_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton熱.CheckedChanged
        Me.Height = 520
    End Sub
    ''' <summary>
    ''' Any pattern change widens the form and shows the disease/symptom selection group; nothing
    ''' hides it again when boxes are unchecked.
    ''' </summary>
    Private Sub CheckBox陽虚_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox陽虚.CheckedChanged
        Me.Height = 687
        Me.Width = 400
        GroupBox病名症状選択.Visible = True
    End Sub

    Private Sub CheckBox陰虚_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox陰虚.CheckedChanged
        Me.Height = 687
        Me.Width = 400
        GroupBox病名症状選択.Visible = True
    End Sub

    Private Sub CheckBox気虚_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox気虚.CheckedChanged
        Me.Height = 687
        Me.Width = 400
        GroupBox病名症状選択.Visible = True
    End Sub

    Private Sub CheckBox血虚_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox血虚.CheckedChanged
        Me.Height = 687
        Me.Width = 400
        GroupBox病名症状選択.Visible = True
    End Sub

    Private Sub CheckBox気滞_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox気滞.CheckedChanged
        Me.Height = 687
        Me.Width = 400
        GroupBox病名症状選択.Visible = True

    End Sub

    Private Sub CheckBox血瘀_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox血瘀.CheckedChanged
        Me.Height = 687
        Me.Width = 400
        GroupBox病名症状選択.Visible = True
    End Sub

    Private Sub CheckBox痰_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox痰.CheckedChanged
        Me.Height = 687
        Me.Width = 400
        GroupBox病名症状選択.Visible = True
    End Sub

    Private Sub CheckBox湿_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox湿.CheckedChanged
        Me.Height = 687
        Me.Width = 400
        GroupBox病名症状選択.Visible = True
    End Sub

    Private Sub CheckBox風_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox風.CheckedChanged
        Me.Height = 687
        Me.Width = 400
        GroupBox病名症状選択.Visible = True
    End Sub

    ''' <summary>
    ''' Reloads all five combo lists for the chosen department, using list position + 1 as its ID.
    ''' Example: the third department queries 診療科ID = 3.
    ''' </summary>
    Private Sub ListBox診療科_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox診療科.SelectedIndexChanged

        GroupBox病名症状.Visible = True
        ComboBox病名1.Items.Clear()
        ComboBox病名2.Items.Clear()
        ComboBox症状1.Items.Clear()
        ComboBox症状2.Items.Clear()
        ComboBox症状3.Items.Clear()

        GroupBox病名症状.Visible = True

        ' Each query opens and closes the connection itself, because the next query reassigns the
        ' same command and reader.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()
        command = cn.CreateCommand()

        command.CommandText = "SELECT ID, 登録病名 FROM 病名登録データ where  診療科ID = " & ListBox診療科.SelectedIndex + 1

        reader = command.ExecuteReader()

        Do While reader.Read() = True

            ' Both disease boxes receive the same list, so the user can pick two diseases from one
            ' department.
            ComboBox病名1.Items.Add(reader("登録病名"))
            ComboBox病名2.Items.Add(reader("登録病名"))
        Loop
        cn.Close()

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()
        command = cn.CreateCommand()

        command.CommandText = "SELECT ID, 登録症状 FROM 症状登録データ where  診療科ID = " & ListBox診療科.SelectedIndex + 1

        reader = command.ExecuteReader()

        Do While reader.Read() = True

            ' The three symptom boxes likewise share one list.
            ComboBox症状1.Items.Add(reader("登録症状"))
            ComboBox症状2.Items.Add(reader("登録症状"))
            ComboBox症状3.Items.Add(reader("登録症状"))
        Loop
        cn.Close()

    End Sub

    ''' <summary>
    ''' Blanks the typed selections and hides the search step but keeps the loaded combo lists, the
    ''' pattern checkboxes and the nature choice.
    ''' </summary>
    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        Button病名症状選択.Visible = False
        ComboBox病名1.Text = ""
        ComboBox病名2.Text = ""
        ComboBox症状1.Text = ""
        ComboBox症状2.Text = ""
        ComboBox症状3.Text = ""
        GroupBox病名症状.Visible = False

    End Sub

    ''' <summary>
    ''' Picking any disease or symptom reveals the search button and enlarges the form; the other
    ''' four combos do the same.
    ''' </summary>
    Private Sub ComboBox病名1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox病名1.SelectedIndexChanged
        Button病名症状選択.Visible = True
        Me.Height = 866
    End Sub

    Private Sub ComboBox病名2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox病名2.SelectedIndexChanged
        Button病名症状選択.Visible = True
        Me.Height = 866
    End Sub

    Private Sub ComboBox症状1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox症状1.SelectedIndexChanged
        Button病名症状選択.Visible = True
        Me.Height = 866
    End Sub

    Private Sub ComboBox症状2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox症状2.SelectedIndexChanged
        Button病名症状選択.Visible = True
        Me.Height = 866
    End Sub

    Private Sub ComboBox症状3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox症状3.SelectedIndexChanged
        Button病名症状選択.Visible = True
        Me.Height = 866
    End Sub
    ''' <summary>
    ''' Fills the reduce-list grid from its own scan: each food is listed at most once, for a nature
    ''' mismatch (寒熱不適) or because 禁忌弁証名 names a selected pattern (弁証不適), with nature tested first.
    ''' </summary>
    Private Sub 体質のため減らしたい食品検索()

        DataGridView八綱弁証禁忌検索結果.Rows.Clear()

        ' Pattern list built the same way as in the search handler.
        Dim 八綱弁証(9) As String
        Dim I As Integer
        Dim J As Integer
        ' This local K shadows the form field K, so the reduce-list row count stays separate from
        ' the disease grid's counter.
        Dim K As Integer
        I = 0

        If CheckBox陽虚.Checked = True Then
            八綱弁証(I) = "陽虚"
            I = I + 1
        End If
        If CheckBox陰虚.Checked = True Then
            八綱弁証(I) = "陰虚"
            I = I + 1
        End If
        If CheckBox気虚.Checked = True Then
            八綱弁証(I) = "気虚"
            I = I + 1
        End If
        If CheckBox血虚.Checked = True Then
            八綱弁証(I) = "血虚"
            I = I + 1
        End If
        If CheckBox気滞.Checked = True Then
            八綱弁証(I) = "気滞"
            I = I + 1
        End If
        If CheckBox血瘀.Checked = True Then
            八綱弁証(I) = "血瘀"
            I = I + 1
        End If
        If CheckBox痰.Checked = True Then
            八綱弁証(I) = "痰"
            I = I + 1
        End If
        If CheckBox湿.Checked = True Then
            八綱弁証(I) = "湿"
            I = I + 1
        End If
        If CheckBox風.Checked = True Then
            八綱弁証(I) = "風"
            I = I + 1
        End If
        J = I

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" & FilePath & "\薬膳.mdb';"
        cn.Open()
        command = cn.CreateCommand()
        K = 0

        command.CommandText = "SELECT ID, 食品名, 検索, 性味, 禁忌弁証名 FROM 食材データ ORDER BY 食材の大まかな分類"
        reader = command.ExecuteReader()

' The label sits before Do While, so each GoTo below re-tests reader.Read() and moves to the next
' food, which keeps a food to one row.
Check寒熱禁忌Next食品:

        Do While reader.Read() = True

            ' A 寒 constitution flags any 性味 containing 寒 or 涼; 微寒 is flagged too because it
            ' contains 寒.
            If RadioButton寒.Checked = True Then
                If InStr(reader("性味"), "寒") > 0 Or InStr(reader("性味"), "涼") > 0 Then
                    DataGridView禁忌に値を登録(K, "寒熱不適")
                    K = K + 1
                    GoTo Check寒熱禁忌Next食品
                End If
            End If

            ' 涼 flags only strong cold: 寒 without 微寒.
            If RadioButton涼.Checked = True Then
                If InStr(reader("性味"), "寒") > 0 Then
                    If InStr(reader("性味"), "微寒") = 0 Then
                        DataGridView禁忌に値を登録(K, "寒熱不適")
                        K = K + 1
                        GoTo Check寒熱禁忌Next食品

                    End If
                End If
            End If

            ' 平 flags 寒 or 熱 only when none of 微寒, 微熱, 涼 or 温 also appears. Example: 寒 alone is
            ' flagged, while a text holding both 熱 and 温 is not.
            If RadioButton平.Checked = True Then
                If InStr(reader("性味"), "寒") > 0 Or InStr(reader("性味"), "熱") > 0 Then
                    If InStr(reader("性味"), "微寒") = 0 And InStr(reader("性味"), "微熱") = 0 And
                        InStr(reader("性味"), "涼") = 0 And InStr(reader("性味"), "温") = 0 Then
                        DataGridView禁忌に値を登録(K, "寒熱不適")
                        K = K + 1
                        GoTo Check寒熱禁忌Next食品
                    End If
                End If
            End If

            ' 温 flags foods containing 熱 unless 微寒 or 微熱 is also present.
            If RadioButton温.Checked = True Then
                If InStr(reader("性味"), "熱") > 0 And InStr(reader("性味"), "微寒") = 0 And InStr(reader("性味"), "微熱") = 0 Then
                    DataGridView禁忌に値を登録(K, "寒熱不適")
                    K = K + 1
                    GoTo Check寒熱禁忌Next食品
                End If
            End If

            ' 熱 flags anything containing 温 or 熱.
            If RadioButton熱.Checked = True Then
                If InStr(reader("性味"), "温") > 0 Or InStr(reader("性味"), "熱") > 0 Then
                    DataGridView禁忌に値を登録(K, "寒熱不適")
                    K = K + 1
                    GoTo Check寒熱禁忌Next食品
                End If
            End If

            '---------------------------------------------------------

            For I = 0 To J - 1
                ' Foods with a blank 禁忌弁証名 skip the pattern check; otherwise the first selected
                ' pattern found ends the check for that food.
                If BlankIfNull(reader("禁忌弁証名")) <> "" Then
                    If InStr(reader("禁忌弁証名"), 八綱弁証(I)) > 0 Then
                        DataGridView禁忌に値を登録(K, "弁証不適")
                        K = K + 1
                        GoTo Check寒熱禁忌Next食品
                    End If
                End If
            Next

        Loop
        cn.Close()
    End Sub
    ''' <summary>
    ''' Appends one row and writes the reader's current food into row I, so the caller passes its
    ''' running count and calls this only while the reader is on the 禁忌弁証名 query. Column 4 holds the
    ''' ID read by this grid's CellClick.
    ''' </summary>
    Private Sub DataGridView禁忌に値を登録(ByVal I, ByVal 不適理由)

        DataGridView八綱弁証禁忌検索結果.RowCount = DataGridView八綱弁証禁忌検索結果.RowCount + 1

        DataGridView八綱弁証禁忌検索結果.Item(0, I).Value = reader("食品名")
        DataGridView八綱弁証禁忌検索結果.Item(1, I).Value = reader("性味")
        DataGridView八綱弁証禁忌検索結果.Item(2, I).Value = reader("禁忌弁証名")
        DataGridView八綱弁証禁忌検索結果.Item(3, I).Value = 不適理由
        DataGridView八綱弁証禁忌検索結果.Item(4, I).Value = reader("ID")
    End Sub

    ''' <summary>
    ''' Opens a food detail form for the clicked row, taking the food ID from column 4.
    ''' </summary>
    Private Sub DataGridView八綱弁証禁忌検索結果_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView八綱弁証禁忌検索結果.CellClick

        Dim Y As Integer

        ' CurrentCellAddress.Y is -1 when no cell is current, which the guard below handles.
        Y = DataGridView八綱弁証禁忌検索結果.CurrentCellAddress.Y
        ' No row, or the blank new row at the bottom, holds no food.
        If Y < 0 OrElse DataGridView八綱弁証禁忌検索結果.Rows(Y).IsNewRow Then Exit Sub
        食材ID = DataGridView八綱弁証禁忌検索結果.Item(4, Y).Value

        ' A new detail form is created on every click, so several can be open at once.
        clone食材データ表示 = New Form食材データ表示
        clone食材データ表示.Show()

    End Sub


    ''' <summary>
    ''' Same as the reduce-list grid, except that the ID sits in column 6.
    ''' </summary>
    Private Sub DataGridView病名症状検索結果_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView病名症状検索結果.CellClick
        Dim Y As Integer

        Y = DataGridView病名症状検索結果.CurrentCellAddress.Y
        If Y < 0 OrElse DataGridView病名症状検索結果.Rows(Y).IsNewRow Then Exit Sub
        食材ID = DataGridView病名症状検索結果.Item(6, Y).Value

        clone食材データ表示 = New Form食材データ表示
        clone食材データ表示.Show()
    End Sub

    Private Sub DataGridView八綱弁証禁忌検索結果_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView八綱弁証禁忌検索結果.CellContentClick

    End Sub

    ''' <summary>
    ''' Builds a printable guidance form from the current selections and both grids; the grids are
    ''' copied as they stand, so the output reflects the last search.
    ''' </summary>
    Private Sub Button食材名リストの印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button食材名リストの印刷.Click

        Dim I, J As Integer
        Dim W弁証名1, W弁証名2 As String
        Dim W病名症状 As String
        W弁証名1 = ""
        W弁証名2 = ""

        ' W弁証名1 ends with an opening bracket that is closed when the heading is assembled.
        ' Example: 温 with 気虚 and 湿 gives 寒熱は「温」で、「気虚･湿」.
        If RadioButton寒.Checked = True Then
            W弁証名1 = "寒熱は「寒」で、「"
        End If
        If RadioButton涼.Checked = True Then
            W弁証名1 = "寒熱は「涼」で、「"
        End If
        If RadioButton平.Checked = True Then
            W弁証名1 = "寒熱は「平」で、「"
        End If
        If RadioButton温.Checked = True Then
            W弁証名1 = "寒熱は「温」で、「"
        End If
        If RadioButton熱.Checked = True Then
            W弁証名1 = "寒熱は「熱」で、「"
        End If

        ' Patterns are joined with ･ in checkbox order; the first one found starts the string
        ' without a separator.
        If CheckBox陽虚.Checked = True Then
            W弁証名2 = "陽虚"
        End If
        If CheckBox陰虚.Checked = True Then
            If W弁証名2 = "" Then
                W弁証名2 = "陰虚"
            Else
                W弁証名2 = W弁証名2 & "･陰虚"
            End If
        End If
        If CheckBox気虚.Checked = True Then
            If W弁証名2 = "" Then
                W弁証名2 = "気虚"
            Else
                W弁証名2 = W弁証名2 & "･気虚"
            End If
        End If
        If CheckBox血虚.Checked = True Then
            If W弁証名2 = "" Then
                W弁証名2 = "血虚"
            Else
                W弁証名2 = W弁証名2 & "･血虚"
            End If
        End If
        If CheckBox気滞.Checked = True Then
            If W弁証名2 = "" Then
                W弁証名2 = "気滞"
            Else
                W弁証名2 = W弁証名2 & "･気滞"
            End If
        End If
        If CheckBox血瘀.Checked = True Then
            If W弁証名2 = "" Then
                W弁証名2 = "血瘀"
            Else
                W弁証名2 = W弁証名2 & "･血瘀"
            End If
        End If
        If CheckBox痰.Checked = True Then
            If W弁証名2 = "" Then
                W弁証名2 = "痰"
            Else
                W弁証名2 = W弁証名2 & "･痰"
            End If
        End If
        If CheckBox湿.Checked = True Then
            If W弁証名2 = "" Then
                W弁証名2 = "湿"
            Else
                W弁証名2 = W弁証名2 & "･湿"
            End If
        End If
        If CheckBox風.Checked = True Then
            If W弁証名2 = "" Then
                W弁証名2 = "風"
            Else
                W弁証名2 = W弁証名2 & "･風"
            End If
        End If

        g食材指導箋弁証と病名症状から = New Form食材指導箋
        g食材指導箋弁証と病名症状から.Show()

        ' Label widths are read right after their text is set, because the group boxes are sized
        ' from them.
        g食材指導箋弁証と病名症状から.Label弁証名.Text = W弁証名1 & W弁証名2 & "」"
        g食材指導箋弁証と病名症状から.GroupBox2.Width = g食材指導箋弁証と病名症状から.Label弁証名.Width + 35

        W病名症状 = ""
        ' Diseases then symptoms are joined with ･, skipping blank boxes.
        If ComboBox病名1.Text <> "" Then
            W病名症状 = ComboBox病名1.Text
        End If
        If ComboBox病名2.Text <> "" Then
            If W病名症状 = "" Then
                W病名症状 = ComboBox病名2.Text
            Else
                W病名症状 = W病名症状 & "･" & ComboBox病名2.Text
            End If
        End If
        If ComboBox症状1.Text <> "" Then
            If W病名症状 = "" Then
                W病名症状 = ComboBox症状1.Text
            Else
                W病名症状 = W病名症状 & "･" & ComboBox症状1.Text
            End If
        End If
        If ComboBox症状2.Text <> "" Then
            If W病名症状 = "" Then
                W病名症状 = ComboBox症状2.Text
            Else
                W病名症状 = W病名症状 & "･" & ComboBox症状2.Text
            End If
        End If

        If ComboBox症状3.Text <> "" Then
            If W病名症状 = "" Then
                W病名症状 = ComboBox症状3.Text
            Else
                W病名症状 = W病名症状 & "･" & ComboBox症状3.Text
            End If
        End If


        g食材指導箋弁証と病名症状から.Label病名症状.Text = W病名症状
        g食材指導箋弁証と病名症状から.Label3.Visible = True
        g食材指導箋弁証と病名症状から.Label病名症状.Visible = True
        g食材指導箋弁証と病名症状から.不要GroupBox体質にやさしい食材.Visible = False
        g食材指導箋弁証と病名症状から.GroupBox病気症状から見て体質にやさしい食品.Visible = True
        ' Fixes the safe-foods box at top 170; the reduce box below is positioned from its final
        ' height.
        g食材指導箋弁証と病名症状から.GroupBox病気症状から見て体質にやさしい食品.Top = 170
        g食材指導箋弁証と病名症状から.GroupBox3.Visible = True
        g食材指導箋弁証と病名症状から.GroupBox3.Width = g食材指導箋弁証と病名症状から.Label病名症状.Width
        '-----------
        J = 0

        g食材指導箋弁証と病名症状から.Label病気症状から見て体質にやさしい食品.Text = ""
        ' Wraps names: J counts characters on the current line as name length + 1, and when the
        ' next name would pass 45 a blank line starts a new line. Example: J=40 and a 6-character
        ' name give 46, so it breaks and J becomes 7. RowCount-2 leaves out the grid's last row.
        For I = 0 To DataGridView病名症状検索結果.RowCount - 2
            If J + Len(DataGridView病名症状検索結果.Item(0, I).Value) > 45 Then
                g食材指導箋弁証と病名症状から.Label病気症状から見て体質にやさしい食品.Text = g食材指導箋弁証と病名症状から.Label病気症状から見て体質にやさしい食品.Text + vbCr + vbLf + vbCr + vbLf + DataGridView病名症状検索結果.Item(0, I).Value + ",  "
                J = Len(DataGridView病名症状検索結果.Item(0, I).Value) + 1
            Else
                g食材指導箋弁証と病名症状から.Label病気症状から見て体質にやさしい食品.Text = g食材指導箋弁証と病名症状から.Label病気症状から見て体質にやさしい食品.Text + DataGridView病名症状検索結果.Item(0, I).Value + ",  "
                J = J + Len(DataGridView病名症状検索結果.Item(0, I).Value) + 1
            End If
        Next

        ' Centers the label with a 20-pixel shift left, sizes the box to the text, and places the
        ' reduce box 25 pixels below it.
        g食材指導箋弁証と病名症状から.Label病気症状から見て体質にやさしい食品.Left = (g食材指導箋弁証と病名症状から.GroupBox病気症状から見て体質にやさしい食品.Width - g食材指導箋弁証と病名症状から.Label病気症状から見て体質にやさしい食品.Width) / 2 - 20
        g食材指導箋弁証と病名症状から.GroupBox病気症状から見て体質にやさしい食品.Height = g食材指導箋弁証と病名症状から.Label病気症状から見て体質にやさしい食品.Height + 45
        g食材指導箋弁証と病名症状から.GroupBox量を控えたい食材.Top = g食材指導箋弁証と病名症状から.GroupBox病気症状から見て体質にやさしい食品.Top + g食材指導箋弁証と病名症状から.GroupBox病気症状から見て体質にやさしい食品.Height + 25
        '--------
        I = 0
        g食材指導箋弁証と病名症状から.Label量を控えたい食材.Text = ""

        J = 0
        ' Same 45-character wrapping for the reduce-list grid's food names.
        For I = 0 To DataGridView八綱弁証禁忌検索結果.RowCount - 2
            If J + Len(DataGridView八綱弁証禁忌検索結果.Item(0, I).Value) > 45 Then
                g食材指導箋弁証と病名症状から.Label量を控えたい食材.Text = g食材指導箋弁証と病名症状から.Label量を控えたい食材.Text + vbCr + vbLf + vbCr + vbLf + DataGridView八綱弁証禁忌検索結果.Item(0, I).Value + ",  "
                J = Len(DataGridView八綱弁証禁忌検索結果.Item(0, I).Value) + 1
            Else
                g食材指導箋弁証と病名症状から.Label量を控えたい食材.Text = g食材指導箋弁証と病名症状から.Label量を控えたい食材.Text + DataGridView八綱弁証禁忌検索結果.Item(0, I).Value + ",  "
                J = J + Len(DataGridView八綱弁証禁忌検索結果.Item(0, I).Value) + 1
            End If
        Next

        ' Box height follows the filled label, and the label is then centered in the box.
        g食材指導箋弁証と病名症状から.GroupBox量を控えたい食材.Height = g食材指導箋弁証と病名症状から.Label量を控えたい食材.Height + 35
        g食材指導箋弁証と病名症状から.Label量を控えたい食材.Left = (g食材指導箋弁証と病名症状から.GroupBox量を控えたい食材.Width - g食材指導箋弁証と病名症状から.Label量を控えたい食材.Width) / 2
    End Sub

End Class

''' <summary>
''' Runs a food search driven by one cold-to-hot choice (寒涼平温熱) plus up to nine pattern checkboxes,
''' and fills two grids: foods that suit the selection and foods to cut down on. Button検索_Click
''' validates the choices and calls the two searches in turn. Each search rebuilds its own pattern
''' list from the checkboxes, opens the shared cn, reads every row of 食材データ through the shared
''' reader, filters rows in code with substring tests, and closes the connection. The form grows in
''' steps as choices are made, and the CellClick handlers open a detail form for the clicked food's
''' ID. Button食材名リストの印刷_Click copies the food names from both grids into labels on a separate form.
''' </summary>
Public Class Form寒熱八綱弁証から検索

    ''' <summary>
    ''' The radio check runs before the patterns are counted, so a missing temperature choice is
    ''' reported first. Here strArray only supports the count. Each search below rebuilds the list
    ''' itself. The two searches run one after the other because both reuse the same cn, command and
    ''' reader fields.
    ''' </summary>
    Private Sub Button検索_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button検索.Click

        ' Without a temperature choice the exclusion rules in both searches would match nothing,
        ' so at least one of the five radio buttons must be on.
        If RadioButton寒.Checked = False And RadioButton涼.Checked = False And
             RadioButton平.Checked = False And RadioButton温.Checked = False And
             RadioButton熱.Checked = False Then
            MsgBox("寒涼平温熱を選んでください。")
            Exit Sub
        End If

        ' Ten slots (indices 0 to 9) hold the at most nine checked pattern names, so aryNum can
        ' reach 9 without overflowing the array.
        Dim strArray(9) As String
        Dim aryNum As Integer = 0

        If CheckBox陽虚.Checked = True Then
            strArray(aryNum) = "陽虚"
            aryNum = aryNum + 1
        End If

        If CheckBox陰虚.Checked = True Then
            strArray(aryNum) = "陰虚"
            aryNum = aryNum + 1
        End If

        If CheckBox気虚.Checked = True Then
            strArray(aryNum) = "気虚"
            aryNum = aryNum + 1
        End If

        If CheckBox血虚.Checked = True Then
            strArray(aryNum) = "血虚"
            aryNum = aryNum + 1
        End If

        If CheckBox気滞.Checked = True Then
            strArray(aryNum) = "気滞"
            aryNum = aryNum + 1
        End If

        If CheckBox血瘀.Checked = True Then
            strArray(aryNum) = "血瘀"
            aryNum = aryNum + 1
        End If

        If CheckBox痰.Checked = True Then
            strArray(aryNum) = "痰"
            aryNum = aryNum + 1
        End If

        If CheckBox湿.Checked = True Then
            strArray(aryNum) = "湿"
            aryNum = aryNum + 1
        End If

        If CheckBox風.Checked = True Then
            strArray(aryNum) = "風"
            aryNum = aryNum + 1
        End If

        ' With no pattern checked, only the message is shown and both grids keep their contents.
        ' Otherwise the form is enlarged so the grids are visible, and then both searches run.
        Select Case aryNum
            Case 0
                MsgBox("弁証チェックボックスに一つ以上のチェックを")

            Case Else
                Me.Width = 1100
                Me.Height = 850

                身体にやさしい食品検索()
                体質のため減らしたい食品検索()
        End Select
    End Sub

    ''' <summary>
    ''' Fills DataGridView八綱弁証検索結果 with foods whose 性味 passes the temperature exclusions and whose
    ''' 適応弁証名 contains the selected patterns. In OR mode (RadioButtonAndOr1) one pattern is enough.
    ''' In the other mode all of them are required.
    ''' </summary>
    Private Sub 身体にやさしい食品検索()

        ' Rows are added by growing RowCount and writing at Index, which starts at 0, so the grid
        ' must be empty first for Index to line up with the new rows.
        DataGridView八綱弁証検索結果.Rows.Clear()


        '選択された弁証を配列に取得====================================================
        Dim strArray(9) As String
        Dim aryNum As Integer = 0

        ' Checkbox order fixes the order of strArray, and the array is filled with no gaps. For
        ' example, with 陰虚 and 痰 checked, strArray(0) is "陰虚", strArray(1) is "痰" and aryNum is 2.
        ' The AND branch relies on exactly these positions.
        If CheckBox陽虚.Checked = True Then
            strArray(aryNum) = "陽虚"
            aryNum = aryNum + 1
        End If

        If CheckBox陰虚.Checked = True Then
            strArray(aryNum) = "陰虚"
            aryNum = aryNum + 1
        End If

        If CheckBox気虚.Checked = True Then
            strArray(aryNum) = "気虚"
            aryNum = aryNum + 1
        End If

        If CheckBox血虚.Checked = True Then
            strArray(aryNum) = "血虚"
            aryNum = aryNum + 1
        End If

        If CheckBox気滞.Checked = True Then
            strArray(aryNum) = "気滞"
            aryNum = aryNum + 1
        End If

        If CheckBox血瘀.Checked = True Then
            strArray(aryNum) = "血瘀"
            aryNum = aryNum + 1
        End If

        If CheckBox痰.Checked = True Then
            strArray(aryNum) = "痰"
            aryNum = aryNum + 1
        End If

        If CheckBox湿.Checked = True Then
            strArray(aryNum) = "湿"
            aryNum = aryNum + 1
        End If

        If CheckBox風.Checked = True Then
            strArray(aryNum) = "風"
            aryNum = aryNum + 1
        End If
        '================================================================================

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source='" & FilePath & "\薬膳.mdb';"
        ' The connection string points Jet at 薬膳.mdb inside the FilePath folder. The connection
        ' stays open for the whole read loop and is closed after it, because the other search
        ' opens the same cn object.
        cn.Open()

        command = cn.CreateCommand()
        ' Every row is returned, and all filtering happens in the loop below. ORDER BY only
        ' decides the order in which matching foods reach the grid.
        command.CommandText = "SELECT ID, 食品名, 検索, 性味, 適応弁証名, " & _
             "注意点 FROM 食材データ ORDER BY 食材の大まかな分類"
        ' reader is a shared field. DataGridViewに値を登録 reads the current row from it, so that
        ' helper is only valid while this loop is positioned on a row.
        reader = command.ExecuteReader()

        '検索結果を表示したい ================================================
        Dim Index As Integer

        '0 から行数を数える
        Index = 0

        '================================================================================

        While reader.Read()

            '寒涼平熱温=========================================================
            If RadioButton寒.Checked = True Then
                ' When 寒 is chosen, any food whose 性味 contains 寒, 涼 or 平 is dropped. InStr matches
                ' substrings, so "微寒" also contains 寒 and is dropped.
                If InStr(reader("性味"), "寒") > 0 Then GoTo NextInStanceOfWhile
                If InStr(reader("性味"), "涼") > 0 Then GoTo NextInStanceOfWhile
                If InStr(reader("性味"), "平") > 0 Then GoTo NextInStanceOfWhile
            End If

            ' When 涼 is chosen, cold and cool foods are dropped, and 平 foods stay.
            If RadioButton涼.Checked = True Then
                If InStr(reader("性味"), "寒") > 0 Then GoTo NextInStanceOfWhile
                If InStr(reader("性味"), "涼") > 0 Then GoTo NextInStanceOfWhile
            End If

            If RadioButton平.Checked = True Then
                ' When 平 is chosen, plain 寒 or 熱 is dropped, but the 微 form survives. "寒、苦" is
                ' dropped, because InStr of 微寒 is 0. "微寒、甘" is kept, because 微寒 is found, so the
                ' And test is false.
                If InStr(reader("性味"), "寒") > 0 And InStr(reader("性味"), "微寒") = 0 Then GoTo NextInStanceOfWhile
                If InStr(reader("性味"), "熱") > 0 And InStr(reader("性味"), "微熱") = 0 Then GoTo NextInStanceOfWhile
            End If

            If RadioButton温.Checked = True Then
                ' When 温 is chosen, any 温 or 熱 food is dropped, including "微熱", which contains 熱.
                If InStr(reader("性味"), "温") > 0 Then GoTo NextInStanceOfWhile
                If InStr(reader("性味"), "熱") > 0 Then GoTo NextInStanceOfWhile
            End If

            If RadioButton熱.Checked = True Then
                ' When 熱 is chosen, warm, hot and neutral foods are dropped, mirroring the 寒 rule.
                If InStr(reader("性味"), "温") > 0 Then GoTo NextInStanceOfWhile
                If InStr(reader("性味"), "熱") > 0 Then GoTo NextInStanceOfWhile
                If InStr(reader("性味"), "平") > 0 Then GoTo NextInStanceOfWhile
            End If
            '===================================================================

            If RadioButtonAndOr1.Checked = True Then

                ' OR mode: the first selected pattern found in 適応弁証名 adds the food and jumps to
                ' the next row, so a food matching several patterns is listed once.
                Dim i As Integer
                For i = 0 To aryNum - 1
                    If InStr(reader("適応弁証名"), strArray(i)) > 0 Then
                        'DataGridViewの行数をインクリメント(;´Д`)ノシ
                        DataGridView八綱弁証検索結果.RowCount = DataGridView八綱弁証検索結果.RowCount + 1
                        ' RowCount was grown just before, so row Index exists when the helper
                        ' writes into it. Index counts the rows added since the grid was cleared.
                        DataGridViewに値を登録(Index)
                        Index = Index + 1
                        GoTo NextInStanceOfWhile
                    End If
                Next
            Else
                ' AND mode: the case is aryNum - 1, and it tests strArray(0) through
                ' strArray(aryNum - 1). For example, three checked patterns give Case 2, which
                ' needs all three in 適応弁証名. Nine checkboxes give cases 0 to 8. Case Else would
                ' need aryNum 0, which Button検索_Click does not let through.
                Select Case aryNum - 1
                    Case 0
                        If InStr(reader("適応弁証名"), strArray(0)) > 0 Then
                            'DataGridViewの行数をインクリメント(;´Д`)ノシ
                            DataGridView八綱弁証検索結果.RowCount = DataGridView八綱弁証検索結果.RowCount + 1
                            DataGridViewに値を登録(Index)
                            Index = Index + 1
                        End If
                    Case 1
                        If InStr(reader("適応弁証名"), strArray(0)) > 0 And
                            InStr(reader("適応弁証名"), strArray(1)) > 0 Then
                            'DataGridViewの行数をインクリメント(;´Д`)ノシ
                            DataGridView八綱弁証検索結果.RowCount = DataGridView八綱弁証検索結果.RowCount + 1
                            DataGridViewに値を登録(Index)
                            Index = Index + 1
                        End If
                    Case 2
                        If InStr(reader("適応弁証名"), strArray(0)) > 0 And
                            InStr(reader("適応弁証名"), strArray(1)) > 0 And
                            InStr(reader("適応弁証名"), strArray(2)) > 0 Then
                            'DataGridViewの行数をインクリメント(;´Д`)ノシ
                            DataGridView八綱弁証検索結果.RowCount = DataGridView八綱弁証検索結果.RowCount + 1
                            DataGridViewに値を登録(Index)
                            Index = Index + 1
                        End If
                    Case 3
                        If InStr(reader("適応弁証名"), strArray(0)) > 0 And
                            InStr(reader("適応弁証名"), strArray(1)) > 0 And
                            InStr(reader("適応弁証名"), strArray(2)) > 0 And
                            InStr(reader("適応弁証名"), strArray(3)) > 0 Then
                            'DataGridViewの行数をインクリメント(;´Д`)ノシ
                            DataGridView八綱弁証検索結果.RowCount = DataGridView八綱弁証検索結果.RowCount + 1
                            DataGridViewに値を登録(Index)
                            Index = Index + 1
                        End If
                    Case 4
                        If InStr(reader("適応弁証名"), strArray(0)) > 0 And
                            InStr(reader("適応弁証名"), strArray(1)) > 0 And
                            InStr(reader("適応弁証名"), strArray(2)) > 0 And
                            InStr(reader("適応弁証名"), strArray(3)) > 0 And
                            InStr(reader("適応弁証名"), strArray(4)) > 0 Then
                            'DataGridViewの行数をインクリメント(;´Д`)ノシ
                            DataGridView八綱弁証検索結果.RowCount = DataGridView八綱弁証検索結果.RowCount + 1
                            DataGridViewに値を登録(Index)
                            Index = Index + 1
                        End If
                    Case 5
                        If InStr(reader("適応弁証名"), strArray(0)) > 0 And
                            InStr(reader("適応弁証名"), strArray(1)) > 0 And
                            InStr(reader("適応弁証名"), strArray(2)) > 0 And
                            InStr(reader("適応弁証名"), strArray(3)) > 0 And
                            InStr(reader("適応弁証名"), strArray(4)) > 0 And
                            InStr(reader("適応弁証名"), strArray(5)) > 0 Then
                            'DataGridViewの行数をインクリメント(;´Д`)ノシ
                            DataGridView八綱弁証検索結果.RowCount = DataGridView八綱弁証検索結果.RowCount + 1
                            DataGridViewに値を登録(Index)
                            Index = Index + 1
                        End If
                    Case 6
                        If InStr(reader("適応弁証名"), strArray(0)) > 0 And
                            InStr(reader("適応弁証名"), strArray(1)) > 0 And
                            InStr(reader("適応弁証名"), strArray(2)) > 0 And
                            InStr(reader("適応弁証名"), strArray(3)) > 0 And
                            InStr(reader("適応弁証名"), strArray(4)) > 0 And
                            InStr(reader("適応弁証名"), strArray(5)) > 0 And
                            InStr(reader("適応弁証名"), strArray(6)) > 0 Then
                            'DataGridViewの行数をインクリメント(;´Д`)ノシ
                            DataGridView八綱弁証検索結果.RowCount = DataGridView八綱弁証検索結果.RowCount + 1
                            DataGridViewに値を登録(Index)
                            Index = Index + 1
                        End If
                    Case 7
                        If InStr(reader("適応弁証名"), strArray(0)) > 0 And
                            InStr(reader("適応弁証名"), strArray(1)) > 0 And
                            InStr(reader("適応弁証名"), strArray(2)) > 0 And
                            InStr(reader("適応弁証名"), strArray(3)) > 0 And
                            InStr(reader("適応弁証名"), strArray(4)) > 0 And
                            InStr(reader("適応弁証名"), strArray(5)) > 0 And
                            InStr(reader("適応弁証名"), strArray(6)) > 0 And
                            InStr(reader("適応弁証名"), strArray(7)) > 0 Then
                            'DataGridViewの行数をインクリメント(;´Д`)ノシ
                            DataGridView八綱弁証検索結果.RowCount = DataGridView八綱弁証検索結果.RowCount + 1
                            DataGridViewに値を登録(Index)
                            Index = Index + 1
                        End If
                    Case 8
                        If InStr(reader("適応弁証名"), strArray(0)) > 0 And
                            InStr(reader("適応弁証名"), strArray(1)) > 0 And
                            InStr(reader("適応弁証名"), strArray(2)) > 0 And
                            InStr(reader("適応弁証名"), strArray(3)) > 0 And
                            InStr(reader("適応弁証名"), strArray(4)) > 0 And
                            InStr(reader("適応弁証名"), strArray(5)) > 0 And
                            InStr(reader("適応弁証名"), strArray(6)) > 0 And
                            InStr(reader("適応弁証名"), strArray(7)) > 0 And
                            InStr(reader("適応弁証名"), strArray(8)) > 0 Then
                            'DataGridViewの行数をインクリメント(;´Д`)ノシ
                            DataGridView八綱弁証検索結果.RowCount = DataGridView八綱弁証検索結果.RowCount + 1
                            DataGridViewに値を登録(Index)
                            Index = Index + 1
                        End If
                    Case Else
                        Debugger.Break()
                End Select
            End If
' Every GoTo lands here, at the end of the loop body, so an excluded or already-added row moves
' straight on to the next reader.Read.
NextInStanceOfWhile:

        End While

        cn.Close()

    End Sub

    Private Sub DataGridViewに値を登録(ByVal I)

        DataGridView八綱弁証検索結果.Item(0, I).Value = reader("食品名")
        DataGridView八綱弁証検索結果.Item(1, I).Value = reader("性味")
        DataGridView八綱弁証検索結果.Item(2, I).Value = reader("適応弁証名")
        DataGridView八綱弁証検索結果.Item(3, I).Value = reader("注意点")
        DataGridView八綱弁証検索結果.Item(4, I).Value = reader("ID")

    End Sub
    ''' <summary>
    ''' Fills DataGridView八綱弁証禁忌検索結果 with foods to reduce. A food whose 性味 clashes with the chosen
    ''' temperature is tagged "寒熱不適". Otherwise, a food whose 禁忌弁証名 contains any selected pattern is
    ''' tagged "弁証不適". Each food appears at most once, and the temperature reason is checked first.
    ''' </summary>
    Private Sub 体質のため減らしたい食品検索()
        ' Index restarts at 0 below and the helper writes at that position, so the old rows must
        ' go first.
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()

        '選択された弁証を配列に取得====================================================
        Dim strArray(9) As String
        Dim aryNum As Integer = 0

        ' Same gap-free list as in 身体にやさしい食品検索. Only the pattern loop near the end of the row loop
        ' reads it.
        If CheckBox陽虚.Checked = True Then
            strArray(aryNum) = "陽虚"
            aryNum = aryNum + 1
        End If

        If CheckBox陰虚.Checked = True Then
            strArray(aryNum) = "陰虚"
            aryNum = aryNum + 1
        End If

        If CheckBox気虚.Checked = True Then
            strArray(aryNum) = "気虚"
            aryNum = aryNum + 1
        End If

        If CheckBox血虚.Checked = True Then
            strArray(aryNum) = "血虚"
            aryNum = aryNum + 1
        End If

        If CheckBox気滞.Checked = True Then
            strArray(aryNum) = "気滞"
            aryNum = aryNum + 1
        End If

        If CheckBox血瘀.Checked = True Then
            strArray(aryNum) = "血瘀"
            aryNum = aryNum + 1
        End If

        If CheckBox痰.Checked = True Then
            strArray(aryNum) = "痰"
            aryNum = aryNum + 1
        End If

        If CheckBox湿.Checked = True Then
            strArray(aryNum) = "湿"
            aryNum = aryNum + 1
        End If

        If CheckBox風.Checked = True Then
            strArray(aryNum) = "風"
            aryNum = aryNum + 1
        End If
        '================================================================================

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source='" & FilePath & "\薬膳.mdb';"
        ' The same cn object and connection string as the first search, opened again after that
        ' search closed it.
        cn.Open()

        command = cn.CreateCommand()
        '検索結果を表示したい ================================================
        Dim Index As Integer

        '0 から行数を数える
        Index = 0

        '================================================================================

        command.CommandText = "SELECT ID, 食品名, 検索, 性味, 禁忌弁証名 FROM 食材データ ORDER BY 食材の大まかな分類"
        ' This query carries 禁忌弁証名 instead of 適応弁証名 and 注意点. DataGridView禁忌に値を登録 writes it to
        ' column 2.
        reader = command.ExecuteReader()

        Dim I As Integer
        While reader.Read()

            ' When 寒 is chosen, foods with 寒 or 涼 are flagged. Neutral foods were also excluded
            ' from the first grid, so under 寒 a 平 food appears in neither grid unless a pattern
            ' flags it below.
            If RadioButton寒.Checked = True Then
                If InStr(reader("性味"), "寒") > 0 Or InStr(reader("性味"), "涼") > 0 Then
                    DataGridView禁忌に値を登録(Index, "寒熱不適")
                    Index = Index + 1
                    GoTo NextInStanceOfWhile
                End If
            End If

            ' When 涼 is chosen, only plain 寒 is flagged. "寒、苦" is flagged, "微寒" is not, and a 涼
            ' food is not flagged, though the first search dropped it.
            If RadioButton涼.Checked = True Then
                If InStr(reader("性味"), "寒") > 0 Then
                    If InStr(reader("性味"), "微寒") = 0 Then
                        DataGridView禁忌に値を登録(Index, "寒熱不適")
                        Index = Index + 1
                        GoTo NextInStanceOfWhile
                    End If
                End If
            End If

            If RadioButton平.Checked = True Then
                ' When 平 is chosen, a food is flagged only if 寒 or 熱 appears and none of 微寒, 微熱, 涼
                ' or 温 does. "熱、辛" is flagged. "微熱" and "寒、涼" are not.
                If InStr(reader("性味"), "寒") > 0 Or InStr(reader("性味"), "熱") > 0 Then
                    If InStr(reader("性味"), "微寒") = 0 And InStr(reader("性味"), "微熱") = 0 _
                        And InStr(reader("性味"), "涼") = 0 And InStr(reader("性味"), "温") = 0 Then
                        DataGridView禁忌に値を登録(Index, "寒熱不適")
                        Index = Index + 1
                        GoTo NextInStanceOfWhile
                    End If
                End If
            End If

            If RadioButton温.Checked = True Then
                ' When 温 is chosen, only plain 熱 is flagged. 温 foods left out of the first grid
                ' are not flagged here.
                If InStr(reader("性味"), "熱") > 0 And InStr(reader("性味"), "微寒") = 0 And
                   InStr(reader("性味"), "微熱") = 0 Then
                    DataGridView禁忌に値を登録(Index, "寒熱不適")
                    Index = Index + 1
                    GoTo NextInStanceOfWhile
                End If
            End If

            If RadioButton熱.Checked = True Then
                ' When 熱 is chosen, any 温 or 熱 food is flagged, including 微熱, since InStr matches
                ' the substring.
                If InStr(reader("性味"), "温") > 0 Or InStr(reader("性味"), "熱") > 0 Then
                    DataGridView禁忌に値を登録(Index, "寒熱不適")
                    Index = Index + 1
                    GoTo NextInStanceOfWhile
                End If
            End If


            '弁証禁忌の選択
            For I = 0 To aryNum - 1

                ' A row whose 禁忌弁証名 is empty or NULL is never flagged for a pattern.
                If BlankIfNull(reader("禁忌弁証名")) <> "" Then
                    ' Reached only when no temperature rule fired. Any one selected pattern is
                    ' enough, whatever the AND/OR radio buttons say. The first hit adds the row
                    ' and skips to the next food.
                    If InStr(reader("禁忌弁証名"), strArray(I)) > 0 Then

                        DataGridView禁忌に値を登録(Index, "弁証不適")
                        Index = Index + 1
                        GoTo NextInStanceOfWhile
                    End If
                End If
            Next

' The GoTo target for both reasons: once a food is tagged, its remaining checks are skipped.
NextInStanceOfWhile:

        End While

        ' Closing cn here leaves the connection ready for the next search to open it again.
        cn.Close()

    End Sub

    ''' <summary>
    ''' Unlike DataGridViewに値を登録, this helper grows RowCount itself, so callers only advance Index.
    ''' Column 3 shows the reason text, and column 4 keeps the ID for the CellClick handler.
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
    ''' This handler has no Handles clause. When invoked, it narrows the form to 143 and empties
    ''' both grids, so results for an earlier selection do not stay on screen.
    ''' </summary>
    Private Sub RadioButton寒_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub RadioButton涼_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub RadioButton平_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub RadioButton温_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub RadioButton熱_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()

    End Sub

    ''' <summary>
    ''' Same reset as the radio-button handlers above: form width 143 and both grids cleared. Like
    ''' them, it carries no Handles clause.
    ''' </summary>
    Private Sub CheckBox陽虚_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()

    End Sub

    Private Sub CheckBox陰虚_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox気虚_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox血虚_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox気滞_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox血瘀_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox痰_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox湿_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub CheckBox風_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Switching between OR and AND mode resets the form the same way, since results from the other
    ''' mode would no longer match.
    ''' </summary>
    Private Sub RadioButtonAndOr1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    Private Sub RadioButtonAndOr2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 143
        DataGridView八綱弁証検索結果.Rows.Clear()
        DataGridView八綱弁証禁忌検索結果.Rows.Clear()
    End Sub

    ''' <summary>
    ''' The form opens small. Picking a temperature raises the height to 530, checking a pattern
    ''' raises it to 800, and a search enlarges it to 1100 by 850.
    ''' </summary>
    Private Sub Form寒熱八綱弁証から検索_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Width = 190
        Me.Height = 320
    End Sub

    ''' <summary>
    ''' Builds a sheet on a new Form食材指導箋弁証のみ: a heading from the current choices, then the food
    ''' names from column 0 of each grid. The names are joined with ",  " and a blank line is
    ''' inserted once a running count would pass 45.
    ''' </summary>
    Private Sub Button食材名リストの印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button食材名リストの印刷.Click

        Dim I As Integer
        Dim J As Integer
        Dim 寒熱 As String = ""

        'まずDataGridViewを印刷対象にするのは避けた方が良さそう
        '次のような方式を薬膳事務管理システムより流用してみる。
        Dim 弁証 As String = ""

        ' At most one of these normally applies. With no radio button checked, 寒熱 stays empty and
        ' the heading starts directly with the pattern names.
        If RadioButton寒.Checked = True Then 寒熱 = "寒熱は「寒」で、「"
        If RadioButton涼.Checked = True Then 寒熱 = "寒熱は「涼」で、「"
        If RadioButton平.Checked = True Then 寒熱 = "寒熱は「平」で、「"
        If RadioButton温.Checked = True Then 寒熱 = "寒熱は「温」で、「"
        If RadioButton熱.Checked = True Then 寒熱 = "寒熱は「熱」で、「"

        ' Names are joined with "･" in checkbox order. For example, 陽虚, 気虚 and 湿 give "陽虚･気虚･湿".
        If CheckBox陽虚.Checked = True Then 弁証 = "陽虚"
        If CheckBox陰虚.Checked = True Then
            If 弁証 = "" Then
                弁証 = "陰虚"
            Else
                弁証 = 弁証 & "･陰虚"
            End If
        End If
        If CheckBox気虚.Checked = True Then
            If 弁証 = "" Then
                弁証 = "気虚"
            Else
                弁証 = 弁証 & "･気虚"
            End If
        End If
        If CheckBox血虚.Checked = True Then
            If 弁証 = "" Then
                弁証 = "血虚"
            Else
                弁証 = 弁証 & "･血虚"
            End If
        End If
        If CheckBox気滞.Checked = True Then
            If 弁証 = "" Then
                弁証 = "気滞"
            Else
                弁証 = 弁証 & "･気滞"
            End If
        End If
        If CheckBox血瘀.Checked = True Then
            If 弁証 = "" Then
                弁証 = "血瘀"
            Else
                弁証 = 弁証 & "･血瘀"
            End If
        End If
        If CheckBox痰.Checked = True Then
            If 弁証 = "" Then
                弁証 = "痰"
            Else
                弁証 = 弁証 & "･痰"
            End If
        End If
        If CheckBox湿.Checked = True Then
            If 弁証 = "" Then
                弁証 = "湿"
            Else
                弁証 = 弁証 & "･湿"
            End If
        End If
        If CheckBox風.Checked = True Then
            If 弁証 = "" Then
                弁証 = "風"
            Else
                弁証 = 弁証 & "･風"
            End If
        End If

        ' Each click creates and shows a fresh instance, stored in the shared g食材指導箋弁証のみ. Its
        ' labels are filled after Show.
        g食材指導箋弁証のみ = New Form食材指導箋弁証のみ
        g食材指導箋弁証のみ.Show()

        ' With 寒 and the patterns 陽虚 and 気虚, the heading reads "寒熱は「寒」で、「陽虚･気虚」".
        g食材指導箋弁証のみ.Label弁証名.Text = 寒熱 & 弁証 & "」"
        ' The group box width follows the label width, plus a fixed 35 margin.
        g食材指導箋弁証のみ.GroupBox2.Width = g食材指導箋弁証のみ.Label弁証名.Width + 35

        g食材指導箋弁証のみ.Label3.Visible = False
        g食材指導箋弁証のみ.Label病名症状.Visible = False
        g食材指導箋弁証のみ.GroupBox体質にやさしい食材.Visible = True
        g食材指導箋弁証のみ.GroupBox病気症状から見て体質にやさしい食品.Visible = False

        ' Only the suitable-foods group is shown, at a fixed top of 130. The other groups and
        ' labels on the sheet are hidden.
        g食材指導箋弁証のみ.GroupBox体質にやさしい食材.Top = 130
        g食材指導箋弁証のみ.Label体質にやさしい食材.Visible = True
        g食材指導箋弁証のみ.GroupBox3.Visible = False

        Dim totalChar As Integer

        'DataGridView8綱弁証検索結果 を　Label 体質にやさしい食材　に書き出す。
        totalChar = 0
        g食材指導箋弁証のみ.Label体質にやさしい食材.Text = ""

        ' The loop stops at RowCount - 2, leaving out the last grid row, which the CellClick
        ' handlers treat as the blank new row. A grid holding only that row adds nothing.
        For I = 0 To DataGridView八綱弁証検索結果.RowCount - 2
            ' The count grows by the name length plus 1 per entry. For names of 20, 20 and 10
            ' characters, it reaches 21, then 42, and then 42 + 10 = 52 is over 45, so the third
            ' name starts a new block and the count resets to 11.
            If totalChar + Len(DataGridView八綱弁証検索結果.Item(0, I).Value) > 45 Then
                g食材指導箋弁証のみ.Label体質にやさしい食材.Text = g食材指導箋弁証のみ.Label体質にやさしい食材.Text + vbCr + vbLf + vbCr + vbLf + DataGridView八綱弁証検索結果.Item(0, I).Value + ",  "
                ' After a break, the count restarts from the name just placed, not from zero.
                totalChar = Len(DataGridView八綱弁証検索結果.Item(0, I).Value) + 1
            Else
                g食材指導箋弁証のみ.Label体質にやさしい食材.Text = g食材指導箋弁証のみ.Label体質にやさしい食材.Text + DataGridView八綱弁証検索結果.Item(0, I).Value + ",  "
                totalChar = totalChar + Len(DataGridView八綱弁証検索結果.Item(0, I).Value) + 1
            End If

        Next

        ' もし、Label体質にやさしい食材　の幅を変更したのなら調整してあげよう。
        g食材指導箋弁証のみ.Label体質にやさしい食材.Left = (g食材指導箋弁証のみ.GroupBox体質にやさしい食材.Width - g食材指導箋弁証のみ.Label体質にやさしい食材.Width) / 2

        ' GroupBox体質にやさしい食材　をラベルの大きさに合わせる
        g食材指導箋弁証のみ.GroupBox体質にやさしい食材.Height = g食材指導箋弁証のみ.Label体質にやさしい食材.Height + 35

        ' GroupBox量を控えたい食材　の位置を移動する
        g食材指導箋弁証のみ.GroupBox量を控えたい食材.Top = g食材指導箋弁証のみ.GroupBox体質にやさしい食材.Top + g食材指導箋弁証のみ.GroupBox体質にやさしい食材.Height + 18

        ' The second list is built the same way from the 禁忌 grid, with its own counter, lineChar.
        g食材指導箋弁証のみ.Label量を控えたい食材.Text = ""

        '印字質を制御したい文字数を設定してあげる。
        Dim lineChar As Integer
        J = 0
        lineChar = 0

        ' Same 45-character wrap as above. The J assigned before the loop is overwritten by the
        ' For.
        For J = 0 To DataGridView八綱弁証禁忌検索結果.RowCount - 2
            If lineChar + Len(DataGridView八綱弁証禁忌検索結果.Item(0, J).Value) > 45 Then
                g食材指導箋弁証のみ.Label量を控えたい食材.Text = g食材指導箋弁証のみ.Label量を控えたい食材.Text + vbCr + vbLf + vbCr + vbLf + DataGridView八綱弁証禁忌検索結果.Item(0, J).Value + ",  "
                lineChar = Len(DataGridView八綱弁証禁忌検索結果.Item(0, J).Value) + 1
            Else
                g食材指導箋弁証のみ.Label量を控えたい食材.Text = g食材指導箋弁証のみ.Label量を控えたい食材.Text + DataGridView八綱弁証禁忌検索結果.Item(0, J).Value + ",  "
                lineChar = lineChar + Len(DataGridView八綱弁証禁忌検索結果.Item(0, J).Value) + 1
            End If

        Next

        ' GroupBox量を控えたい食材　をラベルの大きさに合わせる
        g食材指導箋弁証のみ.GroupBox量を控えたい食材.Height = g食材指導箋弁証のみ.Label量を控えたい食材.Height + 35

        ' Label量を控えたい食材　の幅にGroupBox量を控えたい食材　の幅を合わせる
        g食材指導箋弁証のみ.Label量を控えたい食材.Left = (g食材指導箋弁証のみ.GroupBox量を控えたい食材.Width - g食材指導箋弁証のみ.Label量を控えたい食材.Width) / 2

    End Sub

    ''' <summary>
    ''' The Handles-bound temperature handlers only raise the height to 530. Width and grid contents
    ''' are left alone.
    ''' </summary>
    Private Sub RadioButton寒_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton寒.CheckedChanged
        Me.Height = 530
    End Sub

    Private Sub RadioButton涼_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton涼.CheckedChanged
        Me.Height = 530
    End Sub

    Private Sub RadioButton平_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton平.CheckedChanged
        Me.Height = 530
    End Sub

    Private Sub RadioButton温_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton温.CheckedChanged
        Me.Height = 530
    End Sub

    Private Sub RadioButton熱_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton熱.CheckedChanged
        Me.Height = 530
    End Sub

    ''' <summary>
    ''' Checking or unchecking any pattern raises the height to 800, so the checkbox area and search
    ''' button fit. Width stays as it was.
    ''' </summary>
    Private Sub CheckBox陽虚_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox陽虚.CheckedChanged
        Me.Height = 800
    End Sub

    Private Sub CheckBox陰虚_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox陰虚.CheckedChanged
        Me.Height = 800
    End Sub

    Private Sub CheckBox気虚_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox気虚.CheckedChanged
        Me.Height = 800
    End Sub

    Private Sub CheckBox血虚_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox血虚.CheckedChanged
        Me.Height = 800
    End Sub

    Private Sub CheckBox気滞_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox気滞.CheckedChanged
        Me.Height = 800
    End Sub

    Private Sub CheckBox血瘀_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox血瘀.CheckedChanged
        Me.Height = 800
    End Sub

    Private Sub CheckBox痰_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox痰.CheckedChanged
        Me.Height = 800
    End Sub

    Private Sub CheckBox湿_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox湿.CheckedChanged
        Me.Height = 800
    End Sub

    Private Sub CheckBox風_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox風.CheckedChanged
        Me.Height = 800
    End Sub


    ''' <summary>
    ''' Uses the current cell's row rather than e.RowIndex. Column 4 holds the ID written by
    ''' DataGridViewに値を登録. No row, or the blank new row at the bottom, holds no food.
    ''' </summary>
    Private Sub DataGridView八綱弁証検索結果_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView八綱弁証検索結果.CellClick

        Dim Y As Integer = DataGridView八綱弁証検索結果.CurrentCellAddress.Y
        If Y < 0 OrElse DataGridView八綱弁証検索結果.Rows(Y).IsNewRow Then Exit Sub

        食材ID = DataGridView八綱弁証検索結果.Item(4, Y).Value
        clone食材データ表示 = New Form食材データ表示
        clone食材データ表示.Show()

    End Sub

    ''' <summary>
    ''' Mirrors the handler above for the reduce-foods grid, whose column 4 also holds the ID,
    ''' written by DataGridView禁忌に値を登録.
    ''' </summary>
    Private Sub DataGridView八綱弁証禁忌検索結果_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView八綱弁証禁忌検索結果.CellClick

        Dim Y As Integer = DataGridView八綱弁証禁忌検索結果.CurrentCellAddress.Y
        ' A Y of -1 means there is no current cell. The new row has no ID, so both cases return
        ' without opening a form.
        If Y < 0 OrElse DataGridView八綱弁証禁忌検索結果.Rows(Y).IsNewRow Then Exit Sub

        食材ID = DataGridView八綱弁証禁忌検索結果.Item(4, Y).Value
        clone食材データ表示 = New Form食材データ表示
        clone食材データ表示.Show()

    End Sub

End Class

' Snapshots the main form's entry controls into two sheet objects, then rebuilds the detail grids
' from them. onceSave copies every cell of grid dgvP into agsPMain. It then lays out agsFuka as a
' fixed 10-row by 7-column table: header row 0, item names in column 0, and values from individual
' controls in columns 1 to 6. stMeisaiP builds dgvPM from dgvP plus the agsFuka rows that carry a
' value in column 5 or 6, and stMeisaiM builds dgvMSI from DGV2 followed by dgvPM, so these steps
' must run in that order; rowFilled decides which grid rows count as entered.
Option Explicit On

Imports Microsoft.VisualBasic

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each write sits in its own Try with an empty Catch, so a control or cell that cannot be read
    ''' or written is skipped and the rest of the save still runs; only a failure outside the inner
    ''' cell loop is reported, with the prefix 3487.
    ''' </summary>
    Private Sub onceSave()
        Dim _rowCount As Integer = 0
        Dim _colCount As Integer = 0
        Dim _putData As String = Nothing

        With agsPMain
            ' Sizes agsPMain to match dgvP; RowCount includes the grid's new-entry row when one is
            ' shown, so that row is copied as well.
            _rowCount = dgvP.RowCount
            _colCount = dgvP.ColumnCount
            .SetMaxRows(_rowCount)
            .SetMaxCols(_colCount)

            Try
                Dim i As Integer
                Dim j As Integer

                For i = 0 To _rowCount - 1
                    For j = 0 To _colCount - 1
                        Try
                            ' DataGridView indexing is (column, row), so dgvP row i, column j
                            ' lands in agsPMain row i + 1, column j; e.g. dgvP column 2 of row 0
                            ' goes to sheet row 1, column 2, and sheet row 0 is not written here.
                            .SetText((i + 1), j, dgvP(j, i).Value)
                        Catch nx As Exception

                        End Try
                    Next
                Next

            Catch ex As Exception
                MsgBox("3487-" & ex.Message)
            End Try

        End With

        With agsFuka

            ' Fixed shape: row 0 holds headers and rows 1 to 9 hold one additive item each;
            ' stMeisaiP reads rows 1 to 9 by these same indexes, so moving a row or column here
            ' must be matched there.
            _colCount = 7
            _rowCount = 10

            .SetMaxCols(_colCount)
            .SetMaxRows(_rowCount)

            .SetText(0, 0, "項目A")
            .SetText(0, 1, "項目B")
            .SetText(0, 2, "項目C")
            .SetText(0, 3, "パネル")
            .SetText(0, 4, "数値")
            .SetText(0, 5, "工賃")
            .SetText(0, 6, "材料費")

            ' The column 0 names become the item text of the dgvPM rows that stMeisaiP builds.
            .SetText(1, 0, "2トーン色")
            .SetText(2, 0, "ドアサッシュ")
            .SetText(3, 0, "ボディーストライプ")
            .SetText(4, 0, "ボディーシーリング")
            .SetText(5, 0, "防錆ワックス")
            .SetText(6, 0, "ブース加算")
            .SetText(7, 0, "基礎加算数値")
            .SetText(8, 0, "低隠蔽加算割増数値")
            .SetText(9, 0, "２コートソリッド加算割増数値")
            '2トーン色　一般色　カテゴリ
            Try
                ' Column 1 holds a category and is set only for rows 1 and 7.
                _putData = ComboBox1.Text
                .SetText(1, 1, _putData)
            Catch ex As Exception

            End Try

            'かさ上げ　カテゴリ
            Try
                _putData = ComboBox3.Text
                .SetText(7, 1, _putData)
            Catch ex As Exception

            End Try

            '2トーン色
            Try
                _putData = Nothing
                _putData = ComboBox2.Text
                .SetText(1, 2, _putData)
            Catch ex As Exception

            End Try

            '2トーン色
            Try
                _putData = Nothing
                ' The numeric value is converted implicitly to text before it is stored; column 3
                ' of rows 1 to 5 and row 7 hold such quantities.
                _putData = num2T.Value
                .SetText(1, 3, _putData)
            Catch ex As Exception

            End Try

            'ドアサッシュ
            Try
                _putData = Nothing
                _putData = numDs.Value
                .SetText(2, 3, _putData)
            Catch ex As Exception

            End Try

            'ボディーストライプ
            Try
                _putData = Nothing
                _putData = numBs.Value
                .SetText(3, 3, _putData)
            Catch ex As Exception

            End Try

            'ボディーシーリング
            Try
                _putData = Nothing
                _putData = numSl.Value
                .SetText(4, 3, _putData)
            Catch ex As Exception

            End Try
            '防錆ワックス
            Try
                _putData = Nothing
                _putData = numBw.Value
                .SetText(5, 3, _putData)
            Catch ex As Exception

            End Try
            'ブース加算
            Try
                _putData = Nothing
                ' Checked is stored as the text True or False, so rows 6, 8 and 9 of column 3 hold
                ' a flag rather than a number.
                _putData = chkBt.Checked
                .SetText(6, 3, _putData)
            Catch ex As Exception

            End Try
            '基礎加算
            Try
                _putData = Nothing
                _putData = numKks.Value
                .SetText(7, 3, _putData)
            Catch ex As Exception

            End Try
            '低隠蔽加算
            Try
                _putData = Nothing
                _putData = chkTipS.Checked
                .SetText(8, 3, _putData)
            Catch ex As Exception

            End Try
            '2コートソリッド　加算
            Try
                _putData = Nothing
                _putData = chk2SS.Checked
                .SetText(9, 3, _putData)
            Catch ex As Exception

            End Try

            '2トーン色
            Try
                _putData = Nothing
                ' Column 4 takes the txt…S boxes for rows 1 to 9; stMeisaiP copies it into the
                ' fifth dgvPM column.
                _putData = txt2TS.Text
                .SetText(1, 4, _putData)
            Catch ex As Exception

            End Try
            'ドアサッシュ
            Try
                _putData = Nothing
                _putData = txtDsS.Text
                .SetText(2, 4, _putData)
            Catch ex As Exception

            End Try
            'ボディーストライプ
            Try
                _putData = Nothing
                _putData = txtBsS.Text
                .SetText(3, 4, _putData)
            Catch ex As Exception

            End Try
            'ボディーシーリング
            Try
                _putData = Nothing
                _putData = txtSiS.Text
                .SetText(4, 4, _putData)
            Catch ex As Exception

            End Try
            '防錆ワックス
            Try
                _putData = Nothing
                _putData = txtBwS.Text
                .SetText(5, 4, _putData)
            Catch ex As Exception

            End Try
            'ブース加算
            Try
                _putData = Nothing
                _putData = txtBkS.Text
                .SetText(6, 4, _putData)
            Catch ex As Exception

            End Try
            '基礎加算
            Try
                _putData = Nothing
                _putData = txtKksS.Text
                .SetText(7, 4, _putData)
            Catch ex As Exception

            End Try

            '低隠蔽加算
            Try
                _putData = Nothing
                _putData = txtTipS.Text
                .SetText(8, 4, _putData)
            Catch ex As Exception

            End Try

            '２コート
            Try
                _putData = Nothing
                _putData = txt2SS.Text
                .SetText(9, 4, _putData)
            Catch ex As Exception

            End Try

            '2トーン色
            Try
                _putData = Nothing
                ' Column 5 takes the txt…K boxes for rows 1 to 9; a non-empty value here is enough
                ' for stMeisaiP to list the row.
                _putData = txt2TK.Text
                .SetText(1, 5, _putData)
            Catch ex As Exception

            End Try
            'ドアサッシュ
            Try
                _putData = Nothing
                _putData = txtDsK.Text
                .SetText(2, 5, _putData)
            Catch ex As Exception

            End Try
            'ボディーストライプ
            Try
                _putData = Nothing
                _putData = txtBsK.Text
                .SetText(3, 5, _putData)
            Catch ex As Exception

            End Try
            'ボディーシーリング
            Try
                _putData = Nothing
                _putData = txtSiK.Text
                .SetText(4, 5, _putData)
            Catch ex As Exception

            End Try
            '防錆ワックス
            Try
                _putData = Nothing
                _putData = txtBwK.Text
                .SetText(5, 5, _putData)
            Catch ex As Exception

            End Try
            'ブース加算
            Try
                _putData = Nothing
                _putData = txtBkK.Text
                .SetText(6, 5, _putData)
            Catch ex As Exception

            End Try
            '基礎加算
            Try
                _putData = Nothing
                _putData = txtKksK.Text
                .SetText(7, 5, _putData)
            Catch ex As Exception

            End Try

            '低隠蔽加算
            Try
                _putData = Nothing
                _putData = txtTipK.Text
                .SetText(8, 5, _putData)
            Catch ex As Exception

            End Try

            '２コート
            Try
                _putData = Nothing
                _putData = txt2KsK.Text
                .SetText(9, 5, _putData)
            Catch ex As Exception

            End Try

            'ドアサッシュ
            Try
                _putData = Nothing
                ' Column 6 is written only for rows 2 to 5, so rows 1 and 6 to 9 reach dgvPM only
                ' through a column 5 value.
                _putData = txtDsZ.Text
                .SetText(2, 6, _putData)
            Catch ex As Exception

            End Try
            'ボディーストライプ
            Try
                _putData = Nothing
                _putData = txtBsZ.Text
                .SetText(3, 6, _putData)
            Catch ex As Exception

            End Try
            'ボディーシーリング
            Try
                _putData = Nothing
                _putData = txtSlZ.Text
                .SetText(4, 6, _putData)
            Catch ex As Exception

            End Try

            '防錆ワックス
            Try
                _putData = Nothing
                _putData = txtBwZ.Text
                .SetText(5, 6, _putData)
            Catch ex As Exception

            End Try
        End With

        ' Order matters: stMeisaiP reads the agsFuka values just written, and stMeisaiM reads the
        ' dgvPM rows that stMeisaiP produces.
        stMeisaiP()
        stMeisaiM()

    End Sub

    ''' <summary>
    ''' 塗装明細 dgvPM を作り直す：dgvP の入力行（作業は パネル区分 P と 範囲 PSize）のあとに、
    ''' agsFuka の 1～9 行目のうち工賃か材料費のある付加項目を並べる。
    ''' </summary>
    Private Sub stMeisaiP()
        Dim i As Integer

        ' Clearing first means repeated calls rebuild the same rows instead of appending
        ' duplicates.
        dgvPM.Rows.Clear()

        For i = 0 To dgvP.RowCount - 1
            If rowFilled(dgvP, i, 2, 10) Then
                ' dgvP columns map to dgvPM as 2, 3, 6, then columns 4 and 5 joined by a space and
                ' trimmed, then 7, 8, two empty cells and 10; column 9 is not carried over. E.g.
                ' column 4 "A" with an empty column 5 gives "A " and is trimmed to "A".
                dgvPM.Rows.Add(dgvP(2, i).Value, dgvP(3, i).Value, dgvP(6, i).Value, _
                               Trim(dgvP(4, i).Value & " " & dgvP(5, i).Value), _
                               dgvP(7, i).Value, dgvP(8, i).Value, Nothing, Nothing, dgvP(10, i).Value)
            End If
        Next

        With agsFuka
            For i = 1 To 9
                ' Or (not OrElse) evaluates both reads. A listed item gets its name in dgvPM
                ' column 1, agsFuka column 4 in column 4, column 5 in column 5 and column 6 in the
                ' last column, 8.
                If .GetText2(i, 5, "") <> "" Or .GetText2(i, 6, "") <> "" Then
                    dgvPM.Rows.Add(Nothing, .GetText2(i, 0, ""), Nothing, Nothing, _
                                   .GetText2(i, 4, ""), .GetText2(i, 5, ""), Nothing, Nothing, .GetText2(i, 6, ""))
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' メイン明細 dgvMSI を作り直す：DGV2 の入力行の 2～10 列目、続けて dgvPM の行。
    ''' </summary>
    Private Sub stMeisaiM()
        Dim i As Integer
        Dim j As Integer
        ' Nine slots, indexes 0 to 8, match the nine columns copied from each source; every slot
        ' is overwritten for each row, so nothing carries over from the previous row.
        Dim v(8) As Object

        dgvMSI.Rows.Clear()

        For i = 0 To DGV2.RowCount - 1
            If rowFilled(DGV2, i, 2, 10) Then
                For j = 0 To 8
                    ' DGV2 columns 2 to 10 shift to dgvMSI columns 0 to 8.
                    v(j) = DGV2(j + 2, i).Value
                Next
                dgvMSI.Rows.Add(v)
            End If
        Next

        ' dgvPM rows are appended without filtering, so dgvMSI lists the DGV2 entries first and
        ' the dgvPM rows after them.
        For i = 0 To dgvPM.RowCount - 1
            For j = 0 To 8
                v(j) = dgvPM(j, i).Value
            Next
            dgvMSI.Rows.Add(v)
        Next
    End Sub

    ''' <summary>
    ''' c1～c2 列のどれかに値がある行を入力行とみなす（新規行は除く）。
    ''' </summary>
    Private Function rowFilled(ByVal dg As DataGridView, ByVal row As Integer, ByVal c1 As Integer, ByVal c2 As Integer) As Boolean
        ' The grid's trailing new-entry row never counts as entered.
        If dg.Rows(row).IsNewRow Then Return False
        For c As Integer = c1 To c2
            ' DBNull is tested first because CStr of DBNull throws; a Nothing value converts to
            ' Nothing, which VB compares equal to empty text, so it counts as empty too. The range
            ' is inclusive: columns 2 to 10 means nine checks, and a single 3 in column 7 is
            ' enough to return True.
            If Not IsDBNull(dg(c, row).Value) AndAlso CStr(dg(c, row).Value) <> "" Then Return True
        Next
        Return False
    End Function

End Class

' Handles paint-line entry on the main form: the dgvP grid of paint rows, a dgvPaintDB lookup list
' filtered by the code picked in lstTKubun, and several index/amount text-box pairs. Picking a
' lookup row while column 3 of dgvP is current copies that lookup row into the current grid row.
' Edits to columns 7 to 10 call PKeisan(0) after parsing and after each edit ends. In each
' text-box pair, leaving the index box derives the amount through stKey. Each amount change
' refreshes lblFSum from sumFs. Key filters attach to the grid's editing control in
' EditingControlShowing and detach in CellEndEdit, so the two handlers must stay paired.
Imports classCalculation

Partial Public Class frmMain
    Inherits Form

    Private Sub dgvP_CellParsing(sender As Object, e As DataGridViewCellParsingEventArgs) Handles dgvP.CellParsing

        ' If there is no current cell, c stays 0 and no recalculation runs.
        Dim c As Integer = 0

        Try
            c = Me.dgvP.CurrentCell.ColumnIndex
        Catch ex As Exception
        End Try

        Try
            ' Runs only for grid columns 7, 8, 9 and 10.
            If c > 6 And c < 11 Then
                PKeisan(0)
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lstTKubun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstTKubun.SelectedIndexChanged

        Try
            ' Label9 keeps the selected code as text, and gbBmp below compares against that text.
            Label9.Text = CStr(lstTKubun.SelectedValue)
            ' Cleared before refilling. If CInt fails on a non-numeric code, the exception is
            ' swallowed, the lookup list stays empty and gbBmp keeps its previous state.
            DsPaint1.PaintDB.Clear()
            taPaintDB.FillByKCode(DsPaint1.PaintDB, CInt(Label9.Text))

            '1110なら表示
            If Label9.Text = "1110" Or Label9.Text = "1815" Then
                gbBmp.Enabled = True
            Else
                gbBmp.Enabled = False
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dgvP_CurrentCellChanged(sender As Object, e As EventArgs) Handles dgvP.CurrentCellChanged
        Dim c As Integer = 0
        Dim r As Integer = 0

        Try
            ' With no current cell, c stays 0, so neither the column-9 copy nor gb2 applies and
            ' gb2 is disabled.
            c = dgvP.CurrentCell.ColumnIndex
            r = dgvP.CurrentCell.RowIndex

        Catch ex As Exception


        End Try


        Try

            Select Case c

                ' With chkAll checked, moving into column 7 or 8 overwrites column 9 of the same
                ' row with the text of txtZr.
                Case Is = 7
                    If (chkAll.Checked = True) Then
                        dgvP(9, r).Value = txtZr.Text
                    End If

                Case Is = 8
                    If (chkAll.Checked = True) Then
                        dgvP(9, r).Value = txtZr.Text
                    End If

            End Select

        Catch ex As Exception

        End Try

        Try
            ' gb2 is usable only while column 3 is current, the column that the lookup copy and
            ' the two add buttons also require.
            If c = 3 Then
                gb2.Enabled = True
            Else
                gb2.Enabled = False
            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub dgvP_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgvP.CellEndEdit

        Dim c As Integer = 0
        ' Read outside any Try, so this line throws if the grid has no current cell when editing
        ' ends.
        c = Me.dgvP.CurrentCell.ColumnIndex

        Try

            ' Same column range as in CellParsing. Recalculation runs once more when editing
            ' finishes.
            If c > 6 And c < 11 Then
                PKeisan(0)
            End If

        Catch ex As Exception

        End Try

        Try
            ' Detaches the key filter added in EditingControlShowing. The same editing control can
            ' be shown again, so without this removal each new edit would add another subscription
            ' and every key would be checked several times.
            RemoveHandler dgvP_TextEditCtrl.KeyPress, AddressOf dgvP_TextEditCtrl_KeyPress
        Catch ex As Exception

        End Try

    End Sub

    Private Sub dgvPaintDB_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvPaintDB.CellContentClick

        Dim S As String = Nothing
        Dim r As Integer = 0
        Dim s1 As String = Nothing
        Dim s2 As String = Nothing
        Dim prc As Integer = -1
        Dim clm As Integer = -1

        ' The wait cursor is reset at the end whether or not the copy runs.
        Cursor = Cursors.WaitCursor


        Try

            ' If dgvP has no current cell, clm stays -1 and nothing is copied.
            prc = Me.dgvP.CurrentCell.RowIndex
            clm = Me.dgvP.CurrentCell.ColumnIndex

        Catch ex As Exception

        End Try

        ' Copies only while column 3 of dgvP is current. A click in the lookup list does nothing
        ' otherwise.
        If clm = 3 Then

            Try

                r = Me.dgvPaintDB.CurrentCell.RowIndex

                ' Lookup columns 0 and 1 go to grid columns 1 and 0 respectively (swapped), and
                ' lookup column 3 goes into the current cell.
                s2 = Me.dgvPaintDB(0, r).Value.ToString
                s1 = Me.dgvPaintDB(1, r).Value.ToString

                S = Me.dgvPaintDB(3, r).Value.ToString


                ' Any empty lookup cell makes ToString throw before this line, so the grid row is
                ' then left unchanged.
                Me.dgvP.CurrentCell.Value = S

                Me.dgvP(0, prc).Value = s1
                Me.dgvP(1, prc).Value = s2
            Catch ex As Exception

            End Try


        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub btnPSort_Click(sender As Object, e As EventArgs) Handles btnPSort.Click


        Dim flg As Boolean = True

        Dim rc As Integer = 0 '一覧の行数
        Dim S As String = Nothing

        Dim cp As Integer
        Dim sr As Integer = 0 '書き戻す並べ替え済みの行
        Dim Hprc As Integer = 0
        Dim pno As Integer = 0
        Dim Pnm As String = Nothing
        Dim Bui As String = Nothing
        Dim Huzai As String = Nothing
        Dim Hani As String = Nothing
        Dim ets As String = Nothing
        Dim ps As Single = 0
        Dim ko As Long = 0
        Dim zr2 As Single = 0
        Dim ziz As Long = 0

        ' Counts every grid row. A last row whose column 0 is blank or missing is dropped from the
        ' count below.
        rc = Me.dgvP.RowCount
        Try
            S = Me.dgvP(0, rc - 1).Value.ToString
        Catch ex As Exception
            S = Nothing
        End Try

        If S = Nothing Then
            rc = rc - 1
        End If

        ' dt and srtDt are form-level tables. Both are reset to Nothing at the end, so they hold
        ' data only during this method.
        dt = New DataTable
        With dt

            Try
                ' The typed columns let the later Select sort KCode and PNo numerically instead of
                ' as text.
                .Columns.Add("KCode", GetType(Integer))
                .Columns.Add("PNo", GetType(Integer))
                .Columns.Add("bui", GetType(String))
                .Columns.Add("buhinName", GetType(String))
                .Columns.Add("buhin", GetType(String))
                .Columns.Add("Hani", GetType(String))
                .Columns.Add("ets", GetType(String))
                .Columns.Add("sisuu", GetType(Single))
                .Columns.Add("koutin", GetType(Long))
                .Columns.Add("ZR", GetType(Single))
                .Columns.Add("Zairyou", GetType(Long))

                For cp = 0 To (rc - 1)
                    ' Rows whose column 0 is Nothing are skipped and never sorted.
                    If Me.dgvP(0, cp).Value IsNot Nothing Then

                        Try
                            ' Each cell is converted on its own. A value that fails to convert
                            ' becomes 0 for numbers or Nothing for text, and that converted value
                            ' is what gets written back.
                            Hprc = CInt(Me.dgvP(0, cp).Value)
                        Catch ex As Exception
                            Hprc = 0
                        End Try
                        Try

                            pno = CInt(Me.dgvP(1, cp).Value)
                        Catch ex As Exception
                            pno = 0
                        End Try

                        Try
                            Bui = CStr(Me.dgvP(2, cp).Value)
                        Catch ex As Exception
                            Bui = Nothing
                        End Try
                        Try
                            Pnm = CStr(Me.dgvP(3, cp).Value)
                        Catch ex As Exception
                            Pnm = Nothing
                        End Try
                        Try

                            Huzai = CStr(Me.dgvP(4, cp).Value)
                        Catch ex As Exception
                            Huzai = Nothing
                        End Try
                        Try
                            Hani = CStr(Me.dgvP(5, cp).Value)
                        Catch ex As Exception
                            Hani = Nothing
                        End Try
                        Try
                            ets = CStr(Me.dgvP(6, cp).Value)
                        Catch ex As Exception
                            ets = Nothing
                        End Try
                        Try
                            ps = CSng(Me.dgvP(7, cp).Value)
                        Catch ex As Exception
                            ps = 0
                        End Try

                        Try
                            ko = CLng(Me.dgvP(8, cp).Value)

                        Catch ex As Exception
                            ko = 0
                        End Try

                        Try

                            zr2 = CSng(Me.dgvP(9, cp).Value)

                        Catch ex As Exception
                            zr2 = 0
                        End Try
                        Try
                            ziz = CLng(Me.dgvP(10, cp).Value)

                        Catch ex As Exception
                            ziz = 0
                        End Try
                        ' Column order here must match the indexes 0 to 10 used in the write-back
                        ' loops.
                        .Rows.Add(Hprc, pno, Bui, Pnm, Huzai, Hani, ets, ps, ko, zr2, ziz)

                    End If
                Next

            Catch ex As Exception
                ' Any failure while building the table is reported in a message box. The sort
                ' still runs on the rows added so far.
                MsgBox(ex.ToString)

            End Try

        End With

        srtDt = New DataTable
        ' Clone copies only the column layout, so srtDt starts empty and is filled in sorted order
        ' by ImportRow.
        srtDt = dt.Clone

        ' chk2 chooses the KCode direction, and PNo is always ascending. For rows (KCode, PNo) =
        ' (2,5), (1,3), (2,1), checked gives (2,1), (2,5), (1,3), and unchecked gives (1,3),
        ' (2,1), (2,5).
        Select Case chk2.Checked
            Case Is = True
                ' flg is set True above and never changed, so this branch always runs when chk2 is
                ' checked.
                If flg = True Then

                    Try


                        Dim rows As DataRow() = dt.Select(Nothing, "KCode DESC,PNo ASC")
                        For Each HRow As DataRow In rows
                            srtDt.ImportRow(HRow)
                        Next

                        ' The sorted rows go back in order into the grid rows that were read, and
                        ' all eleven columns are overwritten. A row skipped above keeps its place.
                        For cp = 0 To (rc - 1)
                            ' sr counts only the written rows, so the n-th non-skipped grid row
                            ' receives the n-th sorted row.
                            If Me.dgvP(0, cp).Value Is Nothing Then Continue For
                            Me.dgvP(0, cp).Value = srtDt.Rows(sr)(0)
                            Me.dgvP(1, cp).Value = srtDt.Rows(sr)(1)
                            Me.dgvP(2, cp).Value = srtDt.Rows(sr)(2)
                            Me.dgvP(3, cp).Value = srtDt.Rows(sr)(3)
                            Me.dgvP(4, cp).Value = srtDt.Rows(sr)(4)
                            Me.dgvP(5, cp).Value = srtDt.Rows(sr)(5)
                            Me.dgvP(6, cp).Value = srtDt.Rows(sr)(6)

                            Me.dgvP(7, cp).Value = srtDt.Rows(sr)(7)

                            Me.dgvP(8, cp).Value = srtDt.Rows(sr)(8)
                            Me.dgvP(9, cp).Value = srtDt.Rows(sr)(9) '20190306

                            Me.dgvP(10, cp).Value = srtDt.Rows(sr)(10)
                            sr = sr + 1
                        Next

                    Catch ex As Exception

                    End Try

                End If

            Case Else

                Try


                    ' Ascending on both keys. An exception during write-back is swallowed and
                    ' leaves the rows written so far in place.
                    Dim rows As DataRow() = dt.Select(Nothing, "KCode ASC,PNo ASC")
                    For Each HRow As DataRow In rows
                        srtDt.ImportRow(HRow)
                    Next

                    For cp = 0 To (rc - 1)
                        If Me.dgvP(0, cp).Value Is Nothing Then Continue For
                        Me.dgvP(0, cp).Value = srtDt.Rows(sr)(0)
                        Me.dgvP(1, cp).Value = srtDt.Rows(sr)(1)
                        Me.dgvP(2, cp).Value = srtDt.Rows(sr)(2)
                        Me.dgvP(3, cp).Value = srtDt.Rows(sr)(3)
                        Me.dgvP(4, cp).Value = srtDt.Rows(sr)(4)
                        Me.dgvP(5, cp).Value = srtDt.Rows(sr)(5)
                        Me.dgvP(6, cp).Value = srtDt.Rows(sr)(6)

                        Me.dgvP(7, cp).Value = srtDt.Rows(sr)(7)

                        Me.dgvP(8, cp).Value = srtDt.Rows(sr)(8)
                        Me.dgvP(9, cp).Value = srtDt.Rows(sr)(9) '20190306
                        Me.dgvP(10, cp).Value = srtDt.Rows(sr)(10)
                        sr = sr + 1
                    Next

                Catch ex As Exception

                End Try


        End Select
        ' Released so the next sort rebuilds both tables from the grid.
        dt = Nothing
        srtDt = Nothing

    End Sub

    Private Sub dgvP_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles dgvP.EditingControlShowing
        Try
            ' A non-text editing control makes this cast throw. No filter is attached then, and
            ' the field keeps its earlier control.
            dgvP_TextEditCtrl = CType(e.Control, DataGridViewTextBoxEditingControl)

            AddHandler dgvP_TextEditCtrl.KeyPress, AddressOf dgvP_TextEditCtrl_KeyPress

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Filters keys typed into a grid cell by column. Because And binds tighter than Or, a key is
    ''' rejected when it is between 32 and 44, above '9' (57), or '/' (47). Digits, '-', '.' and
    ''' control keys such as Backspace pass through.
    ''' </summary>
    Private Sub dgvP_TextEditCtrl_KeyPress(sender As Object, e As KeyPressEventArgs)

        Dim c As Integer = 0
        Dim r As Integer = 0

        Try
            c = dgvP.CurrentCell.ColumnIndex
            r = dgvP.CurrentCell.RowIndex
        Catch ex As Exception

        End Try


        Select Case c
            ' Columns 7 and 9 accept decimals. For example, '5' (53) and '.' (46) pass, while 'a'
            ' (97) and '+' (43) beep and are dropped.
            Case 7, 9

                If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) _
           Or e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Then
                    Beep()
                    e.Handled = True
                    Exit Sub
                End If
            Case 8

                ' Column 8 also rejects '.', so only whole numbers can be typed.
                If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) _
                  Or e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Or e.KeyChar = Chr(46) Then
                    Beep()
                    e.Handled = True
                    Exit Sub
                End If
                ' Any accepted key in column 8, Backspace included, clears column 7 of the same
                ' row, so the two columns are never both filled by typing.
                Me.dgvP(7, r).Value = ""

            Case Is = 10

                ' Column 10 takes whole numbers only, and any accepted key clears column 9 of its
                ' row in the same way.
                If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) _
                   Or e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Or e.KeyChar = Chr(46) Then
                    Beep()
                    e.Handled = True
                    Exit Sub
                End If
                Me.dgvP(9, r).Value = ""
        End Select

    End Sub


    ''' <summary>
    ''' A count of 0 empties and locks both boxes of a pair. Any other value only unlocks them and
    ''' keeps their text.
    ''' </summary>
    Private Sub setEnbl(nm1 As NumericUpDown, t1 As TextBox, t2 As TextBox)

        Select Case nm1.Value
            Case Is = 0

                t1.Text = Nothing
                t2.Text = Nothing
                t1.Enabled = False
                t2.Enabled = False
            Case Else
                t1.Enabled = True
                t2.Enabled = True
        End Select
    End Sub

    Private Sub btnTipAdd_Click(sender As Object, e As EventArgs) Handles btnTipAdd.Click
        Dim S As String = Nothing
        Dim r As Integer = -1
        Dim c As Integer = -1
        Dim r1 As Integer
        Try
            r = Me.dgvP.CurrentCell.RowIndex
            c = Me.dgvP.CurrentCell.ColumnIndex
        Catch ex As Exception

        End Try

        ' Works only while column 3 of dgvP is current, and writes the label into column 6 of that
        ' row.
        If c = 3 Then

            Try

                ' If dgvPaintDB has no current cell, this throws and column 6 is left unchanged.
                r1 = Me.dgvPaintDB.CurrentCell.RowIndex

                ' If neither radio button is checked, S stays Nothing and column 6 is cleared.
                If rdoTipRof.Checked = True Then
                    S = "定隠蔽塗料加算 ルーフ"
                ElseIf rdoTipRofEx.Checked = True Then
                    S = "定隠蔽塗料加算 ルーフ以外"
                End If

                Me.dgvP(6, r).Value = S
            Catch ex As Exception

            End Try


        End If

    End Sub

    Private Sub rdoTipNot_CheckedChanged(sender As Object, e As EventArgs) Handles rdoTipNot.CheckedChanged
        ' While rdoTipNot is selected the add button is off, so btnTipAdd normally runs with one
        ' of the other two options chosen.
        If rdoTipNot.Checked = True Then
            btnTipAdd.Enabled = False
        Else
            btnTipAdd.Enabled = True
        End If
    End Sub

    '2コートソリッド加算
    Private Sub btn2CsAdd_Click(sender As Object, e As EventArgs) Handles btn2CsAdd.Click

        Dim S As String = Nothing
        Dim r As Integer = -1
        Dim c As Integer = -1

        Try
            r = Me.dgvP.CurrentCell.RowIndex
            c = Me.dgvP.CurrentCell.ColumnIndex
        Catch ex As Exception

        End Try

        ' Same rules as btnTipAdd: column 3 must be current, the lookup list needs a current cell,
        ' and the label goes into column 6.
        If c = 3 Then

            Try
                Dim r1 As Integer = Me.dgvPaintDB.CurrentCell.RowIndex
                If Me.rdo2CsRof.Checked = True Then
                    S = "２コートソリッド加算 ルーフ"
                ElseIf Me.rdo2CsRofEx.Checked = True Then
                    S = "２コートソリッド加算 ルーフ以外"
                End If
                Me.dgvP(6, r).Value = S

            Catch ex As Exception

            End Try


        End If
    End Sub

    Private Sub rdo2CsNot_CheckedChanged(sender As Object, e As EventArgs) Handles rdo2CsNot.CheckedChanged
        ' Disables btn2CsAdd while the "not" option is selected, matching rdoTipNot for the other
        ' button.
        If rdo2CsNot.Checked = True Then
            btn2CsAdd.Enabled = False
        Else
            btn2CsAdd.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Formats a pair of boxes when one is left. With flg 1 the index in txt_sisu gives the amount
    ''' in txtNm, and with flg 2 only the amount text is reformatted.
    ''' </summary>
    Private Sub stKey(txt_sisu As TextBox, txtNm As TextBox, flg As Short)
        Dim p1 As String = Nothing
        Dim p2 As Long
        ' The rate comes from g_Denpyo at call time, so an index left after a rate change is
        ' priced at the new rate.
        Dim TRate As Integer = g_Denpyo.PRate
        Dim GKes As New classCalculation.GoukeiKeisan
        Dim t1Su As Long = 0
        Dim t1K As Double = 0

        Try
            Select Case flg

                Case Is = 1
                    If txt_sisu.Text <> Nothing Then
                        p1 = Nothing
                        Try
                            p1 = txt_sisu.Text
                            ' Only the index and the rate are passed, with 0 for the last two
                            ' arguments. "#,###" shows 12345 as "12,345" and shows an amount of 0
                            ' as an empty box.
                            p2 = GKes.koutin(CDbl(p1), TRate, 0, 0)
                            ' This write fires the amount box's TextChanged handler, which refreshes
                            ' lblFSum (lblKsoSum for txtKksK, txtTipK and txt2KsK).
                            txtNm.Text = p2.ToString("#,###")

                        Catch ex As Exception

                        End Try

                    End If

                    ' Reformats the index to two decimals, for example "1.5" becomes "1.50". Any
                    ' failure here is swallowed and the text stays as typed.
                    t1K = CDbl(p1)
                    txt_sisu.Text = t1K.ToString("F2")

                Case Is = 2
                    ' Rewrites the amount with digit grouping. Text that CLng cannot read is left
                    ' unchanged.
                    t1Su = CLng(txtNm.Text)
                    txtNm.Text = t1Su.ToString("#,###")

            End Select


        Catch ex As Exception

        End Try
    End Sub

    Private Sub num2T_ValueChanged(sender As Object, e As EventArgs) Handles num2T.ValueChanged
        ' A count of 0 in num2T clears and locks both 2T boxes.
        Call setEnbl(num2T, txt2TS, txt2TK)

    End Sub

    Private Sub txt2TS_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt2TS.KeyPress
        ' Index box accepts digits, '-', '.' and control keys, the same rule as grid columns 7 and
        ' 9.
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) _
 Or e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Then
            Beep()
            e.Handled = True
            Exit Sub
        End If

    End Sub

    Private Sub txt2TS_Leave(sender As Object, e As EventArgs) Handles txt2TS.Leave
        Call stKey(txt2TS, txt2TK, 1)

    End Sub

    Private Sub txt2TK_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt2TK.KeyPress
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) _
                   Or e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Or e.KeyChar = Chr(46) Then
            Beep()
            e.Handled = True
            Exit Sub
        End If
        ' Typing an amount directly clears the index, so the typed amount no longer matches a
        ' stale index.
        Me.txt2TS.Text = ""

    End Sub

    Private Sub txt2TK_Leave(sender As Object, e As EventArgs) Handles txt2TK.Leave
        ' flg 2 only reformats the typed amount and never derives an index from it.
        Call stKey(txt2TS, txt2TK, 2)

    End Sub

    Private Sub txt2TK_TextChanged(sender As Object, e As EventArgs) Handles txt2TK.TextChanged

        ' Runs on every change, including the writes stKey makes, so lblFSum follows both typed
        ' and derived amounts.
        Me.lblFSum.Text = Me.sumFs().ToString("#,###")
    End Sub

    Private Sub numDs_ValueChanged(sender As Object, e As EventArgs) Handles numDs.ValueChanged
        Call setEnbl(numDs, txtDsS, txtDsK)

        ' Besides the index and amount pair, txtDsZ is unlocked only for a positive count, and a
        ' count of 0 also empties it.
        Select Case Me.numDs.Value
            Case Is > 0
                Me.txtDsZ.Enabled = True
            Case Else
                Me.txtDsZ.Text = Nothing
                Me.txtDsZ.Enabled = False
        End Select
    End Sub

    Private Sub txtDsS_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDsS.KeyPress
        ' This filter has no Exit Sub, but nothing follows the If, so it behaves the same as the
        ' other index filters.
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) _
             Or e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Then
            Beep()
            e.Handled = True
        End If

    End Sub

    Private Sub txtDsS_Leave(sender As Object, e As EventArgs) Handles txtDsS.Leave
        Call stKey(txtDsS, txtDsK, 1)

    End Sub

    Private Sub txtDsK_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDsK.KeyPress
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) _
                              Or e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Or e.KeyChar = Chr(46) Then
            Beep()
            e.Handled = True
            Exit Sub
        End If

        ' As with txt2TK, typing an amount clears the matching index box.
        Me.txtDsS.Text = ""
    End Sub

    Private Sub txtDsK_Leave(sender As Object, e As EventArgs) Handles txtDsK.Leave
        Call stKey(txtDsS, txtDsK, 2)
    End Sub

    Private Sub txtDsK_TextChanged(sender As Object, e As EventArgs) Handles txtDsK.TextChanged
        ' Keeps lblFSum current whenever txtDsK changes, whether typed or set by stKey.
        Me.lblFSum.Text = Me.sumFs().ToString("#,###")

    End Sub

    Private Sub txtDsZ_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDsZ.KeyPress
        ' Whole numbers only.
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) _
            Or e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Or e.KeyChar = Chr(46) Then
            Beep()
            e.Handled = True

        End If
    End Sub

    Private Sub txtDsZ_Leave(sender As Object, e As EventArgs) Handles txtDsZ.Leave
        Dim zSu As Long = 0

        Try
            ' Empty or unreadable text leaves the box as typed. A value of 0 shows as blank after
            ' "#,###".
            zSu = CLng(txtDsZ.Text)
            txtDsZ.Text = zSu.ToString("#,###")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub numBs_ValueChanged(sender As Object, e As EventArgs) Handles numBs.ValueChanged
        Call setEnbl(numBs, txtBsS, txtBsK)

        ' Same pattern as numDs: txtBsZ is usable only for a positive count.
        Select Case Me.numBs.Value
            Case Is > 0
                Me.txtBsZ.Enabled = True
            Case Else
                Me.txtBsZ.Text = Nothing
                Me.txtBsZ.Enabled = False
        End Select


    End Sub

    Private Sub txtBsS_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBsS.KeyPress
        ' Index filter, decimals allowed.
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) _
             Or e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Then
            Beep()
            e.Handled = True
        End If

    End Sub

    Private Sub txtBsS_Leave(sender As Object, e As EventArgs) Handles txtBsS.Leave
        Call stKey(txtBsS, txtBsK, 1)

    End Sub

    Private Sub txtBsK_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBsK.KeyPress
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) _
                              Or e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Or e.KeyChar = Chr(46) Then
            Beep()
            e.Handled = True
            Exit Sub
        End If
        ' Typing an amount clears the index box.
        Me.txtBsS.Text = ""

    End Sub

    Private Sub txtBsK_Leave(sender As Object, e As EventArgs) Handles txtBsK.Leave
        Call stKey(txtBsS, txtBsK, 2)

    End Sub

    Private Sub txtBsK_TextChanged(sender As Object, e As EventArgs) Handles txtBsK.TextChanged
        ' Recomputes lblFSum on every change.
        Me.lblFSum.Text = Me.sumFs().ToString("#,###")

    End Sub

    Private Sub txtBsZ_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBsZ.KeyPress
        ' Whole numbers only.
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) _
            Or e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Or e.KeyChar = Chr(46) Then
            Beep()
            e.Handled = True

        End If
    End Sub

    Private Sub txtBsZ_Leave(sender As Object, e As EventArgs) Handles txtBsZ.Leave
        Dim zSu As Long = 0

        Try
            ' Reformats with grouping. Unreadable text is left as typed.
            zSu = CLng(txtBsZ.Text)
            txtBsZ.Text = zSu.ToString("#,###")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub numSl_ValueChanged(sender As Object, e As EventArgs) Handles numSl.ValueChanged
        ' numSl drives txtSiS and txtSiK, and its extra box is txtSlZ.
        Call setEnbl(numSl, txtSiS, txtSiK)

        Select Case Me.numSl.Value
            Case Is > 0
                Me.txtSlZ.Enabled = True
            Case Else
                Me.txtSlZ.Text = Nothing
                Me.txtSlZ.Enabled = False
        End Select

    End Sub

    Private Sub txtSiS_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSiS.KeyPress
        ' Index filter, decimals allowed.
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) _
             Or e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Then
            Beep()
            e.Handled = True
        End If

    End Sub

    Private Sub txtSiS_Leave(sender As Object, e As EventArgs) Handles txtSiS.Leave
        Call stKey(txtSiS, txtSiK, 1)

    End Sub

    Private Sub txtSiK_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSiK.KeyPress
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) _
               Or e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Or e.KeyChar = Chr(46) Then
            Beep()
            e.Handled = True
            Exit Sub
        End If
        ' Typing an amount clears the index box.
        Me.txtSiS.Text = ""

    End Sub

    Private Sub txtSiK_Leave(sender As Object, e As EventArgs) Handles txtSiK.Leave
        Call stKey(txtSiS, txtSiK, 2)

    End Sub

    Private Sub txtSiK_TextChanged(sender As Object, e As EventArgs) Handles txtSiK.TextChanged
        ' Unlike the other amount boxes, a failure in sumFs sets lblFSum to "0" instead of
        ' raising.
        Try
            Me.lblFSum.Text = Me.sumFs().ToString("#,###")
        Catch ex As Exception
            Me.lblFSum.Text = "0"
        End Try


    End Sub

    Private Sub txtSlZ_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSlZ.KeyPress
        ' Whole numbers only.
        If e.KeyChar >= Chr(32) And e.KeyChar < Chr(45) _
     Or e.KeyChar > Chr(57) Or e.KeyChar = Chr(47) Or e.KeyChar = Chr(46) Then
            Beep()
            e.Handled = True
        End If
    End Sub

End Class

' Validates keystrokes in paired count and amount boxes, gates those boxes with check boxes and
' counters, and cascades every edit into running totals on the form. Amount boxes feed sumFs,
' sumKk and sumZr, which write lblFSum, lblKsoSum and lblZSUM. Column-10 edits in dgvP write
' lblPSum and lblZr1, and lblZr1 plus lblZSUM make lblZrSum. A text change on any of the four
' summary labels calls sbTotal unless flgEdit is True, and sbTotal writes agsSubTotal and calls
' Keisan. Tab page repaints reload the lookup tables and recompute the label sums.
Imports System.IO               '形式「File.WriteAllText」、「Directory.CreateDirectory」、名前空間隠し
Imports System.Xml              'システムにXML関係の名前空間を追加
Imports Microsoft.VisualBasic
Imports WellaTec.clsEx

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "プロパティ"
#End Region

#Region "処理ロジック"

    '******************************************************************************
    '売上変更欄処理

    'ボディーシーリング 材料費
    Private Sub txtSlZ_Leave(sender As Object, e As EventArgs) Handles txtSlZ.Leave
        Dim lo As Long = 0

        ' CLng failure, whether from an empty box or text that will not parse, falls through to 0.
        Try
            lo = CLng(txtSlZ.Text)
        Catch ex As Exception
            lo = 0
        End Try

        ' "#,###" has no required digit, so 0 is written as an empty string and the box ends up
        ' blank. The rewrite fires txtSlZ_TextChanged, which refreshes lblZSUM.
        txtSlZ.Text = lo.ToString("#,###")

    End Sub

    '防錆ワックス
    Private Sub numBw_ValueChanged(sender As Object, e As EventArgs) Handles numBw.ValueChanged
        ' setEnbl runs first. The Z (material cost) box is only usable while the count is above 0.
        setEnbl(numBw, txtBwS, txtBwK)

        If numBw.Value > 0 Then
            txtBwZ.Enabled = True
        Else
            ' Clearing the Z amount fires txtBwZ_TextChanged, so lblZSUM drops this value right
            ' away.
            txtBwZ.Text = Nothing
            txtBwZ.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Rejects codes 32 to 44 (space through comma), "/" and everything above "9". Only digits,
    ''' "-", "." and control keys below 32, such as Backspace, get through. Rejected keys beep and
    ''' are swallowed through e.Handled. txtBkS, txtKksS, txtTipS and txt2SS use the same filter.
    ''' </summary>
    Private Sub txtBwS_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBwS.KeyPress
        If (e.KeyChar >= Chr(32) And e.KeyChar < Chr(45)) Or _
                 (e.KeyChar > Chr(57)) Or _
                 (e.KeyChar = Chr(47)) Then
            Beep()
            e.Handled = True
        End If
    End Sub
    Private Sub txtBwS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBwS.Leave
        ' Each pair calls stKey with 1 from its S box's Leave and with 2 from its K box's Leave.
        stKey(txtBwS, txtBwK, 1)
    End Sub
    Private Sub txtBwK_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBwK.KeyPress
        ' Same filter as the S box but "." is also rejected, so only digits, "-" and control keys
        ' pass.
        If (e.KeyChar >= Chr(32) And e.KeyChar < Chr(45)) Or _
                 (e.KeyChar > Chr(57)) Or _
                 (e.KeyChar = Chr(47)) Or (e.KeyChar = Chr(46)) Then
            Beep()
            e.Handled = True
        Else
            ' Any accepted key, Backspace included, clears the S box of the pair. Typing in the
            ' amount box therefore discards the S entry, and every K box handler repeats this.
            txtBwS.Text = ""
        End If
    End Sub
    Private Sub txtBwK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBwK.Leave
        stKey(txtBwS, txtBwK, 2)
    End Sub
    ''' <summary>
    ''' Of the six boxes sumFs reads, this file refreshes lblFSum on text changes only for txtBwK
    ''' and txtBkK, plus on each TabPage6 repaint.
    ''' </summary>
    Private Sub txtBwK_TextChanged(sender As Object, e As EventArgs) Handles txtBwK.TextChanged
        ' sumFs reads six amount boxes. A box that is empty or will not convert to Long counts as 0.
        lblFSum.Text = sumFs.ToString("#,###")
    End Sub
    '材料費
    Private Sub txtBwZ_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBwZ.KeyPress
        ' Uses the K-box filter (digits, "-", control keys) but clears no other box.
        If (e.KeyChar >= Chr(32) And e.KeyChar < Chr(45)) Or _
         (e.KeyChar > Chr(57)) Or _
         (e.KeyChar = Chr(47)) Or (e.KeyChar = Chr(46)) Then
            Beep()
            e.Handled = True
        End If
    End Sub
    Private Sub txtBwZ_Leave(sender As Object, e As EventArgs) Handles txtBwZ.Leave
        Dim lo As Long = 0
        Try
            ' The Long is assigned from Text by implicit conversion. Blank or unparsable text
            ' throws and is caught as 0, which "#,###" then writes back as an empty box.
            lo = txtBwZ.Text
        Catch ex As Exception
            lo = 0
        End Try
        txtBwZ.Text = lo.ToString("#,###")
    End Sub

    'ブース加算
    Private Sub chkBt_CheckedChanged(sender As Object, e As EventArgs) Handles chkBt.CheckedChanged
        Dim flg As Boolean = True
        Dim lo As Boolean = chkBt.Checked

        Select Case lo
            Case False 'チェックなし
                ' Disabling txtBkS first fires txtBkS_EnabledChanged, which already clears txtBkK.
                ' Clearing txtBkK fires txtBkK_TextChanged, so lblFSum drops the booth amount.
                txtBkS.Enabled = False
                txtBkK.Enabled = False
                txtBkS.Text = Nothing
                txtBkK.Text = Nothing
            Case flg 'チェックあり
                ' Enabling txtBkS fires txtBkS_EnabledChanged. Because the uncheck branch cleared
                ' the box, stKey runs there only if something refilled txtBkS in the meantime.
                txtBkS.Enabled = True
                txtBkK.Enabled = True
        End Select

    End Sub
    Private Sub txtBkS_EnabledChanged(sender As Object, e As EventArgs) Handles txtBkS.EnabledChanged
        If txtBkS.Enabled = False Then
            txtBkK.Text = Nothing
        Else
            Dim lo As String = txtBkS.Text

            ' A String compared with Nothing treats "" as Nothing, so an empty box skips stKey.
            If lo <> Nothing Then
                stKey(txtBkS, txtBkK, 1)
            End If

        End If

    End Sub
    Private Sub txtBkS_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBkS.KeyPress
        If (e.KeyChar >= Chr(32) And e.KeyChar < Chr(45)) Or _
                 (e.KeyChar > Chr(57)) Or _
                 (e.KeyChar = Chr(47)) Then
            Beep()
            e.Handled = True
        End If
    End Sub
    Private Sub txtBkS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBkS.Leave
        stKey(txtBkS, txtBkK, 1)
    End Sub
    Private Sub txtBkK_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBkK.KeyPress
        If (e.KeyChar >= Chr(32) And e.KeyChar < Chr(45)) Or _
                 (e.KeyChar > Chr(57)) Or _
                 (e.KeyChar = Chr(47)) Or (e.KeyChar = Chr(46)) Then
            Beep()
            e.Handled = True
        Else
            txtBkS.Text = ""
        End If
    End Sub
    Private Sub txtBkK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBkK.Leave
        stKey(txtBkS, txtBkK, 2)
    End Sub
    Private Sub txtBkK_TextChanged(sender As Object, e As EventArgs) Handles txtBkK.TextChanged
        lblFSum.Text = sumFs.ToString("#,###")
    End Sub

    '基礎加算
    Private Sub numKks_ValueChanged(sender As Object, e As EventArgs) Handles numKks.ValueChanged
        ' Unlike numBw, this counter has no material-cost box to gate.
        setEnbl(numKks, txtKksS, txtKksK)
    End Sub
    Private Sub txtKksS_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKksS.KeyPress
        If (e.KeyChar >= Chr(32) And e.KeyChar < Chr(45)) Or _
                 (e.KeyChar > Chr(57)) Or _
                 (e.KeyChar = Chr(47)) Then
            Beep()
            e.Handled = True
        End If
    End Sub
    Private Sub txtKksS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKksS.Leave
        stKey(txtKksS, txtKksK, 1)
    End Sub
    Private Sub txtKksK_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKksK.KeyPress
        If (e.KeyChar >= Chr(32) And e.KeyChar < Chr(45)) Or _
                 (e.KeyChar > Chr(57)) Or _
                 (e.KeyChar = Chr(47)) Or (e.KeyChar = Chr(46)) Then
            Beep()
            e.Handled = True
        Else
            txtKksS.Text = ""
        End If
    End Sub
    Private Sub txtKksK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKksK.Leave
        stKey(txtKksS, txtKksK, 2)
    End Sub

    '低隠蔽加算
    Private Sub chkTipS_CheckedChanged(sender As Object, e As EventArgs) Handles chkTipS.CheckedChanged
        Dim flg As Boolean = True
        Dim lo As Boolean = chkTipS.Checked

        Select Case lo
            Case False 'チェックなし
                ' Follows the same pattern as chkBt, but txtTipS has no EnabledChanged handler
                ' here, so re-checking does not rerun stKey. Clearing txtTipK fires
                ' txtTipK_TextChanged and refreshes lblKsoSum.
                txtTipS.Enabled = False
                txtTipK.Enabled = False
                txtTipS.Text = Nothing
                txtTipK.Text = Nothing
            Case flg 'チェックあり
                txtTipS.Enabled = True
                txtTipK.Enabled = True
        End Select

    End Sub
    Private Sub txtTipS_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTipS.KeyPress
        If (e.KeyChar >= Chr(32) And e.KeyChar < Chr(45)) Or _
                 (e.KeyChar > Chr(57)) Or _
                 (e.KeyChar = Chr(47)) Then
            Beep()
            e.Handled = True
        End If
    End Sub
    Private Sub txtTipS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTipS.Leave
        stKey(txtTipS, txtTipK, 1)
    End Sub
    Private Sub txtTipK_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTipK.KeyPress
        If (e.KeyChar >= Chr(32) And e.KeyChar < Chr(45)) Or _
                 (e.KeyChar > Chr(57)) Or _
                 (e.KeyChar = Chr(47)) Or (e.KeyChar = Chr(46)) Then
            Beep()
            e.Handled = True
        Else
            txtTipS.Text = ""
        End If
    End Sub
    Private Sub txtTipK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTipK.Leave
        stKey(txtTipS, txtTipK, 2)
    End Sub
    '２コートソリッド加算
    Private Sub chk2SS_CheckedChanged(sender As Object, e As EventArgs) Handles chk2SS.CheckedChanged
        Dim flg As Boolean = True
        Dim lo As Boolean = chk2SS.Checked

        Select Case lo
            Case False 'チェックなし
                txt2SS.Enabled = False
                txt2KsK.Enabled = False
                ' Same as the 低隠蔽 case: clearing these boxes refreshes lblKsoSum through
                ' txt2KsK_TextChanged.
                txt2SS.Text = Nothing
                txt2KsK.Text = Nothing
            Case flg 'チェックあり
                txt2SS.Enabled = True
                txt2KsK.Enabled = True
        End Select

    End Sub
    Private Sub txt2SS_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2SS.KeyPress
        If (e.KeyChar >= Chr(32) And e.KeyChar < Chr(45)) Or _
                 (e.KeyChar > Chr(57)) Or _
                 (e.KeyChar = Chr(47)) Then
            Beep()
            e.Handled = True
        End If
    End Sub
    Private Sub txt2SS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt2SS.Leave
        stKey(txt2SS, txt2KsK, 1)
    End Sub
    Private Sub txt2KsK_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2KsK.KeyPress
        If (e.KeyChar >= Chr(32) And e.KeyChar < Chr(45)) Or _
                 (e.KeyChar > Chr(57)) Or _
                 (e.KeyChar = Chr(47)) Or (e.KeyChar = Chr(46)) Then
            Beep()
            e.Handled = True
        Else
            txt2SS.Text = ""
        End If
    End Sub
    Private Sub txt2KsK_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt2KsK.Leave
        stKey(txt2SS, txt2KsK, 2)
    End Sub

    '売上展開処理
    Private Function sumFs() As Long
        ' Totals the six amount boxes as a Long for lblFSum. If toLng reads txtBwK as 3000 and
        ' txtBkK as 1500 and the rest are blank, the result is 4500, which shows as 4,500.
        Dim lo1 As Long = 0
        Dim lo2 As Long = 0
        Dim lo3 As Long = 0
        Dim lo4 As Long = 0
        Dim lo5 As Long = 0
        Dim lo6 As Long = 0

        ' "= Nothing" is true for an empty string, so a blank box counts as 0, and so does text
        ' that will not convert, such as a lone "-".
        If txt2TK.Text = Nothing Then
            lo1 = 0
        Else
            lo1 = toLng(txt2TK.Text)
        End If
        If txtDsK.Text = Nothing Then
            lo2 = 0
        Else
            lo2 = toLng(txtDsK.Text)
        End If
        If txtBsK.Text = Nothing Then
            lo3 = 0
        Else
            lo3 = toLng(txtBsK.Text)
        End If
        If txtSiK.Text = Nothing Then
            lo4 = 0
        Else
            lo4 = toLng(txtSiK.Text)
        End If
        If txtBwK.Text = Nothing Then
            lo5 = 0
        Else
            lo5 = toLng(txtBwK.Text)
        End If
        If txtBkK.Text = Nothing Then
            lo6 = 0
        Else
            lo6 = toLng(txtBkK.Text)
        End If
        Return lo1 + lo2 + lo3 + lo4 + lo5 + lo6
    End Function

    Private Function sumKk() As Long
        ' Totals the three surcharge amounts. Each of those boxes has its own TextChanged handler
        ' below that rewrites lblKsoSum.
        Dim lo1 As Long = 0
        Dim lo2 As Long = 0
        Dim lo3 As Long = 0

        ' Blank and non-numeric text count as 0, as in sumFs.
        If txtKksK.Text = Nothing Then
            lo1 = 0
        Else
            lo1 = toLng(txtKksK.Text)
        End If
        If txtTipK.Text = Nothing Then
            lo2 = 0
        Else
            lo2 = toLng(txtTipK.Text)
        End If
        If txt2KsK.Text = Nothing Then
            lo3 = 0
        Else
            lo3 = toLng(txt2KsK.Text)
        End If
        Return lo1 + lo2 + lo3
    End Function


    Private Function sumZr() As Long
        ' Totals the four material-cost boxes for lblZSUM. txtSlZ and txtBwZ may be blank after
        ' their Leave formatting turned 0 into "", and the blank check counts that as 0.
        Dim lo1 As Long = 0
        Dim lo2 As Long = 0
        Dim lo3 As Long = 0
        Dim lo4 As Long = 0

        If txtDsZ.Text = Nothing Then
            lo1 = 0
        Else
            lo1 = toLng(txtDsZ.Text)
        End If
        If txtBsZ.Text = Nothing Then
            lo2 = 0
        Else
            lo2 = toLng(txtBsZ.Text)
        End If
        If txtSlZ.Text = Nothing Then
            lo3 = 0
        Else
            lo3 = toLng(txtSlZ.Text)
        End If
        If txtBwZ.Text = Nothing Then
            lo4 = 0
        Else
            lo4 = toLng(txtBwZ.Text)
        End If
        Return lo1 + lo2 + lo3 + lo4

    End Function
    Private Sub txtKksK_TextChanged(sender As Object, e As EventArgs) Handles txtKksK.TextChanged
        ' These handlers recompute the full sum instead of adjusting it, so the label is right
        ' whichever box changed and however its text was set.
        lblKsoSum.Text = sumKk.ToString("#,###")
    End Sub
    Private Sub txtTipK_TextChanged(sender As Object, e As EventArgs) Handles txtTipK.TextChanged
        lblKsoSum.Text = sumKk.ToString("#,###")
    End Sub
    Private Sub txt2KsK_TextChanged(sender As Object, e As EventArgs) Handles txt2KsK.TextChanged
        lblKsoSum.Text = sumKk.ToString("#,###")
    End Sub
    Private Sub txtDsZ_TextChanged(sender As Object, e As EventArgs) Handles txtDsZ.TextChanged
        lblZSUM.Text = sumZr.ToString("#,###")
    End Sub
    Private Sub txtBsZ_TextChanged(sender As Object, e As EventArgs) Handles txtBsZ.TextChanged
        lblZSUM.Text = sumZr.ToString("#,###")
    End Sub
    Private Sub txtSlZ_TextChanged(sender As Object, e As EventArgs) Handles txtSlZ.TextChanged
        lblZSUM.Text = sumZr.ToString("#,###")
    End Sub
    Private Sub txtBwZ_TextChanged(sender As Object, e As EventArgs) Handles txtBwZ.TextChanged
        lblZSUM.Text = sumZr.ToString("#,###")
    End Sub

    'データグリッドビュー変化検知と計算式
    Private Sub dgvP_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvP.CellValueChanged
        ' sRows and sColmn start at -1, so if reading them throws, the column test fails and
        ' nothing is recalculated.
        Dim sRows As Integer = -1
        Dim sColmn As Integer = -1
        Dim lozr As Long = 0
        Dim losump As Long = 0

        Try
            sRows = dgvP.RowCount
            sColmn = e.ColumnIndex
        Catch ex As Exception

        End Try
        ''調整セルの場合に実行
        If sColmn = 10 Then
            ' The rescan runs only when a column-10 cell changes. It then totals column 8 into
            ' lblPSum and column 10 into lblZr1 over every row. An edit to column 8 alone leaves
            ' lblPSum as it was until a column-10 cell changes.
            For i = 0 To sRows - 1

                ' Each cell has its own Try, so a cell that fails to convert leaves out only itself.
                Try
                    losump = losump + CLng(dgvP.Item(8, i).Value)
                Catch ex As Exception
                End Try
                Try
                    lozr = lozr + CLng(dgvP.Item(10, i).Value)
                Catch ex As Exception
                End Try
            Next

            ' Example: column 8 holds 10000 and 5000, and column 10 holds 2000 and "". CLng("")
            ' throws, so that cell is skipped, lblPSum shows 15,000 and lblZr1 shows 2,000. A sum
            ' of 0 leaves the label empty.
            lblPSum.Text = losump.ToString("#,###")
            lblZr1.Text = lozr.ToString("#,###")
        End If

    End Sub

    '全体計処理
    Private Sub lblZr1_TextChanged(sender As Object, e As EventArgs) Handles lblZr1.TextChanged
        ' Sets lblZrSum to lblZr1 plus lblZSUM. Both come from "#,###", so a 0 arrives as "",
        ' whose conversion throws and is caught as 0. lblZSUM_TextChanged is identical, so a
        ' change on either side refreshes lblZrSum.
        Dim lozr As Long = 0
        Dim lozsum As Long = 0
        Dim loAll As Long = 0

        Try
            lozr = lblZr1.Text
        Catch ex As Exception
            lozr = 0
        End Try
        Try
            lozsum = lblZSUM.Text
        Catch ex As Exception
            lozsum = 0
        End Try
        loAll = lozr + lozsum
        ' Writing lblZrSum fires lblZrSum_TextChanged, which carries the change on to sbTotal.
        lblZrSum.Text = loAll.ToString("#,###")
    End Sub
    Private Sub lblZSUM_TextChanged(sender As Object, e As EventArgs) Handles lblZSUM.TextChanged
        Dim lozr As Long = 0
        Dim lozsum As Long = 0
        Dim loAll As Long = 0


        Try
            lozr = lblZr1.Text
        Catch ex As Exception
            lozr = 0
        End Try
        Try
            lozsum = lblZSUM.Text
        Catch ex As Exception
            lozsum = 0
        End Try
        loAll = lozr + lozsum

        lblZrSum.Text = loAll.ToString("#,###")

    End Sub
    Private Sub lblZrSum_TextChanged(sender As Object, e As EventArgs) Handles lblZrSum.TextChanged
        ' While flgEdit is True, none of these four labels triggers sbTotal. A label raises
        ' TextChanged only when its text actually differs, so a recompute that yields the same
        ' formatted value stops here.
        If flgEdit = False Then sbTotal()
    End Sub
    Private Sub lblFSum_TextChanged(sender As Object, e As EventArgs) Handles lblFSum.TextChanged
        If flgEdit = False Then sbTotal()
    End Sub
    Private Sub lblKsoSum_TextChanged(sender As Object, e As EventArgs) Handles lblKsoSum.TextChanged
        If flgEdit = False Then sbTotal()
    End Sub
    Private Sub lblPSum_TextChanged(sender As Object, e As EventArgs) Handles lblPSum.TextChanged
        If flgEdit = False Then sbTotal()
    End Sub


    ''' <summary>
    ''' 塗装の小計を agsSubTotal に書く：(5,1) 塗装工賃計 + 付加数値計、(6,1) 材料費合計、
    ''' (7,1) 基礎加算計、(8,1) その合計。続けて Keisan で (3,1) と agsTotal を更新する。
    ''' </summary>
    Private Sub sbTotal()
        ' If toLng reads lblPSum as 15000, lblFSum as 3000, lblZrSum as 2000 and lblKsoSum as
        ' 1000, the grid gets 18,000, 2,000, 1,000 and 21,000 in rows 5 to 8.
        Dim PaintSum As Long = toLng(lblPSum.Text) + toLng(lblFSum.Text)
        Dim PaintZairyo As Long = toLng(lblZrSum.Text)
        Dim PaintBump As Long = toLng(lblKsoSum.Text)

        With agsSubTotal
            ' Unlike "#,###" on the labels, "n0" writes 0 as "0", so the grid never shows a blank
            ' subtotal.
            .SetText(5, 1, PaintSum.ToString("n0"))
            .SetText(6, 1, PaintZairyo.ToString("n0"))
            .SetText(7, 1, PaintBump.ToString("n0"))
            .SetText(8, 1, (PaintSum + PaintZairyo + PaintBump).ToString("n0"))
        End With

        Keisan(1)
    End Sub

    Private Sub TabPage5_Paint(sender As Object, e As PaintEventArgs) Handles TabPage5.Paint
        ' 塗装作業のリストは空のときだけ読み込む
        If DsPaint1.TKubunDB.Count = 0 Then taTKubunDB.Fill(DsPaint1.TKubunDB)
        ' Paint runs on every redraw of the tab page, so the Count checks keep each table from
        ' being refilled on each repaint. A table that the adapter fills with zero rows is queried
        ' again on the next paint.
        If DsPaint1.PPKubun.Count = 0 Then taPPKubun.Fill(DsPaint1.PPKubun)
        If DsPaint1.PPSiz.Count = 0 Then taPPSiz.Fill(DsPaint1.PPSiz)
    End Sub

    Private Sub TabPage6_Paint(sender As Object, e As PaintEventArgs) Handles TabPage6.Paint
        ' All three label sums are recomputed on each repaint. Unchanged values raise no
        ' TextChanged, but a changed one reaches sbTotal through the label handlers.
        lblFSum.Text = sumFs.ToString("#,###")
        lblKsoSum.Text = sumKk.ToString("#,###")
        lblZSUM.Text = sumZr.ToString("#,###")
    End Sub

    Private Sub TabPage7_Paint(sender As Object, e As PaintEventArgs) Handles TabPage7.Paint
        ' stMeisaiP runs on every repaint of this tab page.
        stMeisaiP()
    End Sub

    '備考部分開発部分
    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click
        Dim txt1 As String = Nothing
        Dim txt2 As String = Nothing
        Dim txt3 As String = Nothing
        Dim txt As String = Nothing
        Dim r As Integer = 0

        ' Builds a remark for the current dgvP row and writes it to column 6.
        r = dgvP.CurrentRow.Index

        If rdoBmpL.Checked Then
            txt1 = "大型"
        Else
            txt1 = "標準"
        End If

        If rdoClr1.Checked Then
            txt2 = "一色"
        ElseIf rdoClrB.Checked Then
            txt2 = "黒ライン"
        ElseIf rdoClr2.Checked Then
            txt2 = "二色"
        End If

        If chkSibo.Checked Then
            txt3 = "/ 絞模様"
        Else
            txt3 = ""
        End If
        ' Example: large, two-colour and chkSibo checked give "大型 / 二色 / 絞模様". Standard and one
        ' colour without chkSibo give "標準 / 一色 " with a trailing space.
        txt = txt1 + " / " + txt2 + " " + txt3
        Try
            ' A failed write is swallowed, so the cell keeps its previous value.
            dgvP.Item(6, r).Value = txt
        Catch ex As Exception
        End Try
    End Sub

    '一時保存ボタン
    Private Sub btnPsave1_Click(sender As Object, e As EventArgs) Handles btnPsave1.Click, Button6.Click, Button8.Click
        ' Three buttons share this handler. The wait cursor and status text are set before
        ' onceSave and stPrn run in that order on the UI thread, and both are reset after them.
        Me.Cursor = Cursors.WaitCursor
        ss1_lbl3.Text = "一時保存中"
        onceSave()
        stPrn()
        ss1_lbl3.Text = Nothing
        Me.Cursor = Cursors.Default
    End Sub
#End Region

End Class

' Keeps the work-line grid DGV2 and its totals up to date: it filters keystrokes, reformats
' entered values, gives new rows a code and sorts the rows. It also computes the separate dgvP
' grid and fills a few list and combo lookups. When a DGV2 edit is committed, CellValueChanged
' reformats the value, then CellEndEdit calls Keisan(0) for columns 6 to 10. Keisan refreshes the
' column 7 or column 10 subtotal in agsSubTotal, writes the combined figure to agsTotal (1,1) and
' finishes with totleKeisan for discount, tax and the grand total. The editing textbox gets a
' KeyPress filter when editing starts and loses it when editing ends. btnSort_Click copies the
' grid into the dt field, sorts by BCode and code, and writes the rows back.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "ソートボタンClick「btnSort_Click」"
    Private Sub btnSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSort.Click

        ' Constant True, so the nested test in the chk1 branch passes whenever chk1 is checked:
        ' checked sorts BCode descending, unchecked sorts it ascending, and code ascending breaks
        ' ties in both.
        Dim ORDER_DESC As Boolean = True

        Dim lRows As Integer = 0
        Dim sVal0 As String
        Dim BCode As Integer = 0
        Dim Code As Integer = 0
        Dim Bui As String
        Dim Bhn As String
        Dim BhnNo As String
        Dim Saygo As String
        Dim Sisuu As Single = 0
        Dim Kotin As Long = 0
        Dim Tanka As Long = 0
        Dim Kosu As Single = 0
        Dim Keikei As Long = 0

        Me.Cursor = Cursors.WaitCursor

        lRows = Me.DGV2.RowCount

        '読み込む数量を最終行の手前まで とりあえず
        Try
            ' A Nothing value makes ToString throw, and an empty string also compares equal to
            ' Nothing in VB, so either case drops the last row from lRows. With no rows, index -1
            ' throws, lRows becomes -1 and the loops below run zero times.
            sVal0 = Me.DGV2.Item(0, lRows - 1).Value.ToString
        Catch exp As Exception
            sVal0 = Nothing
        End Try

        If sVal0 = Nothing Then
            lRows = lRows - 1
        End If

        'tableを生成し、列を追加
        dt = New DataTable
        With dt
            Try
                ' The column order matches grid columns 0 to 10, so the copy-back below can use
                ' the same index on both sides.
                .Columns.Add("BCode", GetType(Integer))
                .Columns.Add("code", GetType(Integer))
                .Columns.Add("bui", GetType(String))
                .Columns.Add("buhin", GetType(String))
                .Columns.Add("buhinNo", GetType(String))
                .Columns.Add("Sagyo", GetType(String))
                .Columns.Add("sisuu", GetType(Single))
                .Columns.Add("koutin", GetType(Long))
                .Columns.Add("tannka", GetType(Long))
                .Columns.Add("kosu", GetType(Single))
                .Columns.Add("buhinkei", GetType(Long))

                ' Reading stops at the first row whose code cell is Nothing; rows after it are not
                ' copied into dt.
                For i As Integer = 0 To lRows - 1

                    If DGV2.Item(0, i).Value Is Nothing Then 'nullだったら空白行とみなす

                        Exit For
                    End If

                    Try
                        ' Each cell is read in its own Try, so a value that will not convert falls
                        ' back to 0 or Nothing for that field only and the row is still added;
                        ' every path assigns each variable, so nothing carries over from the
                        ' previous row.
                        BCode = DGV2.Item(0, i).Value
                    Catch exp As Exception

                        BCode = 0
                    End Try


                    Try
                        Code = DGV2.Item(1, i).Value
                    Catch exp As Exception

                        Code = 0
                    End Try


                    Try
                        Bui = DGV2.Item(2, i).Value
                    Catch exp As Exception
                        Bui = Nothing
                    End Try

                    Try
                        Bhn = DGV2.Item(3, i).Value
                    Catch exp As Exception
                        Bhn = Nothing
                    End Try

                    Try
                        BhnNo = DGV2.Item(4, i).Value
                    Catch exp As Exception
                        BhnNo = Nothing
                    End Try

                    Try
                        Saygo = DGV2.Item(5, i).Value
                    Catch exp As Exception
                        Saygo = Nothing
                    End Try

                    Try
                        Sisuu = DGV2.Item(6, i).Value
                    Catch exp As Exception
                        Sisuu = 0#
                    End Try

                    Try
                        Kotin = DGV2.Item(7, i).Value
                    Catch exp As Exception
                        Kotin = 0
                    End Try

                    Try
                        Tanka = DGV2.Item(8, i).Value
                    Catch exp As Exception
                        Tanka = 0
                    End Try

                    Try
                        ' The quantity passes through Decimal before it is stored in the Single; a
                        ' blank or non-numeric quantity becomes 0.
                        Kosu = CType(DGV2.Item(9, i).Value, Decimal)
                    Catch exp As Exception
                        Kosu = 0#
                    End Try

                    Try
                        Keikei = DGV2.Item(10, i).Value
                    Catch exp As Exception
                        Keikei = 0
                    End Try

                    .Rows.Add(BCode, Code, Bui, Bhn, BhnNo, Saygo, Sisuu, Kotin, Tanka, Kosu, Keikei)

                Next

            Catch exp As Exception
                ' Only failures outside the per-cell Try blocks, such as in column creation or
                ' Rows.Add, reach this message box; rows added before the failure stay in dt.
                MsgBox(exp.ToString)

            End Try
        End With

        srtDt = New DataTable
        ' Clone copies only the schema, so srtDt starts empty and ImportRow fills it in sorted
        ' order.
        srtDt = dt.Clone

        If chk1.Checked Then
            If chk1.Checked = ORDER_DESC Then
                Try
                    ' A Nothing filter makes Select return every row of dt in sort order, e.g.
                    ' (BCode, code) pairs (3,5), (1,2), (3,1) come out as (3,1), (3,5), (1,2).
                    Dim r As DataRow
                    'Select でソート
                    For Each r In dt.Select(Nothing, "BCode DESC,code ASC")
                        srtDt.ImportRow(r)

                    Next

                    'srtDTをDGV2にコピー
                    For i As Integer = 0 To lRows - 1
                        ' The copy-back runs up to lRows; if dt has fewer rows, the first missing
                        ' srtDt row throws, the empty Catch ends the copy, and later grid rows
                        ' keep their contents.
                        DGV2.Item(0, i).Value = srtDt.Rows(i)(0)
                        DGV2.Item(1, i).Value = srtDt.Rows(i)(1)
                        DGV2.Item(2, i).Value = srtDt.Rows(i)(2)
                        DGV2.Item(3, i).Value = srtDt.Rows(i)(3)
                        DGV2.Item(4, i).Value = srtDt.Rows(i)(4)
                        DGV2.Item(5, i).Value = srtDt.Rows(i)(5)
                        DGV2.Item(6, i).Value = srtDt.Rows(i)(6)
                        DGV2.Item(7, i).Value = srtDt.Rows(i)(7)
                        DGV2.Item(8, i).Value = srtDt.Rows(i)(8)
                        DGV2.Item(9, i).Value = srtDt.Rows(i)(9)
                        DGV2.Item(10, i).Value = srtDt.Rows(i)(10)

                    Next

                Catch ex As Exception

                End Try

            End If

        Else
            Try
                Dim r As DataRow
                'Select でソート
                For Each r In dt.Select(Nothing, "BCode ASC,code ASC")
                    srtDt.ImportRow(r)

                Next

                'srtDTをDGV2にコピー
                For i As Integer = 0 To lRows - 1
                    ' Same copy-back as the descending branch; only the BCode direction in the
                    ' sort string differs.
                    DGV2.Item(0, i).Value = srtDt.Rows(i)(0)
                    DGV2.Item(1, i).Value = srtDt.Rows(i)(1)
                    DGV2.Item(2, i).Value = srtDt.Rows(i)(2)
                    DGV2.Item(3, i).Value = srtDt.Rows(i)(3)
                    DGV2.Item(4, i).Value = srtDt.Rows(i)(4)
                    DGV2.Item(5, i).Value = srtDt.Rows(i)(5)
                    DGV2.Item(6, i).Value = srtDt.Rows(i)(6)
                    DGV2.Item(7, i).Value = srtDt.Rows(i)(7)
                    DGV2.Item(8, i).Value = srtDt.Rows(i)(8)
                    DGV2.Item(9, i).Value = srtDt.Rows(i)(9)
                    DGV2.Item(10, i).Value = srtDt.Rows(i)(10)

                Next

            Catch ex As Exception

            End Try

        End If

        ' Both tables are only needed during this handler, so the references are released here.
        dt = Nothing
        srtDt = Nothing

        Me.Cursor = Cursors.Default

    End Sub
#End Region

#Region "DGV計算「Keisan」"
    ''' <summary>
    ''' flg 0 reacts to the current cell: an index in column 6 gives the amount in column 7, and
    ''' price and quantity in columns 8 and 9 give the line amount in column 10, after which the
    ''' matching subtotal is summed again. flg 1 sums both subtotals again. Either way the subtotals
    ''' are then combined into agsTotal and totleKeisan runs last.
    ''' </summary>
    Private Sub Keisan(ByVal flg As Integer)

        Dim CellRow As Integer
        Dim CellColumn As Integer
        Dim iSisuu As Double
        Dim kingao As Long
        Dim tannka As Long
        Dim kosu As Double
        Dim Keikei As Long
        Dim sum1 As Long
        Dim i As Integer
        ' Rate passed to koutin for column 6; PKeisan uses PRate instead.
        Dim Rrate As Integer = Module1.g_Denpyo.RRate
        Dim objCalcu As New classCalculation.GoukeiKeisan

        Select Case flg
            Case 0

                ' With no current cell both indexes stay 0, no column case matches, and only the
                ' total chain at the end runs.
                Try
                    CellRow = Me.DGV2.CurrentCell.RowIndex
                    CellColumn = Me.DGV2.CurrentCell.ColumnIndex
                Catch ex As Exception

                End Try

                Select Case CellColumn

                    Case 6

                        Try
                            ' A Nothing index makes ToString throw, so only an empty-string value
                            ' reaches the clearing branch; a Nothing cell leaves column 7
                            ' unchanged.
                            If Me.DGV2.Item(6, CellRow).Value.ToString = Nothing Then
                                Me.DGV2.Item(7, CellRow).Value = Nothing
                            Else

                                iSisuu = 0#
                                iSisuu = Me.DGV2.Item(6, CellRow).Value
                                '2012/11/07
                                kingao = objCalcu.koutin(iSisuu, Rrate, 0)
                                Me.DGV2.Item(7, CellRow).Value = kingao.ToString("n0")  '金額を丸める

                                ' 工賃欄を計算　SubtotalにLong型 sum1に代入（列も設定）
                                For i = 0 To Me.DGV2.RowCount - 1
                                    ' sum1 starts at 0 from its declaration and is rebuilt over
                                    ' every row; if any cell cannot be added, the Catch skips the
                                    ' subtotal write.
                                    sum1 = sum1 + Me.DGV2.Item(7, i).Value
                                Next
                                Me.agsSubTotal.SetText(1, 1, sum1.ToString("n0"))
                            End If


                        Catch ex As Exception

                        End Try

                    Case 7

                        Try
                            For i = 0 To Me.DGV2.RowCount - 1
                                sum1 = sum1 + Me.DGV2.Item(7, i).Value
                            Next
                            Me.agsSubTotal.SetText(1, 1, sum1.ToString("n0"))

                        Catch ex As Exception

                        End Try

                    ' Column 8 holds the unit price and column 9 the quantity. The product goes
                    ' into column 10 and sums into subtotal cell (2,1).
                    Case 8, 9   '部品購入数量・単価のとき

                        Try

                            ' ToString throws on a Nothing cell, so a missing price or quantity
                            ' skips both the product and the clearing of column 10; only
                            ' empty-string values reach the Else.
                            If Me.DGV2.Item(8, CellRow).Value.ToString <> Nothing And Me.DGV2.Item(9, CellRow).Value.ToString <> Nothing Then

                                tannka = 0
                                kosu = 0.0
                                tannka = Me.DGV2.Item(8, CellRow).Value
                                kosu = Me.DGV2.Item(9, CellRow).Value
                                ' tannka is a Long, so a fractional unit price is rounded before
                                ' multiplying. The product is rounded to a whole amount too, e.g.
                                ' 1250 × 1.5 = 1875.
                                Keikei = tannka * kosu
                                ' Written as n0 text with the culture's group separator, e.g. 1875
                                ' shows as 1,875; the subtotal loop reads these cell values back.
                                Me.DGV2.Item(10, CellRow).Value = Keikei.ToString("n0")
                                For i = 0 To Me.DGV2.RowCount - 1
                                    sum1 = sum1 + Me.DGV2.Item(10, i).Value
                                Next i
                                Me.agsSubTotal.SetText(2, 1, sum1.ToString("n0"))
                            Else
                                Me.DGV2.Item(10, CellRow).Value = Nothing

                            End If
                        Catch ex As Exception

                        End Try

                    Case 10

                        Try
                            For i = 0 To Me.DGV2.RowCount - 1
                                sum1 = sum1 + Me.DGV2.Item(10, i).Value
                            Next i
                            Me.agsSubTotal.SetText(2, 1, sum1.ToString("n0"))
                        Catch ex As Exception

                        End Try

                End Select

            ' The rows are summed regardless of the current cell; these loops have no Try, so a
            ' cell value that cannot be added raises out of Keisan.
            Case 1

                sum1 = 0
                For i = 0 To Me.DGV2.RowCount - 1

                    sum1 = sum1 + Me.DGV2.Item(7, i).Value
                Next
                Me.agsSubTotal.SetText(1, 1, sum1.ToString("n0"))

                sum1 = 0
                For i = 0 To Me.DGV2.RowCount - 1

                    sum1 = sum1 + Me.DGV2.Item(10, i).Value
                Next
                Me.agsSubTotal.SetText(2, 1, sum1.ToString("n0"))
        End Select
        Dim X1 As Long
        Dim Y1 As Long
        Dim SumOfX1Y1 As Long
        Dim Z1 As Long
        Dim Zar1 As Long

        With Me.agsSubTotal

            Try
                ' Each read is in its own Try, so an unreadable cell leaves X1, Y1 or Z1 at 0.
                X1 = .GetText2(1, 1, "0")
            Catch ex As Exception

            End Try

            Try
                Y1 = .GetText2(2, 1, "0")
            Catch ex As Exception

            End Try

            SumOfX1Y1 = X1 + Y1
            ' Example: 12,000 in (1,1) and 3,500 in (2,1) put 15500 in (3,1); with 500 in (8,1),
            ' Zar1 is 16000 and goes to agsTotal (1,1) without a group separator.
            .SetText(3, 1, SumOfX1Y1.ToString)

            Try
                Z1 = .GetText2(8, 1, "0")
            Catch ex As Exception

            End Try

            Zar1 = SumOfX1Y1 + Z1

        End With

        Me.agsTotal.SetText(1, 1, Zar1.ToString)

        ' Must follow the write to agsTotal (1,1), because totleKeisan starts from that cell.
        totleKeisan()

    End Sub
#End Region

#Region "合計計算「totleKeisan」"
    ''' <summary>
    ''' agsTotal の値引後 (3,1)、消費税 (4,2)、税込計 (5,1)、非課税計 (6,1)、総合計 (7,1) と、
    ''' 預り金 (8,1) を引いたヘッダー金額 lbl5 を計算する。消費税は txtTax（%）で、1円未満は切り捨て。
    ''' </summary>
    Private Sub totleKeisan()
        Dim NebikiGSum As Long
        Dim SZeiGaku As Long
        Dim HZSum As Long = 0
        Dim Sum As Long
        Dim irow As Integer

        NebikiGSum = toLng(agsTotal.GetText2(1, 1, "0")) - toLng(agsTotal.GetText2(2, 1, "0"))
        ' Integer division truncates, e.g. 15,001 × 10 \ 100 = 1,500; a tax text such as 8.5 is
        ' first rounded by CLng to 8.
        SZeiGaku = NebikiGSum * toLng(txtTax.Text) \ 100

        ' 非課税項目は agsHKZ1 の 1 行目から GetMaxRows - 2 行目まで（stPrn と同じ範囲）
        For irow = 1 To agsHKZ1.GetMaxRows - 2
            HZSum = HZSum + toLng(agsHKZ1.GetText2(irow, 2, "0"))
        Next
        ' Example: 16,000 less 1,000 gives 15,000, 10% tax adds 1,500, and 2,000 non-taxable makes
        ' Sum 18,500; with 5,000 in (8,1), lbl5 shows 13,500.
        Sum = NebikiGSum + SZeiGaku + HZSum

        With agsTotal
            .SetText(3, 1, NebikiGSum.ToString("n0"))
            .SetText(4, 2, SZeiGaku.ToString("n0"))
            .SetText(5, 1, (NebikiGSum + SZeiGaku).ToString("n0"))
            .SetText(6, 1, HZSum.ToString("n0"))
            .SetText(7, 1, Sum.ToString("n0"))
        End With

        lbl5.Text = (Sum - toLng(agsTotal.GetText2(8, 1, "0"))).ToString("n0")

    End Sub

    ''' <summary>
    ''' 空白や数値でない文字列は 0 とする。
    ''' </summary>
    Private Function toLng(ByVal s As String) As Long
        Try
            ' CLng rounds a fractional string to the nearest even whole number, e.g. "2.5" gives 2
            ' and "3.5" gives 4.
            Return CLng(s)
        Catch ex As Exception
            Return 0
        End Try
    End Function
#End Region

#Region "DGV2セル変更イベント「DGV2_CellValueChanged」"
    ''' <summary>
    ''' True while DGV2_CellValueChanged runs; the handler writes formatted values back into the
    ''' cell it is handling, and this flag makes the nested call that those writes raise return at
    ''' once.
    ''' </summary>
    Private inDGV2Changed As Boolean

    Private Sub DGV2_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV2.CellValueChanged

        Dim CellColumn As Integer
        Dim CellRow As Integer
        Dim iSisuu As Double    '単なる交換ならば　Long
        Dim iKingaku As Long
        Dim iKosuu As Double

        ' Mono raises CellValueChanged again when the same value is written back (.NET does not),
        ' so the formatted value written below would call this handler without end.
        If inDGV2Changed Then Exit Sub
        inDGV2Changed = True

        Try
            ' Only a value the user commits in the edited cell is handled. Values that code writes
            ' (Keisan's labour amount, the sort) leave the other cells of the row as they are.
            If Me.DGV2.IsCurrentCellInEditMode Then
                ' Outside edit mode CellColumn stays 0, which no case below handles.
                CellColumn = e.ColumnIndex
                CellRow = e.RowIndex
            End If
        Catch ex As Exception

        End Try

        Try '「Try」数量にエラー値を表示させないため、それを回避する

            Select Case CellColumn

                Case 6
                    ' Example: typing 1.5 is stored back as "1.50"; non-numeric text throws at
                    ' CType and stays as typed.
                    If Me.DGV2.Item(6, CellRow).Value.ToString <> Nothing Then
                        iSisuu = CType(Me.DGV2.Item(6, CellRow).Value.ToString, Double)
                        Me.DGV2.Item(6, CellRow).Value = iSisuu.ToString("F2")
                    End If
                Case 7
                    ' Typing an amount into column 7 clears the index in column 6, so the row no
                    ' longer shows an index the amount did not come from; this write returns early
                    ' through inDGV2Changed.
                    If Me.DGV2.Item(6, CellRow).Value Is Nothing = False Then Me.DGV2.Item(6, CellRow).Value = Nothing
                    If Me.DGV2.Item(7, CellRow).Value Is Nothing = False Then
                        iKingaku = 0
                        iKingaku = Me.DGV2.Item(7, CellRow).Value
                        Me.DGV2.Item(7, CellRow).Value = iKingaku.ToString("n0")
                    End If

                Case 8
                    If Me.DGV2.Item(8, CellRow).Value Is Nothing = False Then
                        iKingaku = 0
                        iKingaku = Me.DGV2.Item(8, CellRow).Value
                        Me.DGV2.Item(8, CellRow).Value = iKingaku.ToString("n0")
                    Else
                        ' Clearing the unit price also clears the line amount; case 9 does the
                        ' same when the quantity is cleared.
                        Me.DGV2.Item(10, CellRow).Value = Nothing
                    End If
                Case 9  '-----------------単価は「F2」でなく「n0」としたほうがよかったが、テキストボックスから変更後の数字が読み込めなかったので、
                    '           「F2」としておいて、キー押し中に制御している
                    If Me.DGV2.Item(9, CellRow).Value Is Nothing = False Then
                        iKosuu = 0
                        iKosuu = Me.DGV2.Item(9, CellRow).Value
                        ' The quantity keeps two decimals, e.g. 3 is shown as 3.00.
                        Me.DGV2.Item(9, CellRow).Value = iKosuu.ToString("F2")
                    Else
                        Me.DGV2.Item(10, CellRow).Value = Nothing
                    End If

                Case 10
                    If Me.DGV2.Item(10, CellRow).Value Is Nothing = False Then
                        iKingaku = 0
                        iKingaku = Me.DGV2.Item(10, CellRow).Value
                        ' An amount typed straight into column 10 is only reformatted here;
                        ' Keisan(0) sums it into the subtotal on CellEndEdit.
                        Me.DGV2.Item(10, CellRow).Value = iKingaku.ToString("n0")
                    End If
            End Select
        Catch ex As Exception

        End Try
        ' Reached on every path because both Try blocks catch exceptions; if the flag stayed True,
        ' the handler would ignore every later edit.
        inDGV2Changed = False

    End Sub
#End Region

#Region "DGV2_CellStateChanged"

    ''' <summary>
    ''' Gives a row a code when it becomes selected while its column 0 is empty.
    ''' </summary>
    Private Sub DGV2_CellStateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellStateChangedEventArgs) Handles DGV2.CellStateChanged

        Dim cRow As Integer = -1    'カレント行
        Dim strCode As String
        Dim strBCode As String

        Try
            ' Only a change of the Selected state is handled; other state changes pass through.
            If e.StateChanged = DataGridViewElementStates.Selected Then   '選択した状態を捕らえる
                cRow = DGV2.CurrentRow.Index
                If DGV2.Item(0, cRow).Value Is Nothing Then      'カレント行のコードがNothingならば
                    strBCode = "999"
                    ' Example: row index 4 gets BCode "999" and code "999005"; from index 999 on,
                    ' the suffix grows to four digits. btnSort_Click stops only at a Nothing code,
                    ' so a visited row is not taken as the end of the data.
                    strCode = "999" & (cRow + 1).ToString("000")
                    DGV2.Item(0, cRow).Value = strBCode
                    DGV2.Item(1, cRow).Value = strCode
                End If

            End If
        Catch ex As Exception
        End Try

    End Sub
#End Region

#Region "DGV2セルカレント「DGV2_CurrentCellChanged」"
    Private Sub DGV2_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV2.CurrentCellChanged

        Dim iCol As Integer = 0
        Dim iRow As Integer = 0

        Try

            ' With no current cell the Try exits here, iCol stays 0 and lblHel stays hidden.
            iCol = Me.DGV2.CurrentCell.ColumnIndex
            iRow = Me.DGV2.CurrentCell.RowIndex
            Me.lblCol.Text = iCol
            Me.lblRow.Text = iRow

            If iCol = 3 Then
                Me.pnlBuhin.Enabled = True
            Else
                Me.pnlBuhin.Enabled = False
            End If
        Catch ex As Exception

        End Try
        Me.lblHel.Visible = False

        Try
            Select Case iCol

                Case 6

                    ' Columns 6 to 9 reload tblHel for that column index and show lblHel; other
                    ' columns keep the previous DsHL contents with lblHel hidden.
                    Me.DsHL.Clear()
                    taTblHel.HL_NumFillBy(Me.DsHL.tblHel, iCol)
                    Me.lblHel.Visible = True

                Case 7

                    Me.DsHL.Clear()
                    taTblHel.HL_NumFillBy(Me.DsHL.tblHel, iCol)
                    Me.lblHel.Visible = True

                Case 8

                    Me.DsHL.Clear()
                    taTblHel.HL_NumFillBy(Me.DsHL.tblHel, iCol)
                    Me.lblHel.Visible = True

                Case 9

                    Me.DsHL.Clear()
                    taTblHel.HL_NumFillBy(Me.DsHL.tblHel, iCol)
                    Me.lblHel.Visible = True

                Case 3


                Case 4


                Case 5


                Case Else


            End Select

        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "DGV2セル終了「DGV2_CellEndEdit」"
    Private Sub DGV2_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV2.CellEndEdit

        Dim iCol As Integer = 0
        Dim iRow As Integer = 0

        Try
            iCol = Me.DGV2.CurrentCell.ColumnIndex
            iRow = Me.DGV2.CurrentCell.RowIndex

            ' Uses the current cell rather than e, and recalculates only for columns 6 to 10.
            If iCol > 5 And iCol < 11 Then
                Keisan(0)
            End If

        Catch ex As Exception

        End Try

    End Sub
#End Region

    Private Sub DGV2_EditingControlShowing(sender As Object, _
                         e As DataGridViewEditingControlShowingEventArgs) _
                          Handles DGV2.EditingControlShowing
        Try
            ' The cast throws for editing controls that are not text boxes, so those columns get
            ' no key filter.
            Me.TextEditCtrl = CType(e.Control, DataGridViewTextBoxEditingControl)
            ' A handler is added each time editing starts and removed in
            ' DataGridView1_CellEndEdit; without that pairing, a reused editing control would run
            ' the filter once more per edit and beep several times for one key.
            AddHandler TextEditCtrl.KeyPress, AddressOf TextEditCtrl_KeyPress

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextEditCtrl_KeyPress(sender As Object, _
                     e As KeyPressEventArgs)

        Dim iCol As Integer = 0
        Dim iRow As Integer = 0

        Try
            iCol = Me.DGV2.CurrentCell.ColumnIndex
            iRow = Me.DGV2.CurrentCell.RowIndex

        Catch ex As Exception

        End Try

        ' Filtered columns accept control characters below space such as Backspace, digits, '-'
        ' and '.'; e.g. ',' or a letter beeps and is discarded. Other columns accept any key.
        Select Case iCol
            Case 6, 9
                If ((e.KeyChar >= " "c And _
                e.KeyChar < "-"c) Or e.KeyChar > "9"c _
                Or e.KeyChar = "/"c) Then
                    Beep()
                    e.Handled = True
                End If
            Case 7, 8
                ' Columns 7 and 8 also block ".", so only whole labour charges and unit prices
                ' can be typed.
                If ((e.KeyChar >= " "c And _
                    e.KeyChar < "-"c) Or e.KeyChar > "9"c _
                    Or e.KeyChar = "/"c Or e.KeyChar = "."c) Then
                    Beep()
                    e.Handled = True
                End If
            Case Else
        End Select
    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, _
            e As DataGridViewCellEventArgs) Handles DGV2.CellEndEdit
        Try
            ' The Catch covers the case where TextEditCtrl was never assigned.
            RemoveHandler TextEditCtrl.KeyPress, AddressOf TextEditCtrl_KeyPress

        Catch ex As Exception

        End Try

    End Sub


#Region "cboHdai_SelectedIndexChanged"
    Private Sub cboHdai_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboHdai.SelectedIndexChanged

        Dim iIndex As Integer = -1
        Dim strId As String = Nothing
        Dim strName As String = Nothing

        Try
            iIndex = Me.cboHdai.SelectedIndex
            ' SelectedIndex is used as a row index into dgvSetHDai, so both must list the entries
            ' in the same order; with no selection, index -1 throws and txt1 and lbl4 keep their
            ' text.
            strId = dgvSetHDai.Item(1, iIndex).Value.ToString
            txt1.Text = strId
            strName = dgvSetHDai.Item(2, iIndex).Value.ToString
            lbl4.Text = strName

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "部品一覧「lstBunrui」「lstBunrui2」"
    Private Sub lstBunrui_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstBunrui.SelectedIndexChanged
        ' 選んだ分類の区分を一覧にする
        Try
            ' A Nothing or non-numeric SelectedValue makes CInt throw, and tblBunrui2 stays as it
            ' was.
            Ta_tblBunrui2.FillByBNum(DsBuhinDB.tblBunrui2, CInt(lstBunrui.SelectedValue))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lstBunrui2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstBunrui2.SelectedIndexChanged
        ' 選んだ区分の部品を DGV1 に表示する
        Try
            ' Same fallback as above: tblBuhin stays as it was when CInt fails.
            Ta_tblBuhin.FillByKNum(DsBuhinDB.tblBuhin, CInt(lstBunrui2.SelectedValue))
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Pointsの計算。「PKeisan」"
    ''' <summary>
    ''' flg 0 works on the current row of dgvP: an index in column 7 gives column 8 through koutin
    ''' with PRate, then column 9's rate and column 8 give column 10, and editing 8, 9 or 10
    ''' recomputes only column 10. flg 1 totals columns 8 and 10 into lblPSum and lblZr1. No further
    ''' total step follows.
    ''' </summary>
    Private Sub PKeisan(ByVal flg As Integer)
        Dim iSisuu As String = Nothing
        Dim ikingao As Long = 0
        Dim kouchin As Integer = 0
        Dim i As Integer
        Dim Prate As Integer = Module1.g_Denpyo.PRate
        Dim objCalcu As New classCalculation.GoukeiKeisan
        Dim sump1 As Long = 0
        Dim zarp1 As Long = 0

        Select Case flg

            Case 0

                Dim CellRow As Integer
                Dim CellColumn As Integer

                Try
                    CellRow = Me.dgvP.CurrentCell.RowIndex
                    CellColumn = Me.dgvP.CurrentCell.ColumnIndex
                Catch ex As Exception
                End Try

                Select Case CellColumn

                    Case 7

                        Try
                            If dgvP.Item(7, CellRow).Value.ToString = Nothing Then
                                dgvP.Item(8, CellRow).Value = Nothing
                            Else
                                iSisuu = Nothing
                                iSisuu = Me.dgvP.Item(7, CellRow).Value.ToString()
                                ' Column 8 is derived from the index in column 7 and PRate.
                                ' Column 7 is rewritten to two decimals.
                                ikingao = objCalcu.koutin(iSisuu, Prate, 0)

                                Me.dgvP.Item(7, CellRow).Value = CType(iSisuu, Single).ToString("F2") '指数
                                ' The #,### format prints zero as an empty string, so a zero
                                ' amount leaves column 8 blank and the check below treats it as
                                ' missing.
                                Me.dgvP.Item(8, CellRow).Value = ikingao.ToString("#,###") '金額
                            End If
                        Catch ex As Exception
                        End Try
                        '「工賃　*　材料率」
                        Try
                            ' Both blocks run for column 7, so the material amount follows a new
                            ' index in the same call.
                            If Me.dgvP.Item(8, CellRow).Value.ToString <> Nothing And Me.dgvP.Item(9, CellRow).Value.ToString <> Nothing Then
                                ikingao = 0
                                kouchin = 0
                                iSisuu = Nothing
                                iSisuu = Me.dgvP.Item(9, CellRow).Value.ToString() '材料率
                                kouchin = Me.dgvP.Item(8, CellRow).Value
                                ' The same calculation multiplies the material rate by the labour
                                ' charge here, with kouchin in place of the rate.
                                ikingao = objCalcu.koutin(iSisuu, kouchin, 0)
                                Me.dgvP.Item(10, CellRow).Value = ikingao.ToString("#,###") '材料費
                            End If
                        Catch ex As Exception
                        End Try

                    Case 8, 9, 10

                        Try
                            If Me.dgvP.Item(8, CellRow).Value.ToString <> Nothing And Me.dgvP.Item(9, CellRow).Value.ToString <> Nothing Then
                                ikingao = 0
                                kouchin = 0
                                iSisuu = Nothing
                                iSisuu = Me.dgvP.Item(9, CellRow).Value.ToString() '材料率
                                kouchin = Me.dgvP.Item(8, CellRow).Value
                                ikingao = objCalcu.koutin(iSisuu, kouchin, 0)
                                Me.dgvP.Item(10, CellRow).Value = ikingao.ToString("#,###") '材料費
                            End If
                        Catch ex As Exception
                        End Try
                End Select
            Case 1
                Dim iRows As Integer

                iRows = Me.dgvP.Rows.Count

                For i = 0 To iRows - 1
                    Try
                        ' Each row has its own Try; if column 10 fails after column 8 was added,
                        ' that row counts in sump1 but not in zarp1.
                        sump1 = sump1 + Me.dgvP.Item(8, i).Value
                        zarp1 = zarp1 + Me.dgvP.Item(10, i).Value
                    Catch ex As Exception
                    End Try
                Next
                ' A zero total also prints blank under #,###.
                Me.lblPSum.Text = sump1.ToString("#,###")
                Me.lblZr1.Text = zarp1.ToString("#,###")
        End Select
    End Sub
#End Region

End Class

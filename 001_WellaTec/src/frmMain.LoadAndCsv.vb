' Sets up the main form's grids, loads four CSV files through the Jet text driver into grid
' controls, and then copies values between those grids, the AGS1 control, the global slip record
' g_Denpyo and the DsDP1 dataset. frmMain_Load sizes every grid from g_AGS first, because openCSV
' writes into cells by index and needs the columns to exist. It then reads the rates from the
' company-info grid and binds the master lists. stMS and setPri copy data in only one direction
' each: stMS copies a CSV row into dgvAGS, which mirrors it into AGS1, and setPri copies g_Denpyo
' and m_Sagyou into DsDP1's tables. The dgvMS handlers keep at most one row flagged in column 0
' and control which of Button9 and Button10 is enabled.
Imports System.Runtime.InteropServices
Imports System.Data.Common
Imports System.Data.OleDb

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in a fixed order: size the grids, write captions, load the CSVs, then read cells from
    ''' the loaded grids. The reads index into rows the CSVs create, so moving them ahead of openCSV
    ''' would leave them with nothing to read.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer

        'グリッドの大きさ
        With g_AGS
            AGS1.SetMaxRows(.ags1Rows)
            AGS1.SetMaxCols(.ags1Cols)
            dgvAGS.ColumnCount = .ags1Cols
            dgvAGS.RowCount = .ags1Rows
            agsBMain.SetMaxRows(.agsBMainRows)
            agsBMain.SetMaxCols(.agsBMainCols)
            agsHKZ1.SetMaxRows(.agsHKZ1Rows)
            agsHKZ1.SetMaxCols(.agsHKZ1Cols)
            agsSubTotal.SetMaxRows(.agsSubTotalRows)
            agsSubTotal.SetMaxCols(.agsSubTotalCols)
            agsTotal.SetMaxRows(.agsTotalRows)
            agsTotal.SetMaxCols(.agsTotalCols)
            dgvJisya.ColumnCount = .agsJisyaCols
            dgvBank.ColumnCount = .agsBankCols
            dgvSetHDai.ColumnCount = .agsSetHDaiCols
        End With
        ' agsHdai takes its size from m_MMaxRows and m_MMaxCols rather than from g_AGS like the
        ' other grids.
        agsHdai.SetMaxRows(m_MMaxRows)
        agsHdai.SetMaxCols(m_MMaxCols)

        '見出し
        Dim sbCap() As String = {"", "工賃計", "部品計", "小計", "", "塗装工賃", "塗装材料", "基礎加算", "塗装計"}
        ' Element 0 of sbCap and tCap is a blank placeholder, so the loop from 1 to 8 writes
        ' exactly eight captions to positions 1 through 8, with 0 as the second argument.
        Dim tCap() As String = {"", "合計", "値引", "値引後", "消費税", "税込計", "非課税計", "総合計", "預り金"}
        For i = 1 To 8
            agsSubTotal.SetText(i, 0, sbCap(i))
            agsTotal.SetText(i, 0, tCap(i))
        Next
        agsHKZ1.SetText(0, 0, "非課税項目")

        '設定
        openCSV(strFile_CSV, dgvMS)
        openCSV(strFile_JCSV, dgvJisya)
        openCSV(strFile_BCSV, dgvBank)
        openCSV(strFile_HCSV, dgvSetHDai)
        fnCSV = m_strDataPath & strFile_CSV

        For i = 0 To dgvSetHDai.RowCount - 1
            ' Column 0 of each real row becomes a choice in cboHdai; the grid's new-row
            ' placeholder is skipped so that no blank choice appears.
            If Not dgvSetHDai.Rows(i).IsNewRow Then cboHdai.Items.Add(dgvSetHDai(0, i).Value)
        Next

        'レーバーレート・塗装レート・消費税率は自社情報の 9～11 行目。stPrn がそれを g_Denpyo に取り込む
        Try
            ' Any failure here, such as fewer than 11 rows in the company CSV, jumps to the empty
            ' Catch and also skips stPrn, leaving the text boxes partly filled.
            txtRR.Text = dgvJisya(1, 8).Value
            txtPR.Text = dgvJisya(1, 9).Value
            txtTax.Text = dgvJisya(1, 10).Value
            stPrn()
        Catch ex As Exception
        End Try

        'マスター（Mono の ListBox は DataSet の "表.列" をたどれないので、表につなぎ直す）
        lstBunrui.DataSource = BsBunrui1
        lstBunrui.DisplayMember = "分類"
        lstBunrui.ValueMember = "BNum"
        lstBunrui2.DataSource = New BindingSource(DsBuhinDB, "tblBunrui2")
        lstBunrui2.DisplayMember = "区分"
        lstBunrui2.ValueMember = "KNum"
        ' The lists are bound before their tables are filled; the bindings pick up the rows once
        ' Fill loads them.
        taM_BI.Fill(DsBI.M_BI)
        taM_Sagyo.Fill(DsSagyo.M_Sagyo)
        Ta_tblBunrui1.Fill(DsBuhinDB.tblBunrui1)

    End Sub

    ''' <summary>
    ''' Reads the whole file fName through OleDb and copies every cell into dg as text. The grid
    ''' must already have at least as many columns as the file. Otherwise the indexer throws, the
    ''' message box appears, and any rows already inserted stay in the grid.
    ''' </summary>
    Private Sub openCSV(ByVal fName As String, ByVal dg As DataGridView) 'CSVつかったテストプログラム。エクセルVBAのADOをそのまま移行。

        Dim sqlCmd As String

        Try

            Using cn As OleDbConnection = New OleDbConnection()
                ' With the Jet text driver, Data Source is the folder and the file name acts as
                ' the table name. HDR=YES treats the first line as column headers, and IMEX=1
                ' reads mixed-type columns as text.
                cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_strDataPath & ";Extended Properties=""Text;HDR=YES;IMEX=1;FMT=Delimited"""
                sqlCmd = "SELECT * FROM " & fName

                Using da As OleDbDataAdapter = New OleDbDataAdapter(sqlCmd, cn)
                    Dim ds As DataSet = New DataSet

                    da.Fill(ds)

                    Dim itr As Integer = -1
                    ' Rows are inserted at positions 0, 1, 2, … rather than appended, so file rows
                    ' land in order ahead of any rows already in the grid. For 3 data rows the
                    ' inserts go at 0, 1 and 2. One row is inserted at 0 even when the file has no
                    ' data rows, which leaves a blank row.
                    dg.Rows.Insert(0, 1)
                    For Each dRow As DataRow In (ds.Tables(0).Rows)
                        itr = itr + 1
                        If itr > 0 Then dg.Rows.Insert(itr, 1)
                        For j As Integer = 0 To (ds.Tables(0).Columns.Count - 1)
                            dg(j, itr).Value = dRow(j).ToString
                        Next
                    Next

                End Using

            End Using

        Catch ex As Exception

            MsgBox("DATA OPEN Err")

        End Try

    End Sub

    ''' <summary>
    ''' Re-reads strFile_CSV from disk, not from dgvMS, so only saved edits count. It picks the
    ''' first row whose column 0 reads as True and copies columns 1–8 into m_Mesai and then into two
    ''' rows of dgvAGS.
    ''' </summary>
    Private Sub stMS()
        Dim i As Short = 0

        Try

            m_Mesai = New Denp_Mesai()      '試作時目標売上総利益額(表題)

            Using cn As OleDbConnection = New OleDbConnection

                cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & m_strDataPath & ";Extended Properties=""Text;HDR=YES;IMEX=1;FMT=Delimited"""
                Dim sqlCmd As String
                sqlCmd = "SELECT * FROM " & strFile_CSV

                Using da As OleDbDataAdapter = New OleDbDataAdapter(sqlCmd, cn)
                    Dim ds As DataSet = New DataSet

                    da.Fill(ds)

                    Dim dt As DataTable = ds.Tables(0)
                    Dim rCount As Integer = dt.Rows.Count
                    For i = 0 To rCount - 1
                        ' The text in column 0 is converted to Boolean. Text that does not
                        ' convert, such as an empty cell, throws to the outer Catch and shows
                        ' "DATA OPEN Err".
                        If dt.Rows(i).Item(0).ToString Then
                            Exit For
                        End If
                    Next

                    Try
                        ' If no row matched, the loop leaves i equal to rCount. Rows(i) then
                        ' throws into the empty Catch, and m_Mesai keeps the values of a freshly
                        ' constructed Denp_Mesai.
                        m_Mesai.mesaiA = dt.Rows(i).Item(1).ToString
                        m_Mesai.mesaiB = dt.Rows(i).Item(2).ToString
                        m_Mesai.mesaiC = dt.Rows(i).Item(3).ToString
                        m_Mesai.mesaiD = dt.Rows(i).Item(4).ToString
                        m_Mesai.mesaiE = dt.Rows(i).Item(5).ToString
                        m_Mesai.mesaiF = dt.Rows(i).Item(6).ToString
                        m_Mesai.mesaiG = dt.Rows(i).Item(7).ToString
                        m_Mesai.mesaiH = dt.Rows(i).Item(8).ToString

                    Catch ex As Exception

                    End Try


                    With dgvAGS
                        Try
                            ' Item takes (column, row). The eight values fill columns 0, 2, 4 and
                            ' 6 of rows 0 and 1. Each assignment raises dgvAGS_CellValueChanged,
                            ' which mirrors the value into AGS1.
                            .Item(0, 0).Value = m_Mesai.mesaiA
                            .Item(2, 0).Value = m_Mesai.mesaiB
                            .Item(4, 0).Value = m_Mesai.mesaiC
                            .Item(6, 0).Value = m_Mesai.mesaiD
                            .Item(0, 1).Value = m_Mesai.mesaiE
                            .Item(2, 1).Value = m_Mesai.mesaiF
                            .Item(4, 1).Value = m_Mesai.mesaiG
                            .Item(6, 1).Value = m_Mesai.mesaiH

                        Catch ex As Exception

                        End Try

                    End With

                End Using

            End Using

        Catch ex As Exception

            MsgBox("DATA OPEN Err")

        End Try

    End Sub

    Private Sub dgvMS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvMS.DoubleClick

        dgvMS.Rows.Add()

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        '試算表からコピーして当表に入れる

        stMS()

        ' Nothing in this file enables Button10 again, so the copy runs once unless unshown code
        ' re-enables it.
        Button10.Enabled = False
    End Sub

    ''' <summary>
    ''' When a row's column-0 value turns true, clears the first other row that is true. This keeps
    ''' a single flagged row as long as no more than one was flagged before.
    ''' </summary>
    Private Sub dgvMS_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvMS.CellValueChanged
        Dim c As Integer = 0

        Try

            If e.ColumnIndex > 0 Then

                Exit Sub

            End If

            c = dgvMS.RowCount
            ' The cell may hold a Boolean or the text "True"/"False" loaded by openCSV; both
            ' convert here. A value that does not convert throws into the empty Catch, and the
            ' buttons then stay as they were.
            If dgvMS.Item(0, e.RowIndex).Value Then

                For idx As Integer = 0 To c - 1
                    If idx <> e.RowIndex Then
                        If dgvMS.Item(0, idx).Value Then
                            ' Writing "false" raises this handler again for that row. That nested
                            ' call sees false and skips the loop, so the handlers do not keep
                            ' calling each other.
                            dgvMS.Item(0, idx).Value = "false"
                            Exit For
                        End If
                    End If
                Next

            End If

            ' Any change in column 0 enables saving (更新) and blocks the copy (反映).
            Button9.Enabled = True '計算ボタン
            Button10.Enabled = False 'コピーボタン

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Commits a column-0 edit as soon as the cell turns dirty, so CellValueChanged fires on the
    ''' click itself instead of waiting for the user to leave the cell.
    ''' </summary>
    Private Sub dgvMS_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles dgvMS.CurrentCellDirtyStateChanged
        With dgvMS

            If .CurrentCellAddress.X = 0 AndAlso .IsCurrentCellDirty = True Then
                .CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If

        End With


    End Sub

    Private Sub dgvAGS_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvAGS.CellValueChanged

        Dim s As String = Nothing

        Try
            With AGS1
                ' Mirrors the edited dgvAGS cell into AGS1, passing the row index before the
                ' column index. If the cell is empty, Value is Nothing, ToString throws, and AGS1
                ' is not updated.
                s = dgvAGS.Item(e.ColumnIndex, e.RowIndex).Value.ToString
                .SetText(e.RowIndex, e.ColumnIndex, s)
            End With

        Catch ex As Exception

        End Try

        ' This runs after the Try, so AGS1 is hidden even when the mirroring fails.
        AGS1.Visible = False

    End Sub

    ''' <summary>
    ''' Same immediate commit as dgvMS_CurrentCellDirtyStateChanged, but only for column 0 of
    ''' dgvAGS.
    ''' </summary>
    Private Sub dgvAGS_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles dgvAGS.CurrentCellDirtyStateChanged

        With dgvAGS

            If .CurrentCellAddress.X = 0 AndAlso .IsCurrentCellDirty = True Then
                .CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If

        End With

    End Sub

    ''' <summary>
    ''' Rebuilds DsDP1.tblDp as a single row taken from g_Denpyo and stores it, then rebuilds tblSg
    ''' from the parallel arrays in m_Sagyou. Each field has its own Try, so a failed read or
    ''' assignment stores a default (0, "", Nothing or today) instead of stopping the copy.
    ''' </summary>
    Private Sub setPri()
        Dim objRow As DataRow
        Dim dataRow As DataRow
        Dim count As Integer = 0

        '部品
        DsDP1.tblDp.Clear()
        '伝票情報の転記

        With g_Denpyo

            objRow = DsDP1.tblDp.NewRow()
            Try
                ' DNo and HDai are the only required fields. If either fails, the form closes and
                ' the method returns after tblDp has already been cleared, and tblSg is left
                ' untouched.
                objRow("DNo") = .DNo
            Catch ex As Exception
                MessageBox.Show("伝票番号がありません。終了します。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
                Exit Sub
            End Try
            Try
                objRow("Hdai") = .HDai
            Catch ex As Exception
                MessageBox.Show("表題がありません。終了します。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
                Exit Sub
            End Try
            Try
                objRow("HDaiBun") = .HDaiBun
            Catch ex As Exception
                objRow("HDaiBun") = Nothing
            End Try
            Try
                objRow("Sday") = .SDay '伝票日付(日付)
            Catch ex As Exception
                objRow("Sday") = Today()
            End Try
            Try
                objRow("Rrate") = .RRate
            Catch ex As Exception
                objRow("Rrate") = 0
            End Try
            Try
                objRow("Prate") = .PRate
            Catch ex As Exception
                objRow("Prate") = 0
            End Try
            Try
                objRow("KKB") = .KKB
            Catch ex As Exception
                objRow("KKB") = 0
            End Try
            Try
                ' The lines that set fixed values (fKeta, fRound, SZeiRound, the sort flags, Kno,
                ' Kubun, Sno and the colour flags) always store 1 and never read g_Denpyo.
                objRow("fKeta") = 1 '1単位桁数　$1000単位、1円単位、1銭単位
                objRow("fRound") = 1 '端数処理　0-未設定;1-無し;-四捨五入;3-切上げ;4-切捨て
            Catch ex As Exception

            End Try

            Try
                objRow("PaintSum") = .PaintSum
            Catch ex As Exception
                objRow("PaintSum") = 0
            End Try
            Try
                objRow("PaintZairyo") = .PaintZairyo
            Catch ex As Exception
                objRow("PaintZairyo") = 0
            End Try
            Try
                objRow("PaintBump") = .PaintBump
            Catch ex As Exception
                objRow("PaintBump") = 0
            End Try
            Try
                objRow("PaintGSum") = .PaintGSum
            Catch ex As Exception
                objRow("PaintGSum") = 0
            End Try
            Try
                objRow("KSSum") = .KSSum
            Catch ex As Exception
                objRow("KSSum") = 0
            End Try
            Try
                objRow("BSSum") = .BSSum
            Catch ex As Exception
                objRow("BSSum") = 0
            End Try
            Try
                ' The Ssum column is filled from g_Denpyo.KBSum; the names differ.
                objRow("Ssum") = .KBSum
            Catch ex As Exception
                objRow("Ssum") = 0
            End Try
            Try
                objRow("Knebiki") = .KNebiki
            Catch ex As Exception
                objRow("Knebiki") = 0
            End Try
            Try
                objRow("Knebikiritu") = .KNebikiritu
            Catch ex As Exception
                objRow("Knebikiritu") = 0
            End Try
            Try
                objRow("NebikiGSum") = .NebikiGSum
            Catch ex As Exception
                objRow("NebikiGSum") = 0
            End Try
            Try
                objRow("Szei") = .SZei
            Catch ex As Exception
                objRow("Szei") = 0
            End Try
            Try
                objRow("SZeiGaku") = .SZeiGaku
            Catch ex As Exception
                objRow("SZeiGaku") = 0
            End Try
            Try
                objRow("SZeiRound") = 1
            Catch ex As Exception

            End Try
            Try
                objRow("ZKomiSum") = .ZKomiSum
            Catch ex As Exception
                objRow("ZKomiSum") = 0
            End Try
            Try
                objRow("HZSum") = .HZSum
            Catch ex As Exception
                objRow("HZSum") = 0
            End Try
            Try
                objRow("Sum") = .SSum
            Catch ex As Exception
                objRow("Sum") = 0
            End Try
            Try
                objRow("Azukari") = .Azukari
            Catch ex As Exception
                objRow("Azukari") = 0
            End Try
            Try
                objRow("Gsum") = .GSum
            Catch ex As Exception
                objRow("Gsum") = 0
            End Try
            Try
                objRow("Dmemo") = .DMemo
            Catch ex As Exception
                objRow("Dmemo") = Nothing
            End Try
            Try
                objRow("flgPsort") = 1
                objRow("flgBsort") = 1
            Catch ex As Exception

            End Try
            Try
                objRow("Keisyo") = .Keisyo '敬称
            Catch ex As Exception
                objRow("Keisyo") = ""
            End Try
            Try
                objRow("Name") = .Name
            Catch ex As Exception
                objRow("Name") = ""
            End Try
            Try
                objRow("Kname") = .KName
            Catch ex As Exception
                objRow("Kname") = ""
            End Try
            Try
                objRow("Kno") = 1 '得意先番号
                objRow("Kubun") = 1
            Catch ex As Exception

            End Try
            Try
                objRow("Memo") = .Bikou '部品コメント
            Catch ex As Exception
                objRow("Memo") = ""

            End Try
            Try
                objRow("Sno") = 1 '最新の伝票番号
            Catch ex As Exception

            End Try

            Try
                objRow("Syonendo") = .Syonendo '初年度
            Catch ex As Exception
                objRow("Syonendo") = ""
            End Try
            Try
                objRow("Katasiki") = .Katasiki '車両型式
            Catch ex As Exception
                objRow("Katasiki") = ""
            End Try
            Try
                objRow("SyataiNo") = .SyataiNo '車台№
            Catch ex As Exception
                objRow("SyataiNo") = ""
            End Try
            Try
                objRow("Meka") = .Meka  'メーカー
            Catch ex As Exception
                objRow("Meka") = ""
            End Try
            Try
                objRow("Syamei") = .Syamei  '車名
            Catch ex As Exception
                objRow("Syamei") = ""
            End Try
            Try
                objRow("Touroku") = .Touroku '登録番号
            Catch ex As Exception
                objRow("Touroku") = ""
            End Try
            Try
                objRow("Eg") = .Eg '型
            Catch ex As Exception
                objRow("Eg") = ""
            End Try
            Try
                objRow("Kg") = .Kg '仕様
            Catch ex As Exception
                objRow("Kg") = 0
            End Try
            Try
                objRow("KataSitei") = .KataSitei '指定型
            Catch ex As Exception
                objRow("KataSitei") = 0
            End Try
            Try
                objRow("Ruibetu") = .Ruibetu '類別区分番号
            Catch ex As Exception
                objRow("Ruibetu") = 0
            End Try
            Try
                objRow("YukoDay") = Today() '今日の日付
            Catch ex As Exception

            End Try
            Try
                objRow("IroNo") = .IroNo '色番号
            Catch ex As Exception
                objRow("IroNo") = ""
            End Try
            Try
                objRow("IroSyurui") = 1 '色種類 ラッカー、基準色、特色、その他
                objRow("IroID") = 1 '塗料種類ID 原色カラー (ラッカー)、原色カラー
                objRow("Koukinou") = 1 '塗料機能ONOFF リバーサルライト入 0/1 、ラメ入 0/1　上記が有っときはON
            Catch ex As Exception

            End Try
            Try
                objRow("NyuDay") = Today() '日付
            Catch ex As Exception

            End Try
            Try
                objRow("Km") = .Km
            Catch ex As Exception
                objRow("Km") = 0
            End Try
            Try
                objRow("Bikou") = "-" '伝票単位のコメント
            Catch ex As Exception

            End Try
            Try
                objRow("kingakuBun") = .kingakuBun '金額本体を分割表示　ｙje-no/y==詳細ありNO nasi/s==詳細なし nasi/y==詳細ありＹＥＳ 見積書作成のみんぷりん用
            Catch ex As Exception
                objRow("kingakuBun") = ""
            End Try

            Try
                objRow("flgJS") = .flgJS '自動車ならTrue
            Catch ex As Exception
                objRow("flgJS") = False
            End Try

            ' Update writes the new row through taTblDp, and Fill then re-reads the table into
            ' DsDP1.tblDp. A failure in any of the three steps is silently ignored.
            Try
                DsDP1.tblDp.Rows.Add(objRow)
                taTblDp.Update(DsDP1.tblDp)
                taTblDp.Fill(DsDP1.tblDp)
            Catch ex As Exception

            End Try

        End With

        '作業
        DsDP1.tblSg.Clear()

        ' Uses the length of BID as the row count for every array. A shorter array makes that
        ' index throw, which ends the loop and keeps the rows already added.
        count = m_Sagyou.BID.Length

        Try
            If 0 < count Then
                For i As Integer = 0 To count - 1
                    dataRow = DsDP1.tblSg.NewRow()
                    dataRow("BID") = m_Sagyou.BID(i)
                    dataRow("Bui") = m_Sagyou.Bui(i)
                    dataRow("Parts") = m_Sagyou.Parts(i)
                    dataRow("PartsNo") = m_Sagyou.PartsNo(i)
                    dataRow("Sagyou") = m_Sagyou.Sagyou(i)
                    dataRow("Sisu") = m_Sagyou.Sisu(i)
                    dataRow("Kouchin") = m_Sagyou.Kouchin(i)
                    ' Btanka is always 0 here. These tblSg rows are only added to the dataset; no
                    ' Update is called for them in this method.
                    dataRow("Btanka") = 0
                    dataRow("Bkosu") = m_Sagyou.BKosu(i)
                    dataRow("Bkei") = m_Sagyou.BKei(i)

                    DsDP1.tblSg.Rows.Add(dataRow)
                Next
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Only when SelectedIndex is below 2 at the time of this event, saves with onceSave and then
    ''' runs stPrn, so the print data is built after the save. The status label and wait cursor
    ''' cover both calls.
    ''' </summary>
    Private Sub tabSub_Deselected(sender As Object, e As TabControlEventArgs) Handles tabSub.Deselected

        If tabSub.SelectedIndex < 2 Then

            Cursor = Cursors.WaitCursor

            ss1_lbl3.Text = "一時保存中"

            onceSave()  '自動保存

            stPrn()

            ss1_lbl3.Text = Nothing

            Cursor = Cursors.Default

        End If

    End Sub

    Private Sub tabSub_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabSub.SelectedIndexChanged
        ' Forces the tab control to repaint after each change of tab.
        Me.tabSub.Refresh()
    End Sub

    Private Sub mnuRowDel_Click(sender As Object, e As EventArgs) Handles mnuRowDel.Click

        Dim row As Integer = 0

        ' Focus() moves input focus to DGV2 and returns whether that succeeded. The dgvP branch is
        ' therefore taken only when DGV2 cannot take focus, not according to which grid the user
        ' was in.
        If DGV2.Focus = True Then

            row = DGV2.CurrentRow.Index

            ' The prompt shows the row number counting from 1: index 4 reads "5行目".
            If MessageBox.Show(CStr(row + 1) & "行目を削除します。", "行削除", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                DGV2.Rows.RemoveAt(row)
                ' Each grid is recalculated by its own routine after a deletion: Keisan(1) for
                ' DGV2 and PKeisan(1) for dgvP.
                Keisan(1)
            End If

        ElseIf dgvP.Focus = True Then

            row = dgvP.CurrentRow.Index

            If MessageBox.Show(CStr(row + 1) & "行目を削除します。", "行削除", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                dgvP.Rows.RemoveAt(row)
                PKeisan(1)
            End If

        End If

    End Sub

    Private Sub mnuRowIns_Click(sender As Object, e As EventArgs) Handles mnuRowIns.Click
        Dim row As Integer = -1

        If DGV2.Focus = True Then

            row = DGV2.CurrentRow.Index

            ' Inserts a blank row at the current index, which pushes the current row down by one.
            ' No recalculation follows, because the new row is empty.
            DGV2.Rows.Insert(row)

        ElseIf dgvP.Focus = True Then

            row = dgvP.CurrentRow.Index

            dgvP.Rows.Insert(row)

        End If

    End Sub

    ''' <summary>
    ''' Counts rows with a value in column 1 in both DGV2 and dgvPM against the limit in arP(10).
    ''' Reaching the limit already warns: arP(10) is 362, so 362 filled rows show the message.
    ''' It only warns and blocks nothing. s is appended to the message.
    ''' </summary>
    Private Sub calRow(s As String)
        Dim ln As Integer = 0
        Dim max As Integer = 0

        For i As Integer = 0 To DGV2.RowCount - 1
            ' A cell counts as filled whenever its Value is not Nothing, so a cell holding an
            ' empty string is also counted.
            If DGV2.Item(1, i).Value IsNot Nothing Then
                ln += 1
            End If
        Next

        For i As Integer = 0 To dgvPM.RowCount - 1
            If dgvPM.Item(1, i).Value IsNot Nothing Then
                ln += 1
            End If
        Next

        max = arP(10)

        If max <= ln Then
            MessageBox.Show("行が最大です。印刷できません。" & s, "最大" & max.ToString & "行数", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub


    ''' <summary>
    ''' Recounts on every row entry, so the warning comes back each time the user moves to another
    ''' row while the count is at or above the limit.
    ''' </summary>
    Private Sub DGV2_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGV2.RowEnter

        Call calRow("")

    End Sub
End Class

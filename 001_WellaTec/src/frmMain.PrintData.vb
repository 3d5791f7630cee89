' Copies what the user has entered on the form into the shared records g_Denpyo, m_Sagyou and
' g_HKZ, and handles several form events. stPrn reads the header, subtotal and total grids,
' several text boxes and the vehicle grid into g_Denpyo. It then blanks and rebuilds the m_Sagyou
' arrays with one element per dgvMSI row, and blanks and refills the g_HKZ arrays from agsHKZ1.
' Most reads sit in their own Try, so a blank or unconvertible cell stores 0, "" or Nothing and
' the copy goes on. Button9_Click allows at most one checked row in dgvMS before saveCSV writes
' that grid to the file named by fnCSV; the other handlers set panel and button states, IME modes
' and cell painting.
Option Explicit On
Imports vb6 = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is returned: the results exist only in g_Denpyo, m_Sagyou and g_HKZ, so those
    ''' records match the screen only after this has run. The method ends by hiding AGS1.
    ''' </summary>
    Private Sub stPrn()
        Dim sztmp As String = Nothing
        Dim sztmp2 As String = Nothing

        ' Reused as an upper bound for two loops: first the last dgvMSI row index, then agsHKZ1's
        ' GetMaxRows minus one.
        Dim lngField As Integer = 0
        ' Upper bound for the g_HKZ arrays, which gives them seven slots, indexes 0 to 6.
        Const intHZFINSl As Short = 6
        ' ヘッダー部 ************************************************************************************************************************
        ' 伝票No	Spiceにリンク
        agsHdai.GetText(g_Denpyo.DNo, 1, 1)
        ' Spiceにリンク
        agsHdai.GetText(g_Denpyo.SDay, 1, 2)
        ' Spiceにリンク
        agsHdai.GetText(g_Denpyo.HDai, 1, 3)
        ' Spiceにリンク
        agsHdai.GetText(g_Denpyo.KName, 1, 4)
        ' Spiceにリンク
        agsHdai.GetText(g_Denpyo.Name, 1, 5)
        ' 敬称	Spiceにリンク
        agsHdai.GetText(g_Denpyo.Keisyo, 1, 6)
        ' 件名	Spiceにリンク
        agsHdai.GetText(g_Denpyo.HDaiBun, 1, 7)

        ' 合計金額	Spiceにリンク
        Try
            ' GSum comes from lbl5, not from column 8 of agsHdai, which is never read. Empty or
            ' non-numeric label text makes CLng throw, and GSum becomes 0.
            sztmp = lbl5.Text
            g_Denpyo.GSum = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.GSum = 0
        Finally
            sztmp = Nothing
        End Try

        ' 金額	Spiceにリンク
        agsHdai.GetText(g_Denpyo.kingakuBun, 1, 9)

        ' 税率	Spiceにリンク ※Super1201は内税はないので初期値のままでOK
        Const T_RR As Short = 10
        ' The grid cell takes priority over the text box. For example, grid "8" gives RRate 8
        ' whatever txtRR holds. A grid that is blank or Nothing (VB's = treats Nothing as "") with
        ' txtRR "10" gives 10. Grid "abc" makes CInt throw, so the Catch uses txtRR and the grid
        ' text is ignored.
        Try
            agsHdai.GetText(sztmp, 1, T_RR)

            If sztmp = "" Then
                ' Text that will not convert makes CInt throw, and the Catch reads it again
                ' through toLng, which gives 0.
                g_Denpyo.RRate = CInt(txtRR.Text)
            Else
                g_Denpyo.RRate = CInt(sztmp)
            End If
        Catch ex As Exception
            g_Denpyo.RRate = toLng(txtRR.Text)
        Finally
            sztmp = Nothing
        End Try

        ' 税率	Spiceにリンク ※Super1201は内税はないので初期値のままでOK
        Const T_PR As Short = 11
        ' Same priority as RRate, using header column 11 and txtPR.
        Try
            agsHdai.GetText(sztmp, 1, T_PR)

            If sztmp = "" Then
                ' txtPR is read the same way as txtRR above.
                g_Denpyo.PRate = CInt(txtPR.Text)
            Else
                g_Denpyo.PRate = CInt(sztmp)
            End If
        Catch ex As Exception
            g_Denpyo.PRate = toLng(txtPR.Text)
        Finally
            sztmp = Nothing
        End Try

        Const T_SZ As Short = 12
        ' Same priority again, using header column 12 and txtTax.
        Try
            agsHdai.GetText(sztmp, 1, T_SZ)
            If sztmp = "" Then
                ' txtTax is read the same way as txtRR above.
                g_Denpyo.SZei = CInt(txtTax.Text)
            Else
                g_Denpyo.SZei = CInt(sztmp)
            End If
        Catch ex As Exception
            g_Denpyo.SZei = toLng(txtTax.Text)
        Finally
            sztmp = Nothing
        End Try

        ' 備考 
        Try
            ' Header column 13 is never read from agsHdai; the memo comes from txtMemo instead.
            g_Denpyo.Bikou = txtMemo.Text
        Catch ex As Exception
            g_Denpyo.Bikou = Nothing
        End Try

        ' 採用先
        agsHdai.GetText(g_Denpyo.KKB, 1, 14)

        ' 決定日時フラグ	Spiceにリンク
        agsHdai.GetText(g_Denpyo.flgJS, 1, 15)


        ' *****************************************************【小計部】**************************************************************

        ' sheet(5, 3)	KSSum	単価
        Try
            ' The subtotal grid is read down column 1 by row. Row 4 is not read.
            agsSubTotal.GetText(sztmp, 1, 1)
            ' Each subtotal and total is converted with CLng. Blank or non-numeric text throws and
            ' stores 0, and fractional text is rounded to even, so "12.5" gives 12. The Finally
            ' reset means a read that leaves sztmp unset cannot reuse the previous cell's text.
            g_Denpyo.KSSum = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.KSSum = 0
        Finally
            sztmp = Nothing
        End Try

        ' sheet(5, 4)	BSSum	単価
        Try
            agsSubTotal.GetText(sztmp, 2, 1)
            g_Denpyo.BSSum = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.BSSum = 0
        Finally
            sztmp = Nothing
        End Try

        ' sheet(5, 5)	KBSum	単価
        Try
            agsSubTotal.GetText(sztmp, 3, 1)
            g_Denpyo.KBSum = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.KBSum = 0
        Finally
            sztmp = Nothing
        End Try


        ' sheet(5, 7)	PaintSum	単価
        Try
            agsSubTotal.GetText(sztmp, 5, 1)
            g_Denpyo.PaintSum = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.PaintSum = 0
        Finally
            sztmp = Nothing
        End Try

        ' sheet(5, 8)	PaintZairyo	単価
        Try
            agsSubTotal.GetText(sztmp, 6, 1)
            g_Denpyo.PaintZairyo = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.PaintZairyo = 0
        Finally
            sztmp = Nothing
        End Try

        ' sheet(5, 9)	PaintBump	単価
        Try
            agsSubTotal.GetText(sztmp, 7, 1)
            g_Denpyo.PaintBump = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.PaintBump = 0
        Finally
            sztmp = Nothing
        End Try

        ' sheet(5, 10)	PaintGSum	単価
        Try
            agsSubTotal.GetText(sztmp, 8, 1)
            g_Denpyo.PaintGSum = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.PaintGSum = 0
        Finally
            sztmp = Nothing
        End Try

        ' *****************************************************【計算部】**************************************************************

        ' sheet(5, 30)	SSum	単価
        Try
            ' The totals grid is read down rows 1 to 8 with the same CLng and 0-on-failure rule as
            ' the subtotals.
            agsTotal.GetText(sztmp, 1, 1)
            g_Denpyo.SSum = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.SSum = 0
        Finally
            sztmp = Nothing
        End Try

        ' sheet(5, 32)	KNebiki	単価
        Try
            agsTotal.GetText(sztmp, 2, 1)
            g_Denpyo.KNebiki = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.KNebiki = 0
        Finally
            sztmp = Nothing
        End Try

        ' sheet(5, 33)	NebikiGSum	単価
        Try
            agsTotal.GetText(sztmp, 3, 1)
            g_Denpyo.NebikiGSum = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.NebikiGSum = 0
        Finally
            sztmp = Nothing
        End Try

        ' sheet(5, 34)	SZeiGaku	単価
        Try
            ' Only this total is read from column 2. Every other total uses column 1.
            agsTotal.GetText(sztmp, 4, 2)
            g_Denpyo.SZeiGaku = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.SZeiGaku = 0
        Finally
            sztmp = Nothing
        End Try


        ' sheet(5, 35)	ZKomiSum	単価
        Try
            agsTotal.GetText(sztmp, 5, 1)
            g_Denpyo.ZKomiSum = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.ZKomiSum = 0
        Finally
            sztmp = Nothing
        End Try


        ' sheet(5, 36)	HZSum	単価
        Try
            agsTotal.GetText(sztmp, 6, 1)
            g_Denpyo.HZSum = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.HZSum = 0
        Finally
            sztmp = Nothing
        End Try


        ' sheet(5, 37)	Sum	単価
        Try
            agsTotal.GetText(sztmp, 7, 1)
            g_Denpyo.Sum = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.Sum = 0
        Finally
            sztmp = Nothing
        End Try

        ' sheet(5, 38)	Azukari	単価
        Try
            agsTotal.GetText(sztmp, 8, 1)
            g_Denpyo.Azukari = CLng(sztmp)
        Catch ex As Exception
            g_Denpyo.Azukari = 0
        Finally
            sztmp = Nothing
        End Try

        ' ******************************************************************************************************************************


        ' メーカー	Spiceにリンク
        Try
            ' dgvAGS.Item takes (column, row). The values come from columns 1, 3, 5 and 7 of rows
            ' 0 and 1, the same cells dgvAGS_CellBeginEdit sets IME modes for. A never-filled cell
            ' has Value Nothing, so ToString throws and the field gets "".
            g_Denpyo.Meka = Me.dgvAGS.Item(1, 0).Value.ToString
        Catch ex As Exception
            g_Denpyo.Meka = ""
        End Try
        ' 車名	Spiceにリンク
        Try
            g_Denpyo.Syamei = Me.dgvAGS.Item(1, 0).Value.ToString
        Catch ex As Exception
            g_Denpyo.Syamei = ""
        End Try
        ' 型式	Spiceにリンク
        Try
            g_Denpyo.Katasiki = Me.dgvAGS.Item(3, 0).Value.ToString
        Catch ex As Exception
            g_Denpyo.Katasiki = ""
        End Try
        ' 車体番号	Spiceにリンク
        Try
            g_Denpyo.SyataiNo = Me.dgvAGS.Item(3, 0).Value.ToString
        Catch ex As Exception
            g_Denpyo.SyataiNo = ""
        End Try
        ' 初年度	Spiceにリンク
        Try
            g_Denpyo.Syonendo = Me.dgvAGS.Item(5, 0).Value.ToString
        Catch ex As Exception
            g_Denpyo.Syonendo = ""
        End Try


        ' 塗色No	Spiceにリンク
        Try
            g_Denpyo.IroNo = Me.dgvAGS.Item(7, 0).Value.ToString
        Catch ex As Exception
            g_Denpyo.IroNo = ""
        End Try
        ' 登録番号車台	Spiceにリンク
        Try
            g_Denpyo.Touroku = Me.dgvAGS.Item(1, 1).Value.ToString
        Catch ex As Exception
            g_Denpyo.Touroku = ""
        End Try
        ' 原動機	Spiceにリンク
        Try
            g_Denpyo.Eg = Me.dgvAGS.Item(3, 1).Value.ToString
        Catch ex As Exception
            g_Denpyo.Eg = ""
        End Try
        ' 仕立	Spiceにリンク
        Try
            g_Denpyo.Km = Me.dgvAGS.Item(3, 1).Value.ToString
        Catch ex As Exception
            g_Denpyo.Km = ""
        End Try
        ' 型仕様	Spiceにリンク
        Try
            g_Denpyo.KataSitei = Me.dgvAGS.Item(5, 1).Value.ToString
        Catch ex As Exception
            g_Denpyo.KataSitei = ""
        End Try
        Try
            g_Denpyo.Ruibetu = Me.dgvAGS.Item(7, 1).Value.ToString
        Catch ex As Exception
            g_Denpyo.Ruibetu = ""
        End Try

        ' ******************************************************************************************************************************

        clerArray()


        ' RowCount includes the grid's new-row line when adding rows is allowed; that row's cells
        ' fail their reads and store Nothing or 0. With RowCount 0 this is -1, the loop is
        ' skipped, and the arrays keep their earlier lengths with the contents clerArray blanked.
        lngField = Me.dgvMSI.RowCount - 1


        ' 【作業部】******************************************************************************************************************

        Try
            Dim iiii As Integer
            For iiii = 0 To lngField

                ' Resizing to iiii on every pass leaves each array exactly lngField + 1 long. It
                ' also shrinks arrays that an earlier run left longer. For example, 3 rows give
                ' indexes 0 to 2 and BID values 1, 2, 3.
                ReDim Preserve m_Sagyou.BID(iiii)
                m_Sagyou.BID(iiii) = iiii + 1
                ' 部位	 
                Try
                    ReDim Preserve m_Sagyou.Bui(iiii)
                    m_Sagyou.Bui(iiii) = dgvMSI.Item(0, iiii).Value.ToString
                Catch ex As Exception
                    m_Sagyou.Bui(iiii) = Nothing
                End Try
                ' 部品名	 
                Try
                    ReDim Preserve m_Sagyou.Parts(iiii)
                    m_Sagyou.Parts(iiii) = dgvMSI.Item(1, iiii).Value.ToString
                Catch ex As Exception
                    m_Sagyou.Parts(iiii) = Nothing
                End Try
                ' 部品コード	 
                Try
                    ReDim Preserve m_Sagyou.PartsNo(iiii)
                    m_Sagyou.PartsNo(iiii) = dgvMSI.Item(2, iiii).Value.ToString
                Catch ex As Exception
                    m_Sagyou.PartsNo(iiii) = Nothing
                End Try
                ' 作業名	 
                Try
                    ReDim Preserve m_Sagyou.Sagyou(iiii)
                    m_Sagyou.Sagyou(iiii) = dgvMSI.Item(3, iiii).Value.ToString
                Catch ex As Exception
                    m_Sagyou.Sagyou(iiii) = Nothing
                End Try
                ' 作業区分	
                Try
                    ReDim Preserve m_Sagyou.Sisu(iiii)
                    ' Sisu and BKosu are converted with CDbl, while Kouchin and BKei use CLng and
                    ' so lose fractions. Grid column 6 is not read.
                    m_Sagyou.Sisu(iiii) = CDbl(dgvMSI.Item(4, iiii).Value)
                Catch ex As Exception
                    m_Sagyou.Sisu(iiii) = 0
                End Try

                Try
                    ReDim Preserve m_Sagyou.Kouchin(iiii)
                    m_Sagyou.Kouchin(iiii) = CLng(dgvMSI.Item(5, iiii).Value)
                Catch ex As Exception
                    m_Sagyou.Kouchin(iiii) = 0
                End Try

                Try
                    ReDim Preserve m_Sagyou.BKosu(iiii)
                    m_Sagyou.BKosu(iiii) = CDbl(dgvMSI.Item(7, iiii).Value)
                Catch ex As Exception
                    m_Sagyou.BKosu(iiii) = 0
                End Try
                Try
                    ReDim Preserve m_Sagyou.BKei(iiii)
                    m_Sagyou.BKei(iiii) = CLng(dgvMSI.Item(8, iiii).Value)
                Catch ex As Exception
                    m_Sagyou.BKei(iiii) = 0
                End Try

            Next
        Catch ex As Exception
            ' Reached only when something outside the per-cell Try blocks fails. It ends the loop,
            ' so rows after the failing one are not copied.
            MsgBox("4749-- " & ex.Message)
        End Try
        ' ******************************************************************************************************************************

        clerArrayHKZ()

        lngField = 0
        sztmp = Nothing


        ' HKZ ● **********************************************************************************************************************

        lngField = agsHKZ1.GetMaxRows - 1

        With g_HKZ
            ' ReDim without Preserve discards the old contents, so both arrays start blank at
            ' seven slots whatever clerArrayHKZ found.
            ReDim .HKZKomoku(intHZFINSl)
            ReDim .HKZKingaku(intHZFINSl)
        End With

        Dim irow As Short

        ' Rows 1 to lngField - 1 fill indexes irow - 1. For example, GetMaxRows 8 gives lngField
        ' 7, rows 1 to 6 and indexes 0 to 5, so the first and last grid rows are not read.
        For irow = 1 To lngField - 1
            Try
                sztmp = agsHKZ1.GetText2(irow, 1, "")
                sztmp2 = agsHKZ1.GetText2(irow, 2, "0")
                g_HKZ.HKZKomoku(irow - 1) = sztmp
                ' If the amount fails CLng, the Catch also blanks that row's item text, even
                ' though the text itself was read.
                g_HKZ.HKZKingaku(irow - 1) = CLng(sztmp2)
            Catch ex As Exception
                g_HKZ.HKZKomoku(irow - 1) = ""
                g_HKZ.HKZKingaku(irow - 1) = Nothing
            End Try
            sztmp = Nothing
            sztmp2 = Nothing
        Next irow
        ' ***************************************************************************************************************************

        AGS1.Visible = False


    End Sub

    Private Sub clerArray()
        Try
            ' Array.Clear sets elements to Nothing or 0 but keeps the lengths; stPrn resizes the
            ' arrays afterwards. If an array is Nothing, .Length throws and the empty Catch ends
            ' the clearing, so the arrays after it are left as they were.
            Array.Clear(m_Sagyou.BID, 0, m_Sagyou.BID.Length)
            Array.Clear(m_Sagyou.Bui, 0, m_Sagyou.Bui.Length)
            Array.Clear(m_Sagyou.Parts, 0, m_Sagyou.Parts.Length)
            Array.Clear(m_Sagyou.PartsNo, 0, m_Sagyou.PartsNo.Length)
            Array.Clear(m_Sagyou.Sagyou, 0, m_Sagyou.Sagyou.Length)
            Array.Clear(m_Sagyou.Sisu, 0, m_Sagyou.Sisu.Length)
            Array.Clear(m_Sagyou.Kouchin, 0, m_Sagyou.Kouchin.Length)
            Array.Clear(m_Sagyou.BKosu, 0, m_Sagyou.BKosu.Length)
            Array.Clear(m_Sagyou.BKei, 0, m_Sagyou.BKei.Length)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub clerArrayHKZ()

        Try
            ' Same behaviour as clerArray: if HKZKomoku is Nothing, HKZKingaku is not cleared.
            Array.Clear(g_HKZ.HKZKomoku, 0, g_HKZ.HKZKomoku.Length)
            Array.Clear(g_HKZ.HKZKingaku, 0, g_HKZ.HKZKingaku.Length)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' This handler never re-enables Button1 or Button2. After the click, the panels and the
        ' Button4 and btnPrint actions are available instead.
        flgFile = 1
        Panel1.Enabled = True
        Panel2.Enabled = True
        Panel4.Enabled = True

        Button1.Enabled = False
        Button2.Enabled = False
        lblHel.Visible = False

        Button4.Enabled = True
        btnPrint.Enabled = True

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub dgvAGS_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles dgvAGS.CellBeginEdit
        Dim iRow As Integer = 0
        Dim iCol As Integer = 0

        iCol = e.ColumnIndex
        iRow = e.RowIndex

        Try
            ' The IME mode is chosen per cell: half-width katakana for column 1 row 0, hiragana
            ' for column 1 other rows and for column 5 row 0, and off for columns 3, 7 and column
            ' 5 other rows. Other columns keep whatever mode the last edited cell set.
            Select Case iCol
                Case 1
                    If iRow = 0 Then
                        Me.dgvAGS.ImeMode = Windows.Forms.ImeMode.KatakanaHalf
                    Else
                        Me.dgvAGS.ImeMode = Windows.Forms.ImeMode.Hiragana
                    End If
                Case 3
                    Me.dgvAGS.ImeMode = Windows.Forms.ImeMode.Off
                Case 5
                    If iRow = 0 Then
                        Me.dgvAGS.ImeMode = Windows.Forms.ImeMode.Hiragana
                    Else
                        Me.dgvAGS.ImeMode = Windows.Forms.ImeMode.Off
                    End If
                Case 7
                    Me.dgvAGS.ImeMode = Windows.Forms.ImeMode.Off
            End Select

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dgvAGS_CellPainting(sender As Object, e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgvAGS.CellPainting
        '行ヘッダーセルかどうかをチェック
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            ' Removing Focus from the paint parts draws data cells without the focus rectangle.
            Dim paintParts As DataGridViewPaintParts = e.PaintParts And Not DataGridViewPaintParts.Focus

            e.Paint(e.ClipBounds, paintParts)

            ' Setting Handled stops the default painting, so the cell is drawn only once, by the
            ' Paint call above. Header cells (negative index) are painted normally.
            e.Handled = True

        End If
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim iCount As Integer = 0

        With dgvMS

            Dim irow As Integer = 0

            For irow = 0 To .RowCount - 1
                ' Cells whose value is Nothing or empty are skipped before CBool, which would
                ' otherwise fail on blank text.
                If CStr(.Item(0, irow).Value) <> Nothing Then
                    If CBool(.Item(0, irow).Value) = True Then
                        iCount = iCount + 1
                    End If
                End If

                ' Counting stops at the second checked row. For example, checks on rows 0 and 3
                ' raise the error at row 3, and rows after it are not examined.
                If iCount > 1 Then
                    MessageBox.Show("チェックは一つだけにしてください。", "チェックエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit For
                End If
            Next
        End With

        ' Saves when zero or one row is checked; two or more skips the save.
        If iCount < 2 Then
            saveCSV(fnCSV, Me.dgvMS)
        End If

        ' Button9 is disabled and Button10 enabled whether or not the file was written.
        Me.Button9.Enabled = False
        Me.Button10.Enabled = True

    End Sub
    Private Sub saveCSV(ByVal csvFName As String, ByVal dg As DataGridView)

        ' False overwrites any existing file rather than appending. The text is written in
        ' Shift_JIS, and Using closes the writer even if a write throws.
        Using sw As New IO.StreamWriter(csvFName, False, System.Text.Encoding.GetEncoding("SHIFT_JIS"))

            Dim col As Integer
            Dim row As Integer

            Dim iRec As String = ""

            Dim vq As String = """"      'ダブルクォーテーション
            Dim vqc As String = ""","     'ダブルクォーテーションとカンマ

            Dim sTmp As String

            Dim wdg As DataGridView = dg

            '見出しを書き込む----------------
            sTmp = ""

            For col = 0 To wdg.Columns.Count - 1
                iRec = wdg.Columns(col).HeaderText

                '文字列中にダブルクォーテーションがある時は2個にする
                If iRec.IndexOf(""""c) > -1 Then
                    ' Inner quotes are doubled so the field stays one CSV value. For example, 5"x
                    ' is written as "5""x".
                    iRec = iRec.Replace("""", """""")
                End If
                ' The last column gets a closing quote without a comma, so each line has no
                ' trailing separator.
                If col = wdg.Columns.Count - 1 Then
                    sTmp = sTmp + vq + iRec + vq
                Else
                    'カンマ付きの項目
                    sTmp = sTmp + vq + iRec + vqc
                End If
            Next
            'CSVファイルに書き込む
            sw.WriteLine(sTmp)
            '--------------------------------

            dgvMS.AllowUserToAddRows = False

            '各行について…
            With wdg
                ' Rows are counted after AllowUserToAddRows is turned off on dgvMS. When dg is
                ' dgvMS, as in Button9_Click, the empty new-row line is not written. The setting
                ' stays off after this returns.
                For row = 0 To .RowCount - 1
                    sTmp = ""
                    '各列について…
                    For col = 0 To .Columns.Count - 1

                        ' An empty first column is written as "false", so an untouched check box
                        ' saves the same way as an unchecked one; other empty cells become "".
                        If .Item(col, row).Value Is Nothing Then
                            If col = 0 Then
                                iRec = "false"
                            Else
                                iRec = ""
                            End If
                        Else
                            iRec = .Item(col, row).Value.ToString
                        End If

                        '文字列中にダブルクォーテーションがある時は2個にする
                        If iRec.IndexOf(""""c) > -1 Then
                            iRec = iRec.Replace("""", """""")
                        End If
                        If col = .Columns.Count - 1 Then
                            sTmp = sTmp + vq + iRec + vq
                        Else
                            'カンマ付きの項目
                            sTmp = sTmp + vq + iRec + vqc
                        End If

                    Next
                    'CSVファイルに書き込む
                    sw.WriteLine(sTmp)
                Next row
            End With

        End Using

    End Sub


End Class

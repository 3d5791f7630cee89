''' <summary>The paint catalogue and its pick into 塗装作業, and the bumper remark.</summary>
Public Class PaintTests

    <Fact>
    Public Sub Category_ListsItsCatalogue_PickFillsThePaintRow()
        Using f = OpenMain()
            f.tabMain.SelectedTab = f.TabPage2
            f.tabSub.SelectedTab = f.TabPage5
            Application.DoEvents()
            ' The five categories from the dataset are listed; 1110 enables the bumper group gbBmp
            ' and shows its two catalogue rows, while 1210 disables the group.
            Assert.Equal(5, f.lstTKubun.Items.Count)

            f.lstTKubun.SelectedValue = 1110
            Assert.True(f.gbBmp.Enabled)
            Assert.Equal(2, f.dgvPaintDB.RowCount)
            f.lstTKubun.SelectedValue = 1210
            Assert.False(f.gbBmp.Enabled)
            f.lstTKubun.SelectedValue = 1110

            TypeCell(f.dgvP, 2, 0, "前")
            f.dgvP.CurrentCell = f.dgvP(3, 0)
            f.dgvPaintDB.CurrentCell = f.dgvPaintDB(3, 1)
            ' Clicking catalogue row 1 while dgvP cell (3, 0) is current fills in the code 1110,
            ' the value 2 and the part name, and keeps the 前 typed earlier.
            Priv(f.dgvPaintDB, "OnCellContentClick", New DataGridViewCellEventArgs(3, 1))
            Assert.Equal({"1110", "2", "前", "フロントバンパー スポイラー付"},
                         {f.dgvP(0, 0).Value, f.dgvP(1, 0).Value, f.dgvP(2, 0).Value, f.dgvP(3, 0).Value})

            ' Button7 writes the bumper remark into column 6 of the current paint row.
            f.Button7.PerformClick()
            Assert.Equal("標準 / 一色 ", f.dgvP(6, 0).Value)

            f.tabSub.SelectedTab = f.TabPage7    ' 塗装明細 shows the paint rows as they are
            Application.DoEvents()
            Assert.Equal("フロントバンパー スポイラー付", f.dgvPM(1, 0).Value)
        End Using
    End Sub

    <Fact>
    Public Sub Sort_KeepsATypedRowThatHasNoCatalogueCode()
        Using f = OpenMain()
            f.tabMain.SelectedTab = f.TabPage2
            f.tabSub.SelectedTab = f.TabPage5
            Application.DoEvents()
            TypeCell(f.dgvP, 3, 0, "手入力")
            TypeCell(f.dgvP, 2, 1, "後")
            f.lstTKubun.SelectedValue = 1815
            f.dgvP.CurrentCell = f.dgvP(3, 1)
            f.dgvPaintDB.CurrentCell = f.dgvPaintDB(3, 0)
            Priv(f.dgvPaintDB, "OnCellContentClick", New DataGridViewCellEventArgs(3, 0))

            ' After the sort, the typed row that has no catalogue code stays at row 0, and the
            ' picked 1815 row follows it.
            f.btnPSort.PerformClick()
            Assert.Equal({"手入力", "リヤバンパー"}, {f.dgvP(3, 0).Value, f.dgvP(3, 1).Value})
        End Using
    End Sub

End Class

''' <summary>The settings grids, 更新 and 反映 into the vehicle grid, the titles.</summary>
Public Class SettingsTests

    <Fact>
    Public Sub SettingsLoad_ThenUpdateAndReflectCarryTheCheckedCaptions()
        Using f = OpenMain()
            f.tabMain.SelectedTab = f.TabPage3
            ' The counts skip the new-row placeholder in dgvMS and dgvSetHDai, giving 2 and 3
            ' rows; dgvJisya has 11 rows and dgvBank has 7.
            Assert.Equal({2, 11, 7, 3}, {f.dgvMS.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow),
                                         f.dgvJisya.RowCount, f.dgvBank.RowCount,
                                         f.dgvSetHDai.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)})
            Assert.Equal("口座名義", f.dgvBank(0, 6).Value)

            ' Clicking Button9 must enable Button10, which then writes eight captions into columns
            ' 0, 2, 4 and 6 of both rows of dgvAGS.
            f.Button9.PerformClick()
            Assert.True(f.Button10.Enabled)
            f.Button10.PerformClick()

            Assert.Equal({"メーカー・車名", "型式", "初年度登録", "塗色No.", "登録番号", "原動機型式", "型式指定番号", "類別区分番号"},
                         {f.dgvAGS(0, 0).Value, f.dgvAGS(2, 0).Value, f.dgvAGS(4, 0).Value, f.dgvAGS(6, 0).Value,
                          f.dgvAGS(0, 1).Value, f.dgvAGS(2, 1).Value, f.dgvAGS(4, 1).Value, f.dgvAGS(6, 1).Value})
            ' the vehicle grid mirrors into AGS1, and what the user types beside a caption too
            f.dgvAGS(1, 0).Value = "トヨタ カローラ"
            ' Both the caption and the value typed beside it reach AGS1, at (0, 0) and (0, 1).
            Assert.Equal({"メーカー・車名", "トヨタ カローラ"}, {f.AGS1.GetText2(0, 0, ""), f.AGS1.GetText2(0, 1, "")})
        End Using
    End Sub

    <Fact>
    Public Sub CheckingARow_UnchecksTheOtherAndBlocksReflect()
        Using f = OpenMain()
            f.tabMain.SelectedTab = f.TabPage3
            ' Checking row 1 unchecks row 0, whose value reads back as the string "false", and
            ' disables Button10.
            f.dgvMS(0, 1).Value = True
            Assert.Equal("false", CStr(f.dgvMS(0, 0).Value))
            Assert.True(f.Button9.Enabled)
            Assert.False(f.Button10.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingATitle_SetsTheLeadTextAndAmountCaption()
        Using f = OpenMain()
            Assert.Equal({"御見積書", "御請求書", "納品書"}, f.cboHdai.Items.Cast(Of Object))
            ' Title index 1, 御請求書, sets both the lead sentence in txt1 and the amount caption in
            ' lbl4.
            f.cboHdai.SelectedIndex = 1
            Assert.Equal("下記の通りご請求申し上げます。", f.txt1.Text)
            Assert.Equal("御請求金額", f.lbl4.Text)
        End Using
    End Sub

End Class

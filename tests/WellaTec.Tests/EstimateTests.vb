''' <summary>
''' 作業作成, 塗装作業 and the totals, through frmMain's own handlers as a user drives them.
''' Rates come from the shipped settings: labour 8000, paint 7000, tax 10 %.
''' </summary>
Public Class EstimateTests

    ''' <summary>A discount, a non-taxable item and a deposit, then a labour row and a paint row.</summary>
    Private Shared Sub EnterEstimate(f As frmMain)
        ' agsTotal row 2 holds the discount and row 8 the deposit, and agsHKZ1 holds the
        ' non-taxable item; each amount reappears in the totals asserted below.
        f.agsTotal.SetText(2, 1, "1,100")
        f.agsTotal.SetText(8, 1, "10000")
        f.agsHKZ1.SetText(1, 1, "自賠責")
        f.agsHKZ1.SetText(1, 2, "5000")

        f.tabMain.SelectedTab = f.TabPage4
        ' DGV2 column 6 takes the labour hours, and the values in columns 8 and 9 are multiplied
        ' into column 10.
        TypeCell(f.DGV2, 3, 0, "フロントバンパー")
        TypeCell(f.DGV2, 6, 0, "1.5")
        TypeCell(f.DGV2, 8, 0, "2")
        TypeCell(f.DGV2, 9, 0, "1500")

        f.tabMain.SelectedTab = f.TabPage2
        f.tabSub.SelectedTab = f.TabPage5
        ' A dgvP column 7 value of 2 gives 2 × 7000 = 14,000 in column 8 and 14,000 × 0.15 = 2,100
        ' in column 10.
        TypeCell(f.dgvP, 3, 0, "フード")
        TypeCell(f.dgvP, 7, 0, "2")     ' 材料率 0.15 comes from txtZr (chkAll)
    End Sub

    <Fact>
    Public Sub LabourAndPaintRows_GiveSubtotalsTotalsAndHeaderAmount()
        Using f = OpenMain()
            EnterEstimate(f)

            ' Labour is 1.5 × 8000 = 12,000 in column 7, and 2 × 1500 = 3,000 lands in column 10.
            Assert.Equal("12,000", f.DGV2(7, 0).Value)
            Assert.Equal("3,000", f.DGV2(10, 0).Value)
            Assert.Equal("14,000", f.dgvP(8, 0).Value)
            Assert.Equal("2,100", f.dgvP(10, 0).Value)
            With f.agsSubTotal
                ' Row 3 is 12,000 + 3,000 = 15000, shown without a separator; rows 5 and 6 hold
                ' the paint amounts, and row 8 is 14,000 + 2,100 = 16,100; the grand total is
                ' 15,000 + 16,100 = 31,100.
                Assert.Equal({"12,000", "3,000", "15000", "14,000", "2,100", "0", "16,100"},
                             {.GetText2(1, 1, ""), .GetText2(2, 1, ""), .GetText2(3, 1, ""), .GetText2(5, 1, ""),
                              .GetText2(6, 1, ""), .GetText2(7, 1, ""), .GetText2(8, 1, "")})
            End With
            ' Row 5 is 30,000 + 3,000 = 33,000, and adding the 5,000 non-taxable item gives 38,000
            ' in row 7.
            With f.agsTotal
                ' 31,100 - 1,100 = 30,000; tax 3,000; non-taxable 5,000; deposit 10,000
                Assert.Equal({"31100", "30,000", "3,000", "33,000", "5,000", "38,000"},
                             {.GetText2(1, 1, ""), .GetText2(3, 1, ""), .GetText2(4, 2, ""), .GetText2(5, 1, ""),
                              .GetText2(6, 1, ""), .GetText2(7, 1, "")})
            End With
            ' The header amount is 38,000 less the 10,000 deposit.
            Assert.Equal("28,000", f.lbl5.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TaxDropsTheFractionOfAYen()
        Using f = OpenMain()
            f.agsTotal.SetText(2, 1, "1")
            f.tabMain.SelectedTab = f.TabPage4
            TypeCell(f.DGV2, 3, 0, "ドア")
            TypeCell(f.DGV2, 6, 0, "0.5")   ' 4,000 - 1 = 3,999: tax 399.9
            ' The 399.9 of tax is cut to 399 rather than rounded to 400, so the header shows 3,999
            ' + 399 = 4,398.
            Assert.Equal("399", f.agsTotal.GetText2(4, 2, ""))
            Assert.Equal("4,398", f.lbl5.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TempSave_FillsPaintAndMainDetails()
        Using f = OpenMain()
            EnterEstimate(f)
            f.tabMain.SelectedTab = f.TabPage4
            ' Button6 copies the paint rows into dgvPM, and the labour rows followed by the paint
            ' rows into dgvMSI, with hours shown to two decimals.
            f.Button6.PerformClick()

            Assert.Equal(1, f.dgvPM.RowCount)
            Assert.Equal({"フード", "2.00", "14,000", "2,100"},
                         {f.dgvPM(1, 0).Value, f.dgvPM(4, 0).Value, f.dgvPM(5, 0).Value, f.dgvPM(8, 0).Value})
            Assert.Equal(2, f.dgvMSI.RowCount)
            Assert.Equal({"フロントバンパー", "1.50", "12,000", "3,000"},
                         {f.dgvMSI(1, 0).Value, f.dgvMSI(4, 0).Value, f.dgvMSI(5, 0).Value, f.dgvMSI(8, 0).Value})
            Assert.Equal("フード", f.dgvMSI(1, 1).Value)
            ' stPrn read the details and the header amount back
            Assert.Equal({"フロントバンパー", "フード"}, m_Sagyou.Parts)
            Assert.Equal(28000L, g_Denpyo.GSum)

            ' A second save still leaves two rows, so the details are rebuilt, not appended to.
            f.Button6.PerformClick()
            Assert.Equal(2, f.dgvMSI.RowCount)

            f.txtRR.Text = ""    ' a blank labour rate in the shop settings falls back to 0
            f.Button6.PerformClick()
            Assert.Equal(0, g_Denpyo.RRate)
        End Using
    End Sub

    <Fact>
    Public Sub Surcharge_IndexGivesLabourAndJoinsPaintTotalAndDetails()
        Using f = OpenMain()
            f.tabMain.SelectedTab = f.TabPage2
            f.tabSub.SelectedTab = f.TabPage6
            f.num2T.Value = 1
            f.txt2TS.Text = "1.5"
            ' The sums are worked out on Leave, raised here through OnLeave: 1 × 1.5 × 7000 =
            ' 10,500, which is the only paint amount and so also the paint subtotal and the grand
            ' total.
            Priv(f.txt2TS, "OnLeave", EventArgs.Empty)

            Assert.Equal("10,500", f.txt2TK.Text)
            Assert.Equal("10,500", f.lblFSum.Text)
            Assert.Equal("10,500", f.agsSubTotal.GetText2(5, 1, ""))
            Assert.Equal("10500", f.agsTotal.GetText2(1, 1, ""))

            f.chkTipS.Checked = True
            f.txtTipS.Text = "1"
            Priv(f.txtTipS, "OnLeave", EventArgs.Empty)
            ' The 低隠蔽 index of 1 gives 1 × 7000 = 7,000 in subtotal row 7.
            Assert.Equal("7,000", f.agsSubTotal.GetText2(7, 1, ""))
            f.chk2SS.Checked = True
            f.txt2SS.Text = "0.5"
            Priv(f.txt2SS, "OnLeave", EventArgs.Empty)

            ' Button8 writes each checked surcharge as a paint detail at index × 7000: 1.5 gives
            ' 10,500, 1 gives 7,000 and 0.5 gives 3,500.
            f.Button8.PerformClick()
            Assert.Equal(3, f.dgvPM.RowCount)
            Assert.Equal({"2トーン色", "1.50", "10,500"}, {f.dgvPM(1, 0).Value, f.dgvPM(4, 0).Value, f.dgvPM(5, 0).Value})
            Assert.Equal({"低隠蔽加算割増数値", "1.00", "7,000"}, {f.dgvPM(1, 1).Value, f.dgvPM(4, 1).Value, f.dgvPM(5, 1).Value})
            Assert.Equal({"２コートソリッド加算割増数値", "0.50", "3,500"}, {f.dgvPM(1, 2).Value, f.dgvPM(4, 2).Value, f.dgvPM(5, 2).Value})

            ' The key filters let a lone minus sign through: each sum counts it as 0
            f.txtDsK.Text = "-"
            f.txtTipK.Text = "-"
            f.txtBwZ.Text = "-"
            Assert.Equal({"10,500", "3,500", ""}, {f.lblFSum.Text, f.lblKsoSum.Text, f.lblZSUM.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SortedRowsWithABlankPart_StandInTheDetailsAfterTempSave()
        Using f = OpenMain()
            f.tabMain.SelectedTab = f.TabPage4
            TypeCell(f.DGV2, 3, 0, "Hood")
            TypeCell(f.DGV2, 6, 0, "2")
            f.btnSort.PerformClick()     ' the blank 部位 comes back from the sort as DBNull

            f.tabMain.SelectedTab = f.TabPage2
            f.tabSub.SelectedTab = f.TabPage5
            Application.DoEvents()
            ' Catalogue row 0 of category 1815 is picked into dgvP's part cell; it is the rear
            ' bumper.
            f.lstTKubun.SelectedValue = 1815
            f.dgvP.CurrentCell = f.dgvP(3, 0)
            f.dgvPaintDB.CurrentCell = f.dgvPaintDB(3, 0)
            Priv(f.dgvPaintDB, "OnCellContentClick", New DataGridViewCellEventArgs(3, 0))
            TypeCell(f.dgvP, 7, 0, "1")
            f.btnPSort.PerformClick()
            f.btnPsave1.PerformClick()

            ' The DBNull part left by the sort does not stop the save, which lists Hood before the
            ' paint row.
            Assert.Equal("リヤバンパー", f.dgvPM(1, 0).Value)
            Assert.Equal({"Hood", "リヤバンパー"}, {f.dgvMSI(1, 0).Value, f.dgvMSI(1, 1).Value})
        End Using
    End Sub

End Class

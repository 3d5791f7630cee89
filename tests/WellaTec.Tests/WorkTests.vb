''' <summary>The buttons, the date, the 作業作成 grid's rules and its row menu.</summary>
Public Class WorkTests

    <Fact>
    Public Sub NewEnablesThePanels_EndCloses()
        ' OpenMain presses 新規作成 first, so the panels start enabled and the new-estimate button
        ' disabled.
        Using f = OpenMain()
            Assert.True(f.Panel1.Enabled AndAlso f.Panel2.Enabled AndAlso f.Panel4.Enabled)
            Assert.False(f.Button1.Enabled)
            f.Button3.PerformClick()
            Assert.True(f.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub DateDialog_PickedDateGoesToTheLabelAndHeaderCell()
        Using f = OpenMain()
            Dim picked As New Date(2026, 1, 2)
            ' The timer ticks on the UI thread inside the modal dlgDay's message loop, so it can
            ' find the dialog, set the date and press OK; stopping it first keeps it from acting
            ' twice.
            Dim pick As New Timer With {.Interval = 50}
            AddHandler pick.Tick, Sub()
                                      Dim d = Application.OpenForms.OfType(Of dlgDay)().FirstOrDefault()
                                      If d Is Nothing Then Return
                                      pick.Stop()
                                      d.mcD.SetDate(picked)
                                      d.OK_Button.PerformClick()
                                  End Sub
            pick.Start()
            ' OnDoubleClick is protected, so it is reached through Priv; the assertions rely on
            ' the call returning once the dialog has closed.
            Priv(f.Label1, "OnDoubleClick", EventArgs.Empty)
            pick.Dispose()

            Assert.Equal(picked.ToShortDateString, f.Label1.Text)
            ' The header grid's cell at column 1, row 2 must carry the same date text as the
            ' label.
            Assert.Equal(f.Label1.Text, f.agsHdai.GetText2(1, 2, ""))
        End Using
    End Sub

    <Fact>
    Public Sub IndexColumn_ShowsItsHelpAndTakesOnlyNumbers()
        Using f = OpenMain()
            f.tabMain.SelectedTab = f.TabPage4
            ' Making the index column (6) current is what brings up lblHel.
            f.DGV2.CurrentCell = f.DGV2(6, 0)
            Assert.True(f.lblHel.Visible)
            Assert.StartsWith("指数", f.lblHel.Text)

            f.DGV2.BeginEdit(True)
            Dim letter As New KeyPressEventArgs("a"c), digit As New KeyPressEventArgs("5"c)
            ' The key presses go straight to the editing control; Handled set to true means the
            ' character was refused.
            Priv(f.DGV2.EditingControl, "OnKeyPress", letter)
            Priv(f.DGV2.EditingControl, "OnKeyPress", digit)
            Assert.True(letter.Handled)
            Assert.False(digit.Handled)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyRows_GetPlaceholderCodes_AndSortOrdersByThem()
        Using f = OpenMain()
            f.tabMain.SelectedTab = f.TabPage4
            TypeCell(f.DGV2, 3, 0, "フード")
            TypeCell(f.DGV2, 6, 0, "1")
            TypeCell(f.DGV2, 3, 1, "ドア")
            ' Rows given a work name but no code get 999 in column 0 and 999 plus a per-row
            ' sequence in column 1: 999001, then 999002.
            Assert.Equal({"999", "999001", "999", "999002"}, {f.DGV2(0, 0).Value, f.DGV2(1, 0).Value, f.DGV2(0, 1).Value, f.DGV2(1, 1).Value})

            ' Code 100 puts row 1 ahead of row 0's 999 when sorted.
            f.DGV2(0, 1).Value = "100"
            f.DGV2.CurrentCell = f.DGV2(7, 1)   ' the sort's writes keep the index of the row under the labour cell
            f.btnSort.PerformClick()
            Assert.Equal({"ドア", "フード"}, {f.DGV2(3, 0).Value, f.DGV2(3, 1).Value})
            ' The index value 1 typed on フード's row must travel with it to row 1.
            Assert.Equal("1", CStr(f.DGV2(6, 1).Value))
        End Using
    End Sub

    <Fact>
    Public Sub RowMenu_InsertsABlankRow_DeleteRecomputesTheTotals()
        Using f = OpenMain()
            f.tabMain.SelectedTab = f.TabPage4
            TypeCell(f.DGV2, 3, 0, "フード")
            TypeCell(f.DGV2, 6, 0, "1")
            f.DGV2.CurrentCell = f.DGV2(3, 0)
            ' Inserting above the current row pushes フード down to row 1.
            f.mnuRowIns.PerformClick()
            Assert.Null(f.DGV2(3, 0).Value)
            Assert.Equal("フード", f.DGV2(3, 1).Value)

            f.DGV2.CurrentCell = f.DGV2(3, 1)
            ' The delete asks for confirmation in a modal box; BoxAnswerer presses Yes, and
            ' exactly one box may appear.
            Using boxes As New BoxAnswerer("Yes")
                f.mnuRowDel.PerformClick()
                Assert.Single(boxes.Texts)
            End Using
            ' With the only filled row gone, the subtotal and lbl5 fall back to 0.
            Assert.Equal("0", f.agsSubTotal.GetText2(1, 1, ""))
            Assert.Equal("0", f.lbl5.Text)
        End Using
    End Sub

End Class

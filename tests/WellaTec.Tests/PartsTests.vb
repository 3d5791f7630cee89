''' <summary>
''' Checks that choosing the second 分類 lists its two 区分 in lstBunrui2, and that choosing the second
''' 区分 shows its single part in DGV1.
''' </summary>
Public Class PartsTests
    <Fact>
    Public Sub ChoosingBunruiThenKubun_ListsItsParts()
        Using f = OpenMain()
            f.tabMain.SelectedTab = f.TabPage4
            f.lstBunrui.SelectedIndex = 1
            Application.DoEvents()
            Assert.Equal({"ヘッドランプ", "テールランプ"}, f.lstBunrui2.Items.Cast(Of Object).Select(Function(o) f.lstBunrui2.GetItemText(o)))
            f.lstBunrui2.SelectedIndex = 1
            Application.DoEvents()
            Assert.Equal(1, f.DGV1.RowCount)
            Assert.Equal("テールランプ", f.DGV1(1, 0).Value)
        End Using
    End Sub
End Class

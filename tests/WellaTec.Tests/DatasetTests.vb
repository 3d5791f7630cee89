Imports System.Linq
Imports WellaTec

''' <summary>
''' The fills the program uses, run against the database the app's build makes from db/DP.sql.
''' </summary>
Public Class DatasetTests

    ''' <summary>
    ''' xUnit makes a new instance for every test, so the database path is set again before each
    ''' fill.
    ''' </summary>
    Public Sub New()
        ' The database the app's build writes, at the path setFolder gives it.
        Module1.m_strMDB1 = AppDir() & "\Temp\DP.mdb"
    End Sub

    <Fact>
    Public Sub HL_NumFillBy_LoadsOnlyTheHelpOfTheColumn()
        Dim ds As New DsHL()
        Dim ta As New DsHLTableAdapters.tblHelTableAdapter()

        ' Each fill returns its row count and leaves only the given HL_Num in tblHel, so 6 and
        ' then 9 each load exactly one help row, and row 0 belongs to the latest fill.
        Assert.Equal(1, ta.HL_NumFillBy(ds.tblHel, 6))
        Assert.StartsWith("指数", ds.Tables("tblHel").Rows(0)("Text"))
        Assert.Equal(1, ta.HL_NumFillBy(ds.tblHel, 9))
        Assert.Equal(9, ds.Tables("tblHel").Rows(0)("HL_Num"))
        Assert.StartsWith("個数", ds.Tables("tblHel").Rows(0)("Text"))
    End Sub

    <Fact>
    Public Sub FillByKCode_LoadsTheCatalogueOfEachCategory()
        Dim ds As New DsPaint1()
        Dim ta As New DsPaint1TableAdapters.PaintDBTableAdapter()

        ' Five categories are expected, among them 1110 and 1815; every category must have at
        ' least one catalogue row, and every row loaded for it must carry that code in Kcode.
        Assert.Equal(5, New DsPaint1TableAdapters.TKubunDBTableAdapter().Fill(ds.TKubunDB))
        Dim codes = ds.Tables("TKubunDB").Rows.Cast(Of DataRow).Select(Function(r) CInt(r("KCode"))).ToList()
        Assert.Contains(1110, codes)
        Assert.Contains(1815, codes)
        For Each code As Integer In codes
            Assert.True(ta.FillByKCode(ds.PaintDB, code) > 0)
            ' This check can only pass if each FillByKCode clears the rows of the previous
            ' category.
            Assert.All(ds.Tables("PaintDB").Rows.Cast(Of DataRow), Sub(r) Assert.Equal(code, r("Kcode")))
        Next

        ' Category 1110 has two catalogue rows, and the first of them is the front bumper.
        Assert.Equal(2, ta.FillByKCode(ds.PaintDB, 1110))
        Assert.Equal("フロントバンパー", ds.Tables("PaintDB").Rows(0)("SagyouNaiyou"))
    End Sub

    <Fact>
    Public Sub BunruiFills_LeadFromBunruiToKubunToParts()
        Dim ds As New DsBuhinDB()

        ' The chain is walked top down: 分類 1 (外装) has two 区分, and 区分 101 has three parts, whose
        ' first part has Code 101001.
        Assert.Equal(3, New DsBuhinDBTableAdapters.ta_tblBunrui1().Fill(ds.tblBunrui1))
        Assert.Equal("外装", ds.Tables("tblBunrui1").Rows(0)("分類"))

        Assert.Equal(2, New DsBuhinDBTableAdapters.ta_tblBunrui2().FillByBNum(ds.tblBunrui2, 1))
        Assert.Equal({"バンパー", "フェンダー"}, ds.Tables("tblBunrui2").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("区分"))))

        Assert.Equal(3, New DsBuhinDBTableAdapters.ta_tblBuhin().FillByKNum(ds.tblBuhin, 101))
        Assert.All(ds.Tables("tblBuhin").Rows.Cast(Of DataRow), Sub(r) Assert.Equal(101, r("KNum")))
        Assert.Equal(101001, ds.Tables("tblBuhin").Rows(0)("Code"))
        Assert.Equal("フロントバンパー", ds.Tables("tblBuhin").Rows(0)("Buhin"))
    End Sub

End Class

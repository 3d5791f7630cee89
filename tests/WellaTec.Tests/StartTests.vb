Imports classCalculation

''' <summary>The trial gate and the licence dialog, and the amount rounding every estimate uses.</summary>
Public Class StartTests

    ''' <summary>
    ''' settingReg is called through Priv without an instance; the tests below expect 0, 1, 2 or 3
    ''' from it.
    ''' </summary>
    Private Shared Function SettingReg() As Integer
        Return CInt(Priv(Nothing, "settingReg"))
    End Function

    Private Shared Sub FirstRun()
        Try
            ' DeleteSetting throws ArgumentException when the ArLite key is absent, so an already
            ' clean first run is simply let through.
            DeleteSetting("ArLite")
        Catch ex As ArgumentException
        End Try
    End Sub

    <Fact>
    Public Sub FirstRun_OpensTheTrialWithTheLicenceDialog()
        FirstRun()
        Assert.Equal(1, SettingReg())
        Using d As New dlgPass
            d.Show()
            ' On a first run the title shows day 1 of the 15 trial days.
            Assert.Equal("試用期限：1 / 15日", d.Text)
            Assert.Equal("キャンセルボタンを押すと、15日間試用出来ます。", d.Label2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TrialGate_CountsDaysFromTheSavedStart()
        FirstRun()
        SettingReg()
        ' A start saved 15 days ago still gives 1, 16 days ago gives 2, a start dated tomorrow
        ' gives 0, and camp set to "x" gives 3.
        SaveSetting("ArLite", "App", "date", Today.AddDays(-15).ToShortDateString)
        Assert.Equal(1, SettingReg())
        SaveSetting("ArLite", "App", "date", Today.AddDays(-16).ToShortDateString)
        Assert.Equal(2, SettingReg())
        SaveSetting("ArLite", "App", "date", Today.AddDays(1).ToShortDateString)
        Assert.Equal(0, SettingReg())
        SaveSetting("ArLite", "App", "camp", "x")
        Assert.Equal(3, SettingReg())
        ' The key is deleted again so that later tests start from a first run.
        FirstRun()
    End Sub

    <Fact>
    Public Sub WrongKey_IsRefusedWithItsMessage()
        FirstRun()
        SettingReg()
        ' BoxAnswerer answers each message box with OK and collects its text, so the single
        ' refusal message can be checked alongside Label1 and the camp value, which stays "max".
        Using d As New dlgPass, boxes As New BoxAnswerer("OK")
            d.Show()
            d.TextBox1.Text = "123456789012"
            d.OK_Button.PerformClick()
            Assert.Equal({"ライセンスキーが違います。"}, boxes.Texts)
            Assert.Equal("ライセンスキーが違います。", d.Label1.Text)
            Assert.Equal("max", GetSetting("ArLite", "App", "camp"))
        End Using
    End Sub

    <Fact>
    Public Sub FirstStart_MakesTheDataFolderWithTheMasterCsvs()
        Prepare()
        ' With the data folder deleted, setFolder must recreate it with the four master CSVs and
        ' the g_cp_FldN folder; m_strMDB1 is then pointed back at the built database.
        IO.Directory.Delete(m_strDataPath, True)
        setFolder()
        m_strMDB1 = AppDir() & "\Temp\DP.mdb"
        For Each csv In {strFile_CSV, strFile_JCSV, strFile_BCSV, strFile_HCSV}
            Assert.True(IO.File.Exists(m_strDataPath & csv), csv)
        Next
        Assert.True(IO.Directory.Exists(g_cp_FldN))
    End Sub

    <Fact>
    Public Sub Koutin_RoundsToAWholeYen()
        Dim k As New GoukeiKeisan
        ' koutin multiplies and gives whole yen: 1.5 × 8000 = 12,000 and 0.15 × 14,000 = 2,100,
        ' while 0.125 × 100 = 12.5 rounds up to 13 and 12.4 gives 12.
        Assert.Equal(12000L, k.koutin(1.5, 8000, 0))
        Assert.Equal(2100L, k.koutin(0.15, 14000, 0))
        Assert.Equal(13L, k.koutin(0.125, 100, 0, 0))
        Assert.Equal(12L, k.koutin(0.124, 100, 0, 0))
    End Sub

End Class

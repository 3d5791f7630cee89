' Starts the application and holds the state the rest of the program shares. Main asks settingReg
' for a mode, worked out from values in the per-user VB settings store, and then may show dlgPass
' and a splash before it runs frmMain. Before the main form runs, st001 fills every grid size in
' g_AGS and calls setFolder. setFolder builds the working folder tree on the current drive,
' empties its CP folder, seeds the Data folder with master CSV files when that folder is first
' created, and stores the paths in module fields. g_DFormat and g_Keta format date and number
' strings for display.
Imports System.IO

Module Module1
    Public culture As New System.Globalization.CultureInfo("ja-JP", True)

    Public g_test As String
    Public Const g_intPage As Short = 10
    Public g_AGS As ags
    Public m_Mesai As Denp_Mesai
    Public g_HKZ As Denp_HKZ
    Public m_Sagyou As Denp_Sagyo
    Public g_Jisya As jisya
    Public g_Denpyo As Denpyo
    Public g_MeName As String = Application.ProductName.ToString
    Public m_tbIndex As Integer = 0
    Public m_strDataPath As String = Nothing
    Public m_strTmpDataPath As String = Nothing
    Public m_strAppPath As String = Application.StartupPath
    Public g_cp_FN As String = "\CP_NewFile.mdb"
    Public g_cp_FldN As String = Nothing
    Public g_flgZipText As Short = 0
    Public m_strMDB1 As String = Nothing
    Public m_strMDB2 As String = Nothing
    Public m_MMaxRows As Integer = 10
    Public m_MMaxCols As Integer = 10

    ''' <summary>
    ''' These path pieces are joined by setFolder. ff gets a drive letter in front of it, so the
    ''' tree is &lt;drive&gt;:\Sollatia\DalbeZa, with Tmp\CP and Data beneath it.
    ''' </summary>
    Private ff As String = ":\Sollatia"
    Private fd As String = "\DalbeZa"
    Private tmp As String = "\Tmp"
    Private dat As String = "\Data"
    Private cp As String = "\CP"
    ''' <summary>
    ''' mdb is used twice: once after the application's Temp folder for m_strMDB1, and once after
    ''' Data for m_strMDB2.
    ''' </summary>
    Private mdb As String = "\DP.mdb"
    Private tmpMDB As String = "\Temp"
    Private db As String = "\db"

    Public flgFile As Short = 0
    Public fileOpen As Boolean = False

    Public strFile_A1 As String = "\AGS1.pnl"
    Public strFile_A2 As String = "\agsMain.pnl"
    Public strFile_A3 As String = "\agsHKZ1.pnl"
    Public strFile_A4 As String = "\agsSubTotal.pnl"
    Public strFile_A5 As String = "\agsTotal.pnl"
    Public strFile_A6 As String = "\CP_NewFile.zip"
    Public strFile_A7 As String = "\agsHDai.pnl"
    Public strFile_A8 As String = "\agsBMain.pnl"
    Public strFile_A9 As String = "\agsPMain.pnl"
    Public strFile_A10 As String = "\agsFuka.pnl"

    Public strFile_CSV As String = "\csvMS.csv"
    Public strFile_JCSV As String = "\csvJisya.csv"
    Public strFile_BCSV As String = "\csvBank.csv"
    Public strFile_HCSV As String = "\csvHyoudai.csv"

    '外板行
    Public arP() As Integer = {-1, 0, 26, 68, 110, 152, 194, 236, 278, 320, 362, 404, 446, 488, 530, _
        572, 614, 656, 698, 740, 782, 824}

    '----------------off---------ExpDate---------> 
    Public numD As Short = 15
    ''' <summary>
    ''' settingReg compares this with the "camp" setting and writes it there on a reset. A stored
    ''' value equal to it turns on the day check against numD, and any other value gives mode 3.
    ''' </summary>
    Private syo As String = "max"
    ''' <summary>
    ''' Row and column counts for grids. st001 sets every field here before the main form runs.
    ''' </summary>
    Public Structure ags
        Dim ags1Rows As Integer
        Dim ags1Cols As Integer
        Dim agsMainRows As Integer
        Dim agsMainCols As Integer
        Dim agsBMainRows As Integer
        Dim agsBMainCols As Integer
        Dim agsHKZ1Rows As Integer
        Dim agsHKZ1Cols As Integer
        Dim agsSubTotalRows As Integer
        Dim agsSubTotalCols As Integer
        Dim agsTotalRows As Integer
        Dim agsTotalCols As Integer
        Dim agsSetHDaiRows As Integer
        Dim agsSetHDaiCols As Integer

        Dim agsBankRows As Integer
        Dim agsBankCols As Integer
        Dim agsJisyaRows As Integer
        Dim agsJisyaCols As Integer
    End Structure

    Public Structure Denp_Mesai
        Dim mesaiA As String
        Dim mesaiB As String
        Dim mesaiC As String
        Dim mesaiD As String
        Dim mesaiE As String
        Dim mesaiF As String
        Dim mesaiG As String
        Dim mesaiH As String
    End Structure

    Public Structure Denp_HKZ
        Dim HKZKomoku As String()
        Dim HKZKingaku As Long()
    End Structure

    Public Structure Denp_Sagyo
        Dim BID As Integer()
        Dim Bui As String()
        Dim Parts As String()
        Dim PartsNo As String()
        Dim Sagyou As String()
        Dim Sisu As Double()
        Dim Kouchin As Long()
        Dim BKosu As Double()
        Dim BKei As Long()
    End Structure

    Public Structure jisya
        Dim coment As String
        Dim jisyaName As String
        Dim post As String
        Dim jisyaJyusyo As String
        Dim jisyaTEL As String
        Dim jisyaFAX As String
        Dim bank As String
        Dim koza As String
    End Structure

    Public Structure Denpyo
        Dim DNo As String
        Dim HDai As String
        Dim HDaiBun As String
        Dim SDay As String
        Dim RRate As Integer
        Dim PRate As Integer
        Dim KKB As String

        Dim fKeta As Short
        Dim fRound As Short

        Dim PaintSum As Long
        Dim PaintZairyo As Long
        Dim PaintBump As Long
        Dim PaintGSum As Long
        Dim KSSum As Long
        Dim BSSum As Long
        Dim KBSum As Long
        Dim SSum As Long
        Dim KNebiki As Long
        Dim KNebikiritu As Double
        Dim NebikiGSum As Long
        Dim SZei As Long
        Dim SZeiGaku As Long
        Dim SZeiRound As Short
        Dim ZKomiSum As Long
        Dim HZSum As Long
        Dim Sum As Long
        Dim Azukari As Long
        Dim GSum As Long
        Dim DMemo As String
        Dim PSort As Boolean
        Dim BSort As Boolean


        '自動車情報
        Dim Keisyo As String
        Dim Name As String
        Dim KName As String
        Dim KNo As Integer
        Dim Kubun As Boolean
        Dim Memo As String
        Dim SNo As Integer
        Dim Syonendo As String
        Dim Katasiki As String
        Dim SyataiNo As String
        Dim Meka As String
        Dim Syamei As String
        Dim Touroku As String
        Dim Eg As String
        Dim Kg As String
        Dim KataSitei As String

        Dim Ruibetu As String
        Dim YukoDay As Date
        Dim IroNo As String
        Dim IroSyurui As String
        Dim IroID As String
        Dim Koukinou As String
        Dim NyuDay As Date
        Dim Km As String
        Dim Bikou As String

        '計算パラメータ遂行時のキー
        Dim kingakuBun As String
        Dim flgJS As Boolean
    End Structure

    ''' <summary>
    ''' Modes from settingReg: 0 ends at once. 1 shows dlgPass and the splash, then runs frmMain. 2
    ''' shows dlgPass and the splash but then returns, so the main form never starts. 3 skips
    ''' dlgPass and runs frmMain. An exception from st001 or from the running main form is shown in
    ''' a message box, and then Main returns.
    ''' </summary>
    Public Sub Main()
        Application.EnableVisualStyles()
        Dim dlg As New dlgPass
        Dim i As Integer

        i = settingReg()

        Select Case i
            Case 0
                End
            Case 1
                dlg.ShowDialog()
                sp2.ShowSplash()
                Try
                    st001()
                    Application.EnableVisualStyles()
                    Application.Run(New frmMain)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            Case 2
                dlg.ShowDialog()
                sp2.ShowSplash()
                Exit Select

            Case 3
                sp2.ShowSplash()
                Try
                    st001()
                    Application.EnableVisualStyles()
                    Application.Run(New frmMain)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            Case Else
                Exit Select
        End Select
    End Sub

    ''' <summary>
    ''' Gives the age in days as today minus the stored "date" setting under ArLite\App, with the
    ''' time part dropped by DateValue. With numD = 15, a date stored 10 days ago gives 10 and mode
    ''' 1, and 20 days ago gives mode 2. A stored date after today gives a negative age and mode 0.
    ''' If "camp" differs from syo, the result is mode 3 whatever the date.
    ''' </summary>
    Private Function settingReg() As Integer
        Dim dDay As Long = 0
        Dim d01 As Date = Nothing
        Dim d02 As Date = CDate(Now.ToShortDateString)

        Dim cp As Integer = 0

        ' If any step here throws, for example when the stored date cannot be converted, the catch
        ' stores today as the new date along with default camp, color and font values. It then
        ' returns mode 1, so the next start counts days from this run.
        Try
            d01 = CDate(GetSetting("ArLite", "App", "date"))
            dDay = DateDiff(DateInterval.Day, DateValue(CStr(d01)), DateValue(CStr(d02)))

            If GetSetting("ArLite", "App", "camp") = syo Then
                If dDay < 0 Then
                    cp = 0
                ElseIf dDay <= numD Then
                    cp = 1
                ElseIf numD < dDay Then
                    cp = 2
                End If
            Else
                cp = 3
            End If

        Catch ex As Exception
            SaveSetting("ArLite", "App", "date", Now.ToShortDateString)
            SaveSetting("ArLite", "App", "camp", syo)
            SaveSetting("ArLite", "App", "color", "0")
            SaveSetting("ArLite", "App", "font", "MS　ゴシック")

            cp = 1
        End Try

        Return cp
    End Function

    ''' <summary>
    ''' Main runs this before frmMain starts, so the grid sizes and the folder and path fields are
    ''' already set when the form opens.
    ''' </summary>
    Private Sub st001()
        '申請№は名称と同じ！
        With g_AGS
            .ags1Cols = 8
            .ags1Rows = 2
            .agsMainCols = 10
            .agsMainRows = 2
            .agsBMainCols = 11
            .agsBMainRows = 10
            .agsHKZ1Cols = 3
            .agsHKZ1Rows = 8
            .agsSubTotalCols = 2
            .agsSubTotalRows = 9
            .agsTotalCols = 3
            .agsTotalRows = 10

            .agsJisyaCols = 2
            .agsJisyaRows = 11
            .agsBankCols = 2
            .agsBankRows = 7

            .agsSetHDaiCols = 3
            .agsSetHDaiRows = 6

        End With
        setFolder()

    End Sub

    ''' <summary>
    ''' Clears ReadOnly on the folder tree, so that setFolder's delete of the CP folder does not
    ''' fail on a read-only file.
    ''' </summary>
    Public Sub ClearReadonly(ByVal dir As String)
        'ReadOnly属性を削除する
        RemoveReadonlyAttribute(New System.IO.DirectoryInfo(dir))
    End Sub
    ''' <summary>
    ''' Walks the tree depth-first, clearing ReadOnly on the directory itself, on its files and on
    ''' every subdirectory. Setting Normal replaces the whole attribute set, so a read-only item
    ''' also loses flags such as Hidden. Items without ReadOnly keep their attributes.
    ''' </summary>
    Public Sub RemoveReadonlyAttribute(ByVal dirInfo As System.IO.DirectoryInfo)
        'ディレクトリの属性を変更
        If (dirInfo.Attributes And System.IO.FileAttributes.ReadOnly) = System.IO.FileAttributes.ReadOnly Then
            dirInfo.Attributes = System.IO.FileAttributes.Normal
        End If
        'ディレクトリにあるファイルの属性を変更
        Dim fi As System.IO.FileInfo
        For Each fi In dirInfo.GetFiles()
            If (fi.Attributes And System.IO.FileAttributes.ReadOnly) = System.IO.FileAttributes.ReadOnly Then
                fi.Attributes = System.IO.FileAttributes.Normal
            End If
        Next fi
        'サブディレクトリにあるファイルとディレクトリをたどる
        Dim dirs() As System.IO.DirectoryInfo = dirInfo.GetDirectories()
        Dim di As System.IO.DirectoryInfo
        For Each di In dirs
            RemoveReadonlyAttribute(di)
        Next di
    End Sub

    ''' <summary>
    ''' Each level is created only if it is missing. A failure to create one of the first three
    ''' levels is swallowed and shows up later, when a following step throws. The outer catch then
    ''' shows a message box and skips the remaining steps, so a throw at the CP step leaves
    ''' m_strDataPath and both MDB paths unchanged.
    ''' </summary>
    Public Sub setFolder()
        Dim strFolderPath As String = Nothing
        Dim strFolderPath_PN As String = Nothing
        Dim strFolderPath_Tmp As String = Nothing
        Dim strFolderPath_CP As String = Nothing
        Dim strFolderPath_Data As String = Nothing
        Dim strFile_MDB As String = Nothing

        ' The drive letter is taken from the first character of the current directory. For
        ' example, running from D:\x gives D:\Sollatia\DalbeZa.
        Try
            'フォルダーがあるか
            strFolderPath = Directory.GetCurrentDirectory()(0) & ff
            If Not Directory.Exists(strFolderPath) Then
                Try
                    Directory.CreateDirectory(strFolderPath)
                Catch ex As Exception

                End Try
            End If

            strFolderPath_PN = strFolderPath & fd
            If Not Directory.Exists(strFolderPath_PN) Then
                Try
                    Directory.CreateDirectory(strFolderPath_PN)
                Catch ex As Exception

                End Try
            End If

            strFolderPath_Tmp = strFolderPath_PN & tmp
            ' This path is recorded before the folder is created, so it is set even if creating
            ' the folder fails.
            m_strTmpDataPath = strFolderPath_Tmp
            If Not Directory.Exists(strFolderPath_Tmp) Then
                Try
                    Directory.CreateDirectory(strFolderPath_Tmp)
                Catch ex As Exception

                End Try
            End If

            strFolderPath_CP = strFolderPath_Tmp & cp
            g_cp_FldN = strFolderPath_CP

            ' The CP folder is emptied on every start by deleting and recreating it. A recursive
            ' delete throws on read-only files, so their attributes are cleared first.
            If Not Directory.Exists(strFolderPath_CP) Then
                Directory.CreateDirectory(strFolderPath_CP)
            Else
                ClearReadonly(strFolderPath_CP)
                Directory.Delete(strFolderPath_CP, True)
                Directory.CreateDirectory(strFolderPath_CP)
            End If

            strFolderPath_Data = strFolderPath_PN & dat
            m_strDataPath = strFolderPath_Data

            ' The master CSVs are copied only when Data is newly created. An existing Data folder
            ' keeps its files as they are, even if some are missing. A missing source file makes
            ' File.Copy throw into the outer catch.
            If Not Directory.Exists(strFolderPath_Data) Then
                Directory.CreateDirectory(strFolderPath_Data)
                'マスターＣＳＶ配布
                Dim s_file As String = m_strAppPath & db
                Dim d_file As String = strFolderPath_Data
                System.IO.File.Copy(s_file & strFile_CSV, d_file & strFile_CSV)
                System.IO.File.Copy(s_file & strFile_JCSV, d_file & strFile_JCSV)
                System.IO.File.Copy(s_file & strFile_BCSV, d_file & strFile_BCSV)
                System.IO.File.Copy(s_file & strFile_HCSV, d_file & strFile_HCSV)

            End If

            ' Only paths are stored here: m_strMDB1 points into the application's Temp folder and
            ' m_strMDB2 into Data. No database file is copied or checked.
            Dim ss As String = System.Windows.Forms.Application.StartupPath & tmpMDB & mdb
            strFile_MDB = strFolderPath_Data & mdb
            m_strMDB1 = ss
            m_strMDB2 = strFile_MDB
            'テンプファイル類取り崩し
            ClearReadonly(strFolderPath_PN)

        Catch ex As Exception
            MsgBox("フォルダーエラー / " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Formats a date string with the Japanese imperial calendar: "g" gives the era name and "yy"
    ''' the two-digit year within that era. Nothing, an empty string (VB's = treats the two as
    ''' equal) and text that IsDate rejects all return Nothing.
    ''' </summary>
    Public Function g_DFormat(ByVal sDay As String) As String
        Dim strTmp As String = Nothing
        Dim jpCalendar As System.Globalization.CultureInfo
        '日付ＯＫ
        If sDay = Nothing Then
            strTmp = Nothing
        Else
            If IsDate(sDay) Then
                ' Building a new culture here leaves the module's shared culture field on its
                ' default calendar.
                jpCalendar = New System.Globalization.CultureInfo("ja-JP", True)
                jpCalendar.DateTimeFormat.Calendar = (New System.Globalization.JapaneseCalendar())

                strTmp = CDate(sDay).ToString("gyy年MM月dd日", jpCalendar)
            Else
                strTmp = Nothing
            End If
        End If

        Return strTmp
    End Function

    ''' <summary>
    ''' Adds thousands separators, so "1234567" gives "1,234,567" and "-1234" gives "-1,234". CLng
    ''' rounds a tie to the even integer, so "12.5" gives "12". A value outside the Long range
    ''' throws. Zero formats as an empty string under "#,###".
    ''' </summary>
    Public Function g_Keta(ByVal sKazu As String) As String
        Dim spl As String

        If sKazu = Nothing Then
            spl = Nothing
        Else
            If IsNumeric(sKazu) Then
                spl = CLng(sKazu).ToString("#,###")
            Else
                spl = Nothing
            End If
        End If

        Return spl
    End Function

End Module

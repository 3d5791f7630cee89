Option Explicit On


Public Class dlgPass

    Private max As String = "pine"
    Private MM As String = "1689"
    Private xCnt As Integer = 0

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        If IsNumeric(Me.TextBox1.Text) AndAlso psx(Me.TextBox1.Text) = True Then
            MsgBox("お買い上げ、ありがとうございます。")
            Me.Label1.Text = "お買い上げ、ありがとうございます。"
            Me.TextBox1.Enabled = False
        Else
            MsgBox("ライセンスキーが違います。")
            Me.Label1.Text = "ライセンスキーが違います。"

            ' While the day count is at most numD, only the dialog closes; once it exceeds numD,
            ' the whole application exits.
            If xCnt <= numD Then
                Me.Close()
            ElseIf numD < xCnt Then

                System.Windows.Forms.Application.Exit()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Splits the key's digits into groups of 3, 3, 1, 3 and 2 characters and accepts it when MM
    ''' divided by three, minus every group, comes to zero. A key under twelve digits makes
    ''' Substring throw, which the Catch turns into False, and digits past the twelfth are ignored.
    ''' </summary>
    Private Function psx(ByVal x As Long) As Boolean
        Dim p1 As String = Nothing
        Dim p2 As String = Nothing
        Dim jan As String = Nothing
        Dim code As String = Nothing
        Dim lst As String = Nothing
        Try

            Dim psd As String = x
            p1 = psd.Substring(0, 3)
            p2 = psd.Substring(3, 3)
            jan = psd.Substring(6, 1)
            code = psd.Substring(7, 3)
            lst = psd.Substring(10, 2)
            If CLng(CLng(MM) / 3 - CLng(p1) - CLng(p2) - CLng(jan) - CLng(code) - CLng(lst)) = 0 Then
                ' The value in max is saved under the ArLite/App/camp setting before True is
                ' returned.
                SaveSetting("ArLite", "App", "camp", max)
                psx = True
            Else
                psx = False
            End If
        Catch ex As Exception
            psx = False
        End Try

    End Function

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

        ' This is the same day-count rule as a failed key: close the dialog within the trial, or
        ' exit the application after it.
        If xCnt <= numD Then
            Me.Close()
        ElseIf numD < xCnt Then
            Application.Exit()
        End If
    End Sub

    Private Sub dlgPass_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim act As Long = Nothing
        Dim myD As Date = Nothing

        Dim todayA As Date = Now.ToShortDateString

        Try
            ' If the stored date is missing or can't be converted, the exception is swallowed, so
            ' xCnt stays 0 and the title and labels keep their designer text.
            myD = GetSetting("ArLite", "App", "date", "")
            ' Days are counted inclusively: a stored date equal to today gives 0 + 1 = 1, and one
            ' two days earlier gives 3.
            act = DateAndTime.DateDiff(DateInterval.Day, DateAndTime.DateValue(CStr(myD)), DateAndTime.DateValue(CStr(todayA)), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) + 1

            Dim res As String = GetSetting("ArLite", "App", "camp", "")

            xCnt = act
            Me.Text = "試用期限：" & act & " / " & numD.ToString() & "日"
            Me.Label2.Text = "キャンセルボタンを押すと、" & numD.ToString() & "日間試用出来ます。"
        Catch ex As Exception

        End Try

    End Sub


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' OK stays disabled until something is typed, so an empty key never reaches the check.
        If 0 < Me.TextBox1.Text.Length Then
            Me.OK_Button.Enabled = True
        Else
            Me.OK_Button.Enabled = False
        End If
    End Sub
End Class

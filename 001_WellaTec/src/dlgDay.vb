''' <summary>
''' 作成日の選択ダイアログ。カレンダーで選んだ日付を lblD に書き、OK で閉じる。
''' </summary>
Public Class dlgDay

    ''' <summary>
    ''' frmMain reads lblD.Text after OK, so lblD holds the last picked date, or the label text it
    ''' was seeded with if none was picked.
    ''' </summary>
    Private Sub mcD_DateChanged(sender As Object, e As DateRangeEventArgs) Handles mcD.DateChanged
        lblD.Text = e.Start.ToShortDateString
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' With Cancel, frmMain leaves Label1 and the spreadsheet cell unchanged.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class

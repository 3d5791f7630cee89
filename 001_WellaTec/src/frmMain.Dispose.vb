' Handles disposal, a recalculation via calRow on each row entered in dgvP, and a date dialog
' opened by double-clicking Label1 whose accepted date is copied to Label1 and agsHdai cell (1,
' 2).
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form 重寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is still disposed if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 設計工具所需的

#Region "非編輯區"

    Private Sub dgvP_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvP.RowEnter

        Call calRow("")

    End Sub

#End Region

    Private Sub Label1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.DoubleClick
        Dim d As New dlgDay
        Try
            d.lblD.Text = Label1.Text
            ' If Label1 text is not a date, CDate throws and the empty Catch leaves the dialog's
            ' default date.
            d.mcD.SetDate(CDate(Label1.Text))
        Catch ex As Exception
        End Try
        d.ShowDialog()

        If d.DialogResult = Windows.Forms.DialogResult.OK Then
            Try
                Label1.Text = d.lblD.Text
                agsHdai.SetText(1, 2, Label1.Text)
            Catch ex As Exception
            End Try

        End If
        ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
        d.Dispose()
        d = Nothing

    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class

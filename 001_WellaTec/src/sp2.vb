''' <summary>
''' 起動時のスプラッシュ。製品名を表示し、メイン画面の前に自分で閉じる。
''' </summary>
Public Class sp2
    Inherits System.Windows.Forms.Form

    Private lblName As New System.Windows.Forms.Label

    ''' <summary>
    ''' Builds a borderless, taskbar-hidden 360×160 white form centred on screen, with one label
    ''' filling it that shows Application.ProductName in bold.
    ''' </summary>
    Public Sub New()
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        Me.ClientSize = New System.Drawing.Size(360, 160)
        Me.BackColor = System.Drawing.Color.White
        lblName.Dock = System.Windows.Forms.DockStyle.Fill
        lblName.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold)
        lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblName.Text = Application.ProductName
        Me.Controls.Add(lblName)
    End Sub

    ''' <summary>
    ''' Refresh paints the form at once, because Sleep then blocks this thread for 1.5 seconds
    ''' without pumping messages; Close and the end of the Using block dispose the form.
    ''' </summary>
    Public Shared Sub ShowSplash()
        Using s As New sp2
            s.Show()
            s.Refresh()
            System.Threading.Thread.Sleep(1500)
            s.Close()
        End Using
    End Sub

End Class

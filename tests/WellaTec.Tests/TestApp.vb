Imports System.IO
Imports System.Reflection

''' <summary>
''' Brings the program to the state Module1.Main leaves it in after the licence gate: st001 sets
''' the grid sizes and the folders, with the program folder (db\ CSVs, Temp\DP.mdb) taken from
''' the app's own build output, 001_WellaTec/src/bin/&lt;Configuration&gt;.
''' </summary>
Friend Module TestApp

    Private prepared As Boolean

    Friend Function AppDir() As String
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)
        Dim root As String = dir
        Do Until Directory.Exists(Path.Combine(root, "001_WellaTec"))
            root = Path.GetDirectoryName(root)
        Loop
        Return Path.Combine(root, "001_WellaTec", "src", "bin", Path.GetFileName(dir))
    End Function

    Friend Sub Prepare()
        If prepared Then Return
        m_strAppPath = AppDir()
        Call Priv(Nothing, "st001")
        ' setFolder records Application.StartupPath, which is the test runner's folder here.
        m_strMDB1 = AppDir() & "\Temp\DP.mdb"
        prepared = True
    End Sub

    ''' <summary>frmMain shown, with 新規作成 pressed, as a user starts an estimate.</summary>
    Friend Function OpenMain() As frmMain
        Prepare()
        Dim f As New frmMain
        f.Show()
        f.Button1.PerformClick()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Calls a private method of the program (a Module1 function when target is Nothing).</summary>
    Friend Function Priv(target As Object, name As String, ParamArray args() As Object) As Object
        Dim t As Type = If(target Is Nothing, GetType(frmMain).Assembly.GetType("WellaTec.Module1"), target.GetType())
        Return t.GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static).Invoke(target, args)
    End Function

    ''' <summary>Types text into a grid cell the way a user does: begin an edit, type, leave it.</summary>
    Friend Sub TypeCell(dg As DataGridView, col As Integer, row As Integer, text As String)
        dg.CurrentCell = dg(col, row)
        dg.BeginEdit(True)
        dg.EditingControl.Text = text
        dg.EndEdit()
        Application.DoEvents()
    End Sub

End Module

''' <summary>
''' Answers the program's modal boxes while a test's call runs: each box that opens is recorded
''' and closed through its button whose text is answer (or just closed), so no test waits on one.
''' </summary>
Friend Class BoxAnswerer
    Implements IDisposable

    Private ReadOnly answer As String
    Private WithEvents tick As New Timer With {.Interval = 50}
    Friend ReadOnly Seen As New List(Of Form)
    ''' <summary>The text of each box (Mono's message box keeps it in msgbox_text).</summary>
    Friend ReadOnly Texts As New List(Of String)

    Friend Sub New(answer As String)
        Me.answer = answer
        tick.Start()
    End Sub

    Private Sub tick_Tick(sender As Object, e As EventArgs) Handles tick.Tick
        Dim box As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso Not Seen.Contains(x))
        If box Is Nothing Then Return
        Seen.Add(box)
        Dim f = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Texts.Add(If(f Is Nothing, box.Text, CStr(f.GetValue(box))))
        Dim b As Button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(x) x.Text.Replace("&", "") = answer)
        If b IsNot Nothing Then b.PerformClick() Else box.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tick.Dispose()
    End Sub
End Class

' Declares the fields and controls of the main window form, a partial class whose other parts hold
' its code. The fields here are plain state shared by the form's handlers: key counters, file name
' strings, data tables, cell editing references, two doubles, a print file name and an edit flag.
' Each control is Friend WithEvents, so handlers can bind to it with Handles clauses. The controls
' include ActiveX spreadsheet grids, a DataGridView, text boxes, tabs, printing objects, file
' dialogs and a context menu.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "変数"
    ''' <summary>
    ''' Both counters are Integer fields, so they start at zero when the form is created.
    ''' </summary>
    Dim x1 As Integer 'UP,DOWNキーカウント
    Dim y1 As Integer 'UP,DOWNキーカウント
    Dim strFile_B1 As String
    Dim strFile_B2 As String
    Dim strFile_B3 As String
    Dim dno As String

    Dim dgvRw As Integer
    Dim dgvCl As Integer
    Dim dt As DataTable    'KakusyuDB読込用
    Dim srtDt As DataTable '並び替え用

    ''' <summary>
    ''' A DataGridViewTextBoxEditingControl is the text box a DataGridView shows while a cell is
    ''' being edited. This field is not declared WithEvents, so its events can only be hooked with
    ''' AddHandler.
    ''' </summary>
    Private TextEditCtrl As DataGridViewTextBoxEditingControl

    ''' <summary>
    ''' Held apart from TextEditCtrl, so each reference can carry its own handlers.
    ''' </summary>
    Private dgvP_TextEditCtrl As DataGridViewTextBoxEditingControl

    Dim cwA As Double
    Dim cwB As Double

    '印刷物ファイル名
    Dim fnCSV As String
    '編集中のフラグ
    Dim flgEdit As Boolean


#End Region

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' One of five AxGoSpread ActiveX grids on this form, together with agsHKZ1, agsTotal,
    ''' agsSubTotal and agsHdai.
    ''' </summary>
    Friend WithEvents AGS1 As AxGoSpreadLib.AxGoSpread
    Friend WithEvents pnlTotal As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents agsHKZ1 As AxGoSpreadLib.AxGoSpread
    Friend WithEvents agsTotal As AxGoSpreadLib.AxGoSpread
    Friend WithEvents pnlSubTotal As System.Windows.Forms.Panel
    Friend WithEvents agsSubTotal As AxGoSpreadLib.AxGoSpread
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblDNo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtMemo As System.Windows.Forms.TextBox
    Friend WithEvents cbo2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboHdai As System.Windows.Forms.ComboBox
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents agsHdai As AxGoSpreadLib.AxGoSpread
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents txtRR As System.Windows.Forms.TextBox
    Friend WithEvents txtPR As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Declared WithEvents so a PrintPage handler can draw the pages, and PrintPreviewDialog1 can
    ''' show the same document before it is printed.
    ''' </summary>
    Friend WithEvents PrintDocument1 As PrintDocument
    Friend WithEvents dlgSave As SaveFileDialog
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    ''' <summary>
    ''' Context menu strip, declared together with the ToolStrip items mnuRowIns, the separator
    ''' ToolStripMenuItem4 and mnuRowDel.
    ''' </summary>
    Friend WithEvents conMS As ContextMenuStrip
    Friend WithEvents mnuRowIns As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripSeparator
    Friend WithEvents mnuRowDel As ToolStripMenuItem
    ''' <summary>
    ''' dlgOpen and dlgSave are separate dialogs, so opening and saving can each keep their own
    ''' settings.
    ''' </summary>
    Friend WithEvents dlgOpen As OpenFileDialog
    Friend WithEvents lblCol As Label
    Friend WithEvents lblRow As Label
    Friend WithEvents DGV1 As DataGridView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents chk1 As System.Windows.Forms.CheckBox

End Class

Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.agsHKZ1 = New AxGoSpreadLib.AxGoSpread
        Me.pnlTotal = New System.Windows.Forms.Panel
        Me.agsTotal = New AxGoSpreadLib.AxGoSpread
        Me.pnlSubTotal = New System.Windows.Forms.Panel
        Me.agsSubTotal = New AxGoSpreadLib.AxGoSpread
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.lblHel = New System.Windows.Forms.Label
        Me.BsTblHel = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsHL = New WellaTec.DsHL
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.dgvMSI = New System.Windows.Forms.DataGridView
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.btnSort = New System.Windows.Forms.Button
        Me.chk1 = New System.Windows.Forms.CheckBox
        Me.DGV2 = New System.Windows.Forms.DataGridView
        Me.code1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.code2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bui1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MBIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBI = New WellaTec.DsBI
        Me.buhin1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.buhin2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sagyou1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.BsSagyo = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSagyo = New WellaTec.DsSagyo
        Me.sisu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.koutin1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.buhintanka = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.kosuu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.buhinkei1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.conMS = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuRowIns = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRowDel = New System.Windows.Forms.ToolStripMenuItem
        Me.Button6 = New System.Windows.Forms.Button
        Me.pnlBuhin = New System.Windows.Forms.Panel
        Me.lstBunrui = New System.Windows.Forms.ListBox
        Me.DsBuhinDB = New WellaTec.DsBuhinDB
        Me.lstBunrui2 = New System.Windows.Forms.ListBox
        Me.DGV1 = New System.Windows.Forms.DataGridView
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BuhinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.agsBMain = New AxGoSpreadLib.AxGoSpread
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.lblCol = New System.Windows.Forms.Label
        Me.lblBCode = New System.Windows.Forms.Label
        Me.lblRow = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.lblZSUM = New System.Windows.Forms.Label
        Me.lblZr1 = New System.Windows.Forms.Label
        Me.lblKsoSum = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.lblFSum = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.lblZrSum = New System.Windows.Forms.Label
        Me.tabSub = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.btnPsave1 = New System.Windows.Forms.Button
        Me.gbBmp = New System.Windows.Forms.GroupBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.chkSibo = New System.Windows.Forms.CheckBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.rdoClr2 = New System.Windows.Forms.RadioButton
        Me.rdoClrB = New System.Windows.Forms.RadioButton
        Me.rdoClr1 = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.rdoBmpS = New System.Windows.Forms.RadioButton
        Me.rdoBmpL = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.btn2CsAdd = New System.Windows.Forms.Button
        Me.rdo2CsRofEx = New System.Windows.Forms.RadioButton
        Me.rdo2CsRof = New System.Windows.Forms.RadioButton
        Me.rdo2CsNot = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnTipAdd = New System.Windows.Forms.Button
        Me.rdoTipRofEx = New System.Windows.Forms.RadioButton
        Me.rdoTipRof = New System.Windows.Forms.RadioButton
        Me.rdoTipNot = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkAll = New System.Windows.Forms.CheckBox
        Me.txtZr = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnPSort = New System.Windows.Forms.Button
        Me.chk2 = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.gb2 = New System.Windows.Forms.GroupBox
        Me.lstTKubun = New System.Windows.Forms.ListBox
        Me.bsTKubunDB = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPaint1 = New WellaTec.DsPaint1
        Me.dgvPaintDB = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsPaintDB = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgvP = New System.Windows.Forms.DataGridView
        Me.KCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bui = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.PName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.P = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.bsPPKubun = New System.Windows.Forms.BindingSource(Me.components)
        Me.PSize = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.bsPPSiz = New System.Windows.Forms.BindingSource(Me.components)
        Me.etc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PSisu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PKtin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Zr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Zairyo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.agsPMain = New AxGoSpreadLib.AxGoSpread
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.chk2SS = New System.Windows.Forms.CheckBox
        Me.chkTipS = New System.Windows.Forms.CheckBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.txt2KsK = New System.Windows.Forms.TextBox
        Me.txt2SS = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtTipK = New System.Windows.Forms.TextBox
        Me.txtTipS = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtKksK = New System.Windows.Forms.TextBox
        Me.txtKksS = New System.Windows.Forms.TextBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.numKks = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.agsFuka = New AxGoSpreadLib.AxGoSpread
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.txtSlZ = New System.Windows.Forms.TextBox
        Me.txtBsZ = New System.Windows.Forms.TextBox
        Me.txtBwZ = New System.Windows.Forms.TextBox
        Me.txtDsZ = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.chkBt = New System.Windows.Forms.CheckBox
        Me.txtBkK = New System.Windows.Forms.TextBox
        Me.txtBkS = New System.Windows.Forms.TextBox
        Me.txtSiK = New System.Windows.Forms.TextBox
        Me.txtSiS = New System.Windows.Forms.TextBox
        Me.numSl = New System.Windows.Forms.NumericUpDown
        Me.txtBsK = New System.Windows.Forms.TextBox
        Me.txtBsS = New System.Windows.Forms.TextBox
        Me.numBs = New System.Windows.Forms.NumericUpDown
        Me.txtBwK = New System.Windows.Forms.TextBox
        Me.txtBwS = New System.Windows.Forms.TextBox
        Me.numBw = New System.Windows.Forms.NumericUpDown
        Me.txtDsK = New System.Windows.Forms.TextBox
        Me.txtDsS = New System.Windows.Forms.TextBox
        Me.numDs = New System.Windows.Forms.NumericUpDown
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txt2TK = New System.Windows.Forms.TextBox
        Me.txt2TS = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.num2T = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.dgvPM = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblPSum = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.dgvMS = New System.Windows.Forms.DataGridView
        Me.flg = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.M1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.M2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.M3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.M4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.M5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.M6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.M7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.M8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.dgvJisya = New System.Windows.Forms.DataGridView
        Me.col1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.col2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvBank = New System.Windows.Forms.DataGridView
        Me.dgvSetHDai = New System.Windows.Forms.DataGridView
        Me.Button5 = New System.Windows.Forms.Button
        Me.agsHdai = New AxGoSpreadLib.AxGoSpread
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtMemo = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblDNo = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cbo2 = New System.Windows.Forms.ComboBox
        Me.cboHdai = New System.Windows.Forms.ComboBox
        Me.lbl6 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.txt3 = New System.Windows.Forms.TextBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTax = New System.Windows.Forms.TextBox
        Me.txtRR = New System.Windows.Forms.TextBox
        Me.txtPR = New System.Windows.Forms.TextBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineS1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineS2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.AGS1 = New AxGoSpreadLib.AxGoSpread
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.dgvAGS = New System.Windows.Forms.DataGridView
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog
        Me.BsBunrui1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ta_tblBuhin = New WellaTec.DsBuhinDBTableAdapters.ta_tblBuhin
        Me.Ta_tblBunrui2 = New WellaTec.DsBuhinDBTableAdapters.ta_tblBunrui2
        Me.Ta_tblBunrui1 = New WellaTec.DsBuhinDBTableAdapters.ta_tblBunrui1
        Me.tam1 = New WellaTec.DsSagyoTableAdapters.TableAdapterManager
        Me.taM_Sagyo = New WellaTec.DsSagyoTableAdapters.M_SagyoTableAdapter
        Me.tam2 = New WellaTec.dsDP1TableAdapters.TableAdapterManager
        Me.taTblDp = New WellaTec.dsDP1TableAdapters.tblDpTableAdapter
        Me.taTblHKZ = New WellaTec.dsDP1TableAdapters.tblHKZTableAdapter
        Me.taTblJisya = New WellaTec.dsDP1TableAdapters.tblJisyaTableAdapter
        Me.taDP_M_Sagyo = New WellaTec.dsDP1TableAdapters.tblSgTableAdapter
        Me.tam3 = New WellaTec.DsBITableAdapters.TableAdapterManager
        Me.taM_BI = New WellaTec.DsBITableAdapters.M_BITableAdapter
        Me.DsDP1 = New WellaTec.dsDP1
        Me.taTblHel = New WellaTec.DsHLTableAdapters.tblHelTableAdapter
        Me.TableAdapterManager = New WellaTec.DsHLTableAdapters.TableAdapterManager
        Me.taPPKubun = New WellaTec.DsPaint1TableAdapters.PPKubunTableAdapter
        Me.tam4 = New WellaTec.DsPaint1TableAdapters.TableAdapterManager
        Me.taPaintDB = New WellaTec.DsPaint1TableAdapters.PaintDBTableAdapter
        Me.taPPSiz = New WellaTec.DsPaint1TableAdapters.PPSizTableAdapter
        Me.taTKubunDB = New WellaTec.DsPaint1TableAdapters.TKubunDBTableAdapter
        Me.SS1 = New System.Windows.Forms.StatusStrip
        Me.ss1_lbl1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ss1_lbl2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ss1_lbl3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.agsHKZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTotal.SuspendLayout()
        CType(Me.agsTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSubTotal.SuspendLayout()
        CType(Me.agsSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.BsTblHel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsHL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dgvMSI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MBIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsSagyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSagyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.conMS.SuspendLayout()
        Me.pnlBuhin.SuspendLayout()
        CType(Me.DsBuhinDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agsBMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.tabSub.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.gbBmp.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gb2.SuspendLayout()
        CType(Me.bsTKubunDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPaint1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPaintDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPaintDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPPKubun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPPSiz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agsPMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.numKks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agsFuka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.numSl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num2T, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.dgvPM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.dgvMS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.dgvJisya, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvBank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSetHDai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agsHdai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.AGS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.dgvAGS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsBunrui1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDP1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SS1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlTotal, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlSubTotal, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 475)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1164, 157)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.agsHKZ1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(382, 151)
        Me.Panel3.TabIndex = 4
        '
        'agsHKZ1
        '
        Me.agsHKZ1.Enabled = True
        Me.agsHKZ1.Location = New System.Drawing.Point(8, 3)
        Me.agsHKZ1.Name = "agsHKZ1"
        Me.agsHKZ1.OcxState = CType(resources.GetObject("agsHKZ1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.agsHKZ1.Size = New System.Drawing.Size(233, 140)
        Me.agsHKZ1.TabIndex = 0
        '
        'pnlTotal
        '
        Me.pnlTotal.Controls.Add(Me.agsTotal)
        Me.pnlTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTotal.Location = New System.Drawing.Point(779, 3)
        Me.pnlTotal.Name = "pnlTotal"
        Me.pnlTotal.Size = New System.Drawing.Size(382, 151)
        Me.pnlTotal.TabIndex = 3
        '
        'agsTotal
        '
        Me.agsTotal.Enabled = True
        Me.agsTotal.Location = New System.Drawing.Point(8, 3)
        Me.agsTotal.Name = "agsTotal"
        Me.agsTotal.OcxState = CType(resources.GetObject("agsTotal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.agsTotal.Size = New System.Drawing.Size(147, 120)
        Me.agsTotal.TabIndex = 0
        '
        'pnlSubTotal
        '
        Me.pnlSubTotal.Controls.Add(Me.agsSubTotal)
        Me.pnlSubTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSubTotal.Location = New System.Drawing.Point(391, 3)
        Me.pnlSubTotal.Name = "pnlSubTotal"
        Me.pnlSubTotal.Size = New System.Drawing.Size(382, 151)
        Me.pnlSubTotal.TabIndex = 2
        '
        'agsSubTotal
        '
        Me.agsSubTotal.Enabled = True
        Me.agsSubTotal.Location = New System.Drawing.Point(8, 3)
        Me.agsSubTotal.Name = "agsSubTotal"
        Me.agsSubTotal.OcxState = CType(resources.GetObject("agsSubTotal.OcxState"), System.Windows.Forms.AxHost.State)
        Me.agsSubTotal.Size = New System.Drawing.Size(140, 91)
        Me.agsSubTotal.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnPrint, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHel, 0, 8)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1184, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(106, 820)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(3, 492)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Label9"
        Me.Label9.Visible = False
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Location = New System.Drawing.Point(3, 741)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 76)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "終　了"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 76)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "新規作成"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Location = New System.Drawing.Point(3, 85)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 76)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "ファイルを開く"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(3, 249)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 76)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "保　存"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPrint.Enabled = False
        Me.btnPrint.Location = New System.Drawing.Point(3, 331)
        Me.btnPrint.Name = "btnPrint"
        Me.HelpProvider1.SetShowHelp(Me.btnPrint, False)
        Me.btnPrint.Size = New System.Drawing.Size(100, 76)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "印　刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'lblHel
        '
        Me.lblHel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsTblHel, "Text", True))
        Me.lblHel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHel.Location = New System.Drawing.Point(3, 656)
        Me.lblHel.Name = "lblHel"
        Me.lblHel.Size = New System.Drawing.Size(100, 82)
        Me.lblHel.TabIndex = 8
        Me.lblHel.Text = "Label9"
        Me.lblHel.Visible = False
        '
        'BsTblHel
        '
        Me.BsTblHel.DataMember = "tblHel"
        Me.BsTblHel.DataSource = Me.DsHL
        '
        'DsHL
        '
        Me.DsHL.DataSetName = "DsHL"
        Me.DsHL.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.SystemColors.Window
        Me.Panel1.Controls.Add(Me.tabMain)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(8, 188)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1173, 635)
        Me.Panel1.TabIndex = 2
        '
        'tabMain
        '
        Me.tabMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabMain.Controls.Add(Me.TabPage1)
        Me.tabMain.Controls.Add(Me.TabPage4)
        Me.tabMain.Controls.Add(Me.TabPage2)
        Me.tabMain.Controls.Add(Me.TabPage3)
        Me.tabMain.Location = New System.Drawing.Point(4, 3)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(1166, 474)
        Me.tabMain.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.dgvMSI)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1158, 448)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "メイン明細"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'dgvMSI
        '
        Me.dgvMSI.AllowUserToAddRows = False
        Me.dgvMSI.AllowUserToDeleteRows = False
        Me.dgvMSI.AllowUserToResizeColumns = False
        Me.dgvMSI.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgvMSI.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMSI.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.dgvMSI.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvMSI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvMSI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18})
        Me.dgvMSI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMSI.Location = New System.Drawing.Point(3, 3)
        Me.dgvMSI.MultiSelect = False
        Me.dgvMSI.Name = "dgvMSI"
        Me.dgvMSI.ReadOnly = True
        Me.dgvMSI.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvMSI.RowHeadersWidth = 21
        Me.dgvMSI.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvMSI.RowTemplate.Height = 21
        Me.dgvMSI.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMSI.Size = New System.Drawing.Size(1152, 442)
        Me.dgvMSI.TabIndex = 1
        '
        'Column10
        '
        Me.Column10.HeaderText = "部位"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column10.Width = 80
        '
        'Column11
        '
        Me.Column11.HeaderText = "部品名"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column11.Width = 200
        '
        'Column12
        '
        Me.Column12.HeaderText = "部品番号・摘要"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column12.Width = 200
        '
        'Column13
        '
        Me.Column13.HeaderText = "作業"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column13.Width = 80
        '
        'Column14
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "F2"
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column14.HeaderText = "指数"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column14.Width = 80
        '
        'Column15
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N"
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column15.HeaderText = "工賃"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column16
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "#,###"
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column16.HeaderText = "部品単価"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column17
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "F2"
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column17.HeaderText = "個数"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        Me.Column17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column17.Width = 80
        '
        'Column18
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N"
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column18.HeaderText = "部品計/材料"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        Me.Column18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.DGV2)
        Me.TabPage4.Controls.Add(Me.Button6)
        Me.TabPage4.Controls.Add(Me.pnlBuhin)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1158, 448)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "作業作成"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Controls.Add(Me.btnSort)
        Me.GroupBox10.Controls.Add(Me.chk1)
        Me.GroupBox10.Location = New System.Drawing.Point(1017, 9)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(128, 80)
        Me.GroupBox10.TabIndex = 11
        Me.GroupBox10.TabStop = False
        '
        'btnSort
        '
        Me.btnSort.Location = New System.Drawing.Point(30, 34)
        Me.btnSort.Name = "btnSort"
        Me.btnSort.Size = New System.Drawing.Size(75, 32)
        Me.btnSort.TabIndex = 9
        Me.btnSort.Text = "ソート"
        Me.btnSort.UseVisualStyleBackColor = True
        '
        'chk1
        '
        Me.chk1.AutoSize = True
        Me.chk1.Location = New System.Drawing.Point(15, 12)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(101, 16)
        Me.chk1.TabIndex = 5
        Me.chk1.Text = "降順で並び替え"
        Me.chk1.UseVisualStyleBackColor = True
        '
        'DGV2
        '
        Me.DGV2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.code1, Me.code2, Me.bui1, Me.buhin1, Me.buhin2, Me.sagyou1, Me.sisu, Me.koutin1, Me.buhintanka, Me.kosuu, Me.buhinkei1})
        Me.DGV2.ContextMenuStrip = Me.conMS
        Me.DGV2.Location = New System.Drawing.Point(6, 203)
        Me.DGV2.Name = "DGV2"
        Me.DGV2.RowHeadersWidth = 20
        Me.DGV2.RowTemplate.Height = 21
        Me.DGV2.Size = New System.Drawing.Size(1124, 239)
        Me.DGV2.TabIndex = 10
        '
        'code1
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.NullValue = Nothing
        Me.code1.DefaultCellStyle = DataGridViewCellStyle7
        Me.code1.HeaderText = "code1"
        Me.code1.Name = "code1"
        Me.code1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.code1.Visible = False
        Me.code1.Width = 50
        '
        'code2
        '
        Me.code2.HeaderText = "code2"
        Me.code2.Name = "code2"
        Me.code2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.code2.Visible = False
        Me.code2.Width = 50
        '
        'bui1
        '
        Me.bui1.DataSource = Me.MBIBindingSource
        Me.bui1.DisplayMember = "bui"
        Me.bui1.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.bui1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bui1.HeaderText = "部位"
        Me.bui1.Name = "bui1"
        Me.bui1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.bui1.Width = 70
        '
        'MBIBindingSource
        '
        Me.MBIBindingSource.DataMember = "M_BI"
        Me.MBIBindingSource.DataSource = Me.DsBI
        '
        'DsBI
        '
        Me.DsBI.DataSetName = "DsBI"
        Me.DsBI.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'buhin1
        '
        Me.buhin1.HeaderText = "部品名"
        Me.buhin1.Name = "buhin1"
        Me.buhin1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.buhin1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.buhin1.Width = 200
        '
        'buhin2
        '
        Me.buhin2.HeaderText = "部品番号　|　摘　要"
        Me.buhin2.Name = "buhin2"
        Me.buhin2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.buhin2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.buhin2.Width = 200
        '
        'sagyou1
        '
        Me.sagyou1.DataSource = Me.BsSagyo
        Me.sagyou1.DisplayMember = "Sagyo"
        Me.sagyou1.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.sagyou1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sagyou1.HeaderText = "作業"
        Me.sagyou1.Name = "sagyou1"
        Me.sagyou1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.sagyou1.Width = 70
        '
        'BsSagyo
        '
        Me.BsSagyo.DataMember = "M_Sagyo"
        Me.BsSagyo.DataSource = Me.DsSagyo
        '
        'DsSagyo
        '
        Me.DsSagyo.DataSetName = "DsSagyo"
        Me.DsSagyo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'sisu
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "f2"
        Me.sisu.DefaultCellStyle = DataGridViewCellStyle8
        Me.sisu.HeaderText = "指数"
        Me.sisu.MaxInputLength = 5
        Me.sisu.Name = "sisu"
        Me.sisu.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.sisu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.sisu.Width = 70
        '
        'koutin1
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "#,###"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.koutin1.DefaultCellStyle = DataGridViewCellStyle9
        Me.koutin1.HeaderText = "工賃"
        Me.koutin1.MaxInputLength = 12
        Me.koutin1.Name = "koutin1"
        Me.koutin1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.koutin1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'buhintanka
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "#,###"
        Me.buhintanka.DefaultCellStyle = DataGridViewCellStyle10
        Me.buhintanka.HeaderText = "部品単価"
        Me.buhintanka.MaxInputLength = 10
        Me.buhintanka.Name = "buhintanka"
        Me.buhintanka.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.buhintanka.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'kosuu
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "F1"
        Me.kosuu.DefaultCellStyle = DataGridViewCellStyle11
        Me.kosuu.HeaderText = "個数"
        Me.kosuu.MaxInputLength = 5
        Me.kosuu.Name = "kosuu"
        Me.kosuu.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.kosuu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.kosuu.Width = 70
        '
        'buhinkei1
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "#,###"
        Me.buhinkei1.DefaultCellStyle = DataGridViewCellStyle12
        Me.buhinkei1.HeaderText = "部品計"
        Me.buhinkei1.MaxInputLength = 12
        Me.buhinkei1.Name = "buhinkei1"
        Me.buhinkei1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.buhinkei1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'conMS
        '
        Me.conMS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRowIns, Me.ToolStripMenuItem4, Me.mnuRowDel})
        Me.conMS.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.conMS.Name = "conMS"
        Me.conMS.Size = New System.Drawing.Size(125, 54)
        '
        'mnuRowIns
        '
        Me.mnuRowIns.Name = "mnuRowIns"
        Me.mnuRowIns.Size = New System.Drawing.Size(124, 22)
        Me.mnuRowIns.Text = "行の挿入"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(121, 6)
        '
        'mnuRowDel
        '
        Me.mnuRowDel.Name = "mnuRowDel"
        Me.mnuRowDel.Size = New System.Drawing.Size(124, 22)
        Me.mnuRowDel.Text = "行の削除"
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Location = New System.Drawing.Point(1055, 151)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 46)
        Me.Button6.TabIndex = 8
        Me.Button6.Text = "一時保存"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'pnlBuhin
        '
        Me.pnlBuhin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBuhin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBuhin.Controls.Add(Me.lstBunrui)
        Me.pnlBuhin.Controls.Add(Me.lstBunrui2)
        Me.pnlBuhin.Controls.Add(Me.DGV1)
        Me.pnlBuhin.Controls.Add(Me.agsBMain)
        Me.pnlBuhin.Controls.Add(Me.TextBox1)
        Me.pnlBuhin.Controls.Add(Me.lblCol)
        Me.pnlBuhin.Controls.Add(Me.lblBCode)
        Me.pnlBuhin.Controls.Add(Me.lblRow)
        Me.pnlBuhin.Enabled = False
        Me.pnlBuhin.Location = New System.Drawing.Point(9, 3)
        Me.pnlBuhin.Name = "pnlBuhin"
        Me.pnlBuhin.Size = New System.Drawing.Size(904, 194)
        Me.pnlBuhin.TabIndex = 6
        '
        'lstBunrui
        '
        Me.lstBunrui.DataSource = Me.DsBuhinDB
        Me.lstBunrui.DisplayMember = "tblBunrui1.分類"
        Me.lstBunrui.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstBunrui.FormattingEnabled = True
        Me.lstBunrui.ItemHeight = 15
        Me.lstBunrui.Location = New System.Drawing.Point(14, 3)
        Me.lstBunrui.Name = "lstBunrui"
        Me.lstBunrui.Size = New System.Drawing.Size(237, 184)
        Me.lstBunrui.TabIndex = 5
        Me.lstBunrui.ValueMember = "tblBunrui1.BNum"
        '
        'DsBuhinDB
        '
        Me.DsBuhinDB.DataSetName = "DsBuhinDB"
        Me.DsBuhinDB.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lstBunrui2
        '
        Me.lstBunrui2.DataSource = Me.DsBuhinDB
        Me.lstBunrui2.DisplayMember = "tblBunrui2.区分"
        Me.lstBunrui2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstBunrui2.FormattingEnabled = True
        Me.lstBunrui2.ItemHeight = 15
        Me.lstBunrui2.Location = New System.Drawing.Point(257, 5)
        Me.lstBunrui2.Name = "lstBunrui2"
        Me.lstBunrui2.Size = New System.Drawing.Size(227, 184)
        Me.lstBunrui2.TabIndex = 4
        Me.lstBunrui2.ValueMember = "tblBunrui2.KNum"
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeColumns = False
        Me.DGV1.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DGV1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DGV1.AutoGenerateColumns = False
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodeDataGridViewTextBoxColumn, Me.BuhinDataGridViewTextBoxColumn})
        Me.DGV1.DataMember = "tblBuhin"
        Me.DGV1.DataSource = Me.DsBuhinDB
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV1.DefaultCellStyle = DataGridViewCellStyle14
        Me.DGV1.Location = New System.Drawing.Point(490, 5)
        Me.DGV1.MultiSelect = False
        Me.DGV1.Name = "DGV1"
        Me.DGV1.ReadOnly = True
        Me.DGV1.RowTemplate.Height = 21
        Me.DGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV1.ShowCellToolTips = False
        Me.DGV1.ShowEditingIcon = False
        Me.DGV1.Size = New System.Drawing.Size(383, 184)
        Me.DGV1.TabIndex = 2
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "Code"
        Me.CodeDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        Me.CodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodeDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CodeDataGridViewTextBoxColumn.Visible = False
        Me.CodeDataGridViewTextBoxColumn.Width = 5
        '
        'BuhinDataGridViewTextBoxColumn
        '
        Me.BuhinDataGridViewTextBoxColumn.DataPropertyName = "Buhin"
        Me.BuhinDataGridViewTextBoxColumn.HeaderText = "Buhin"
        Me.BuhinDataGridViewTextBoxColumn.Name = "BuhinDataGridViewTextBoxColumn"
        Me.BuhinDataGridViewTextBoxColumn.ReadOnly = True
        Me.BuhinDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.BuhinDataGridViewTextBoxColumn.Width = 250
        '
        'agsBMain
        '
        Me.agsBMain.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.agsBMain.Enabled = True
        Me.agsBMain.Location = New System.Drawing.Point(14, 5)
        Me.agsBMain.Name = "agsBMain"
        Me.agsBMain.OcxState = CType(resources.GetObject("agsBMain.OcxState"), System.Windows.Forms.AxHost.State)
        Me.agsBMain.Size = New System.Drawing.Size(60, 36)
        Me.agsBMain.TabIndex = 7
        Me.agsBMain.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(27, 25)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(47, 19)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Visible = False
        '
        'lblCol
        '
        Me.lblCol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCol.Location = New System.Drawing.Point(29, 110)
        Me.lblCol.Name = "lblCol"
        Me.lblCol.Size = New System.Drawing.Size(36, 23)
        Me.lblCol.TabIndex = 1
        Me.lblCol.Text = "0"
        Me.lblCol.Visible = False
        '
        'lblBCode
        '
        Me.lblBCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBCode.Location = New System.Drawing.Point(27, 47)
        Me.lblBCode.Name = "lblBCode"
        Me.lblBCode.Size = New System.Drawing.Size(38, 17)
        Me.lblBCode.TabIndex = 3
        Me.lblBCode.Visible = False
        '
        'lblRow
        '
        Me.lblRow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRow.Location = New System.Drawing.Point(29, 77)
        Me.lblRow.Name = "lblRow"
        Me.lblRow.Size = New System.Drawing.Size(36, 23)
        Me.lblRow.TabIndex = 0
        Me.lblRow.Text = "0"
        Me.lblRow.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.lblZSUM)
        Me.TabPage2.Controls.Add(Me.lblZr1)
        Me.TabPage2.Controls.Add(Me.lblKsoSum)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.lblFSum)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.lblZrSum)
        Me.TabPage2.Controls.Add(Me.tabSub)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.lblPSum)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1158, 448)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "自動車塗装作成"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(392, 422)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(79, 13)
        Me.Label30.TabIndex = 40
        Me.Label30.Text = "付加材料計："
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(211, 422)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(79, 13)
        Me.Label29.TabIndex = 39
        Me.Label29.Text = "塗装材料計："
        '
        'lblZSUM
        '
        Me.lblZSUM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblZSUM.BackColor = System.Drawing.SystemColors.Info
        Me.lblZSUM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblZSUM.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZSUM.Location = New System.Drawing.Point(478, 415)
        Me.lblZSUM.Name = "lblZSUM"
        Me.lblZSUM.Size = New System.Drawing.Size(74, 23)
        Me.lblZSUM.TabIndex = 38
        Me.lblZSUM.Text = "0"
        Me.lblZSUM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr1
        '
        Me.lblZr1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblZr1.BackColor = System.Drawing.SystemColors.Info
        Me.lblZr1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblZr1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZr1.Location = New System.Drawing.Point(296, 415)
        Me.lblZr1.Name = "lblZr1"
        Me.lblZr1.Size = New System.Drawing.Size(74, 23)
        Me.lblZr1.TabIndex = 38
        Me.lblZr1.Text = "0"
        Me.lblZr1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKsoSum
        '
        Me.lblKsoSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblKsoSum.BackColor = System.Drawing.SystemColors.Info
        Me.lblKsoSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKsoSum.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKsoSum.Location = New System.Drawing.Point(1004, 415)
        Me.lblKsoSum.Name = "lblKsoSum"
        Me.lblKsoSum.Size = New System.Drawing.Size(74, 23)
        Me.lblKsoSum.TabIndex = 37
        Me.lblKsoSum.Text = "0"
        Me.lblKsoSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(922, 422)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(79, 13)
        Me.Label41.TabIndex = 36
        Me.Label41.Text = "基礎加算計："
        '
        'lblFSum
        '
        Me.lblFSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblFSum.BackColor = System.Drawing.SystemColors.Info
        Me.lblFSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFSum.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFSum.Location = New System.Drawing.Point(826, 415)
        Me.lblFSum.Name = "lblFSum"
        Me.lblFSum.Size = New System.Drawing.Size(74, 23)
        Me.lblFSum.TabIndex = 35
        Me.lblFSum.Text = "0"
        Me.lblFSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(744, 422)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(79, 13)
        Me.Label39.TabIndex = 34
        Me.Label39.Text = "付加数値計："
        '
        'lblZrSum
        '
        Me.lblZrSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblZrSum.BackColor = System.Drawing.SystemColors.Info
        Me.lblZrSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblZrSum.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZrSum.Location = New System.Drawing.Point(648, 415)
        Me.lblZrSum.Name = "lblZrSum"
        Me.lblZrSum.Size = New System.Drawing.Size(74, 23)
        Me.lblZrSum.TabIndex = 29
        Me.lblZrSum.Text = "0"
        Me.lblZrSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabSub
        '
        Me.tabSub.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabSub.Controls.Add(Me.TabPage5)
        Me.tabSub.Controls.Add(Me.TabPage6)
        Me.tabSub.Controls.Add(Me.TabPage7)
        Me.tabSub.Location = New System.Drawing.Point(3, 3)
        Me.tabSub.Name = "tabSub"
        Me.tabSub.SelectedIndex = 0
        Me.tabSub.Size = New System.Drawing.Size(1159, 409)
        Me.tabSub.TabIndex = 2
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.btnPsave1)
        Me.TabPage5.Controls.Add(Me.gbBmp)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Controls.Add(Me.GroupBox2)
        Me.TabPage5.Controls.Add(Me.gb2)
        Me.TabPage5.Controls.Add(Me.dgvP)
        Me.TabPage5.Controls.Add(Me.agsPMain)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1151, 383)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "塗装作業"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'btnPsave1
        '
        Me.btnPsave1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPsave1.Location = New System.Drawing.Point(950, 6)
        Me.btnPsave1.Name = "btnPsave1"
        Me.btnPsave1.Size = New System.Drawing.Size(72, 83)
        Me.btnPsave1.TabIndex = 33
        Me.btnPsave1.Text = "一時保存"
        Me.btnPsave1.UseVisualStyleBackColor = True
        '
        'gbBmp
        '
        Me.gbBmp.Controls.Add(Me.Button7)
        Me.gbBmp.Controls.Add(Me.chkSibo)
        Me.gbBmp.Controls.Add(Me.GroupBox9)
        Me.gbBmp.Controls.Add(Me.GroupBox8)
        Me.gbBmp.Enabled = False
        Me.gbBmp.Location = New System.Drawing.Point(658, 91)
        Me.gbBmp.Name = "gbBmp"
        Me.gbBmp.Size = New System.Drawing.Size(487, 68)
        Me.gbBmp.TabIndex = 32
        Me.gbBmp.TabStop = False
        Me.gbBmp.Text = "バンパー"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(434, 22)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(47, 32)
        Me.Button7.TabIndex = 33
        Me.Button7.Text = "摘要"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'chkSibo
        '
        Me.chkSibo.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkSibo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkSibo.Location = New System.Drawing.Point(376, 15)
        Me.chkSibo.Name = "chkSibo"
        Me.chkSibo.Size = New System.Drawing.Size(53, 48)
        Me.chkSibo.TabIndex = 32
        Me.chkSibo.Text = "絞模様あり"
        Me.chkSibo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSibo.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.rdoClr2)
        Me.GroupBox9.Controls.Add(Me.rdoClrB)
        Me.GroupBox9.Controls.Add(Me.rdoClr1)
        Me.GroupBox9.Location = New System.Drawing.Point(152, 15)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(214, 37)
        Me.GroupBox9.TabIndex = 31
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "カラー"
        '
        'rdoClr2
        '
        Me.rdoClr2.AutoSize = True
        Me.rdoClr2.Location = New System.Drawing.Point(150, 15)
        Me.rdoClr2.Name = "rdoClr2"
        Me.rdoClr2.Size = New System.Drawing.Size(47, 16)
        Me.rdoClr2.TabIndex = 2
        Me.rdoClr2.Text = "二色"
        Me.rdoClr2.UseVisualStyleBackColor = True
        '
        'rdoClrB
        '
        Me.rdoClrB.AutoSize = True
        Me.rdoClrB.Location = New System.Drawing.Point(66, 15)
        Me.rdoClrB.Name = "rdoClrB"
        Me.rdoClrB.Size = New System.Drawing.Size(61, 16)
        Me.rdoClrB.TabIndex = 1
        Me.rdoClrB.Text = "黒ライン"
        Me.rdoClrB.UseVisualStyleBackColor = True
        '
        'rdoClr1
        '
        Me.rdoClr1.AutoSize = True
        Me.rdoClr1.Checked = True
        Me.rdoClr1.Location = New System.Drawing.Point(9, 15)
        Me.rdoClr1.Name = "rdoClr1"
        Me.rdoClr1.Size = New System.Drawing.Size(47, 16)
        Me.rdoClr1.TabIndex = 0
        Me.rdoClr1.TabStop = True
        Me.rdoClr1.Text = "一色"
        Me.rdoClr1.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.rdoBmpS)
        Me.GroupBox8.Controls.Add(Me.rdoBmpL)
        Me.GroupBox8.Location = New System.Drawing.Point(7, 18)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(133, 34)
        Me.GroupBox8.TabIndex = 30
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "形状"
        '
        'rdoBmpS
        '
        Me.rdoBmpS.AutoSize = True
        Me.rdoBmpS.Checked = True
        Me.rdoBmpS.Location = New System.Drawing.Point(66, 12)
        Me.rdoBmpS.Name = "rdoBmpS"
        Me.rdoBmpS.Size = New System.Drawing.Size(47, 16)
        Me.rdoBmpS.TabIndex = 1
        Me.rdoBmpS.TabStop = True
        Me.rdoBmpS.Text = "標準"
        Me.rdoBmpS.UseVisualStyleBackColor = True
        '
        'rdoBmpL
        '
        Me.rdoBmpL.AutoSize = True
        Me.rdoBmpL.Location = New System.Drawing.Point(9, 12)
        Me.rdoBmpL.Name = "rdoBmpL"
        Me.rdoBmpL.Size = New System.Drawing.Size(47, 16)
        Me.rdoBmpL.TabIndex = 0
        Me.rdoBmpL.Text = "大型"
        Me.rdoBmpL.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btn2CsAdd)
        Me.GroupBox5.Controls.Add(Me.rdo2CsRofEx)
        Me.GroupBox5.Controls.Add(Me.rdo2CsRof)
        Me.GroupBox5.Controls.Add(Me.rdo2CsNot)
        Me.GroupBox5.Location = New System.Drawing.Point(804, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(140, 83)
        Me.GroupBox5.TabIndex = 28
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "２コートソリッド加算"
        '
        'btn2CsAdd
        '
        Me.btn2CsAdd.Enabled = False
        Me.btn2CsAdd.Location = New System.Drawing.Point(87, 38)
        Me.btn2CsAdd.Name = "btn2CsAdd"
        Me.btn2CsAdd.Size = New System.Drawing.Size(47, 38)
        Me.btn2CsAdd.TabIndex = 4
        Me.btn2CsAdd.Text = "摘要"
        Me.btn2CsAdd.UseVisualStyleBackColor = True
        '
        'rdo2CsRofEx
        '
        Me.rdo2CsRofEx.AutoSize = True
        Me.rdo2CsRofEx.Location = New System.Drawing.Point(6, 60)
        Me.rdo2CsRofEx.Name = "rdo2CsRofEx"
        Me.rdo2CsRofEx.Size = New System.Drawing.Size(75, 16)
        Me.rdo2CsRofEx.TabIndex = 2
        Me.rdo2CsRofEx.TabStop = True
        Me.rdo2CsRofEx.Text = "ルーフ以外"
        Me.rdo2CsRofEx.UseVisualStyleBackColor = True
        '
        'rdo2CsRof
        '
        Me.rdo2CsRof.AutoSize = True
        Me.rdo2CsRof.Location = New System.Drawing.Point(6, 38)
        Me.rdo2CsRof.Name = "rdo2CsRof"
        Me.rdo2CsRof.Size = New System.Drawing.Size(51, 16)
        Me.rdo2CsRof.TabIndex = 1
        Me.rdo2CsRof.TabStop = True
        Me.rdo2CsRof.Text = "ルーフ"
        Me.rdo2CsRof.UseVisualStyleBackColor = True
        '
        'rdo2CsNot
        '
        Me.rdo2CsNot.AutoSize = True
        Me.rdo2CsNot.Checked = True
        Me.rdo2CsNot.Location = New System.Drawing.Point(6, 16)
        Me.rdo2CsNot.Name = "rdo2CsNot"
        Me.rdo2CsNot.Size = New System.Drawing.Size(42, 16)
        Me.rdo2CsNot.TabIndex = 0
        Me.rdo2CsNot.TabStop = True
        Me.rdo2CsNot.Text = "なし"
        Me.rdo2CsNot.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnTipAdd)
        Me.GroupBox4.Controls.Add(Me.rdoTipRofEx)
        Me.GroupBox4.Controls.Add(Me.rdoTipRof)
        Me.GroupBox4.Controls.Add(Me.rdoTipNot)
        Me.GroupBox4.Location = New System.Drawing.Point(658, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(140, 83)
        Me.GroupBox4.TabIndex = 27
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "定隠蔽塗料加算"
        '
        'btnTipAdd
        '
        Me.btnTipAdd.Enabled = False
        Me.btnTipAdd.Location = New System.Drawing.Point(83, 38)
        Me.btnTipAdd.Name = "btnTipAdd"
        Me.btnTipAdd.Size = New System.Drawing.Size(47, 38)
        Me.btnTipAdd.TabIndex = 3
        Me.btnTipAdd.Text = "摘要"
        Me.btnTipAdd.UseVisualStyleBackColor = True
        '
        'rdoTipRofEx
        '
        Me.rdoTipRofEx.AutoSize = True
        Me.rdoTipRofEx.Location = New System.Drawing.Point(5, 60)
        Me.rdoTipRofEx.Name = "rdoTipRofEx"
        Me.rdoTipRofEx.Size = New System.Drawing.Size(75, 16)
        Me.rdoTipRofEx.TabIndex = 2
        Me.rdoTipRofEx.TabStop = True
        Me.rdoTipRofEx.Text = "ルーフ以外"
        Me.rdoTipRofEx.UseVisualStyleBackColor = True
        '
        'rdoTipRof
        '
        Me.rdoTipRof.AutoSize = True
        Me.rdoTipRof.Location = New System.Drawing.Point(5, 38)
        Me.rdoTipRof.Name = "rdoTipRof"
        Me.rdoTipRof.Size = New System.Drawing.Size(51, 16)
        Me.rdoTipRof.TabIndex = 1
        Me.rdoTipRof.TabStop = True
        Me.rdoTipRof.Text = "ルーフ"
        Me.rdoTipRof.UseVisualStyleBackColor = True
        '
        'rdoTipNot
        '
        Me.rdoTipNot.AutoSize = True
        Me.rdoTipNot.Checked = True
        Me.rdoTipNot.Location = New System.Drawing.Point(5, 16)
        Me.rdoTipNot.Name = "rdoTipNot"
        Me.rdoTipNot.Size = New System.Drawing.Size(42, 16)
        Me.rdoTipNot.TabIndex = 0
        Me.rdoTipNot.TabStop = True
        Me.rdoTipNot.Text = "なし"
        Me.rdoTipNot.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.chkAll)
        Me.GroupBox3.Controls.Add(Me.txtZr)
        Me.GroupBox3.Location = New System.Drawing.Point(1034, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(111, 83)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "材料費率"
        '
        'chkAll
        '
        Me.chkAll.AutoSize = True
        Me.chkAll.Checked = True
        Me.chkAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAll.Location = New System.Drawing.Point(15, 17)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(72, 16)
        Me.chkAll.TabIndex = 25
        Me.chkAll.Text = "自動摘要"
        Me.chkAll.UseVisualStyleBackColor = True
        '
        'txtZr
        '
        Me.txtZr.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZr.Location = New System.Drawing.Point(24, 46)
        Me.txtZr.MaxLength = 5
        Me.txtZr.Multiline = True
        Me.txtZr.Name = "txtZr"
        Me.txtZr.Size = New System.Drawing.Size(63, 25)
        Me.txtZr.TabIndex = 13
        Me.txtZr.Text = "0.15"
        Me.txtZr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnPSort)
        Me.GroupBox2.Controls.Add(Me.chk2)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(1034, 165)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(111, 69)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        '
        'btnPSort
        '
        Me.btnPSort.Location = New System.Drawing.Point(15, 31)
        Me.btnPSort.Name = "btnPSort"
        Me.btnPSort.Size = New System.Drawing.Size(79, 26)
        Me.btnPSort.TabIndex = 25
        Me.btnPSort.Text = "ソート"
        Me.btnPSort.UseVisualStyleBackColor = True
        '
        'chk2
        '
        Me.chk2.AutoSize = True
        Me.chk2.Location = New System.Drawing.Point(6, 9)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(101, 16)
        Me.chk2.TabIndex = 24
        Me.chk2.Text = "降順で並び替え"
        Me.chk2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(217, 157)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 14)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "0"
        Me.Label8.Visible = False
        '
        'gb2
        '
        Me.gb2.Controls.Add(Me.lstTKubun)
        Me.gb2.Controls.Add(Me.dgvPaintDB)
        Me.gb2.Enabled = False
        Me.gb2.Location = New System.Drawing.Point(6, 3)
        Me.gb2.Name = "gb2"
        Me.gb2.Size = New System.Drawing.Size(645, 168)
        Me.gb2.TabIndex = 24
        Me.gb2.TabStop = False
        '
        'lstTKubun
        '
        Me.lstTKubun.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstTKubun.DataSource = Me.bsTKubunDB
        Me.lstTKubun.DisplayMember = "Kubunmei"
        Me.lstTKubun.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstTKubun.FormattingEnabled = True
        Me.lstTKubun.ItemHeight = 16
        Me.lstTKubun.Location = New System.Drawing.Point(6, 17)
        Me.lstTKubun.MultiColumn = True
        Me.lstTKubun.Name = "lstTKubun"
        Me.lstTKubun.Size = New System.Drawing.Size(240, 132)
        Me.lstTKubun.TabIndex = 1
        Me.lstTKubun.ValueMember = "KCode"
        '
        'bsTKubunDB
        '
        Me.bsTKubunDB.DataMember = "TKubunDB"
        Me.bsTKubunDB.DataSource = Me.DsPaint1
        '
        'DsPaint1
        '
        Me.DsPaint1.DataSetName = "DsPaint1"
        Me.DsPaint1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dgvPaintDB
        '
        Me.dgvPaintDB.AllowUserToAddRows = False
        Me.dgvPaintDB.AllowUserToDeleteRows = False
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgvPaintDB.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.dgvPaintDB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvPaintDB.AutoGenerateColumns = False
        Me.dgvPaintDB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPaintDB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dgvPaintDB.DataSource = Me.bsPaintDB
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPaintDB.DefaultCellStyle = DataGridViewCellStyle16
        Me.dgvPaintDB.Location = New System.Drawing.Point(252, 17)
        Me.dgvPaintDB.MultiSelect = False
        Me.dgvPaintDB.Name = "dgvPaintDB"
        Me.dgvPaintDB.ReadOnly = True
        Me.dgvPaintDB.RowHeadersWidth = 21
        Me.dgvPaintDB.RowTemplate.Height = 21
        Me.dgvPaintDB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPaintDB.Size = New System.Drawing.Size(387, 142)
        Me.dgvPaintDB.TabIndex = 21
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Pno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Pno"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 5
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Kcode"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Kcode"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PPNo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "PPNo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 40
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SagyouNaiyou"
        Me.DataGridViewTextBoxColumn4.HeaderText = "部位名"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 250
        '
        'bsPaintDB
        '
        Me.bsPaintDB.DataMember = "PaintDB"
        Me.bsPaintDB.DataSource = Me.DsPaint1
        '
        'dgvP
        '
        Me.dgvP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KCode, Me.PNo, Me.Bui, Me.PName, Me.P, Me.PSize, Me.etc, Me.PSisu, Me.PKtin, Me.Zr, Me.Zairyo})
        Me.dgvP.ContextMenuStrip = Me.conMS
        Me.dgvP.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgvP.Location = New System.Drawing.Point(6, 177)
        Me.dgvP.Name = "dgvP"
        Me.dgvP.RowHeadersWidth = 28
        Me.dgvP.RowTemplate.Height = 21
        Me.dgvP.Size = New System.Drawing.Size(1022, 200)
        Me.dgvP.TabIndex = 0
        '
        'KCode
        '
        Me.KCode.HeaderText = "KCode"
        Me.KCode.MaxInputLength = 5
        Me.KCode.Name = "KCode"
        Me.KCode.Visible = False
        Me.KCode.Width = 40
        '
        'PNo
        '
        Me.PNo.HeaderText = "PNo"
        Me.PNo.MaxInputLength = 10
        Me.PNo.Name = "PNo"
        Me.PNo.Visible = False
        Me.PNo.Width = 40
        '
        'Bui
        '
        Me.Bui.DataSource = Me.MBIBindingSource
        Me.Bui.DisplayMember = "bui"
        Me.Bui.HeaderText = "部位"
        Me.Bui.Name = "Bui"
        Me.Bui.ValueMember = "bui"
        Me.Bui.Width = 80
        '
        'PName
        '
        Me.PName.HeaderText = "部品名"
        Me.PName.Name = "PName"
        Me.PName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PName.Width = 200
        '
        'P
        '
        Me.P.DataSource = Me.bsPPKubun
        Me.P.DisplayMember = "PPanel"
        Me.P.HeaderText = "部品"
        Me.P.Name = "P"
        Me.P.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.P.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.P.ValueMember = "PPanel"
        Me.P.Width = 80
        '
        'bsPPKubun
        '
        Me.bsPPKubun.DataMember = "PPKubun"
        Me.bsPPKubun.DataSource = Me.DsPaint1
        '
        'PSize
        '
        Me.PSize.DataSource = Me.bsPPSiz
        Me.PSize.DisplayMember = "PSize"
        Me.PSize.HeaderText = "範囲"
        Me.PSize.Name = "PSize"
        Me.PSize.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PSize.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PSize.ValueMember = "PSize"
        Me.PSize.Width = 80
        '
        'bsPPSiz
        '
        Me.bsPPSiz.DataMember = "PPSiz"
        Me.bsPPSiz.DataSource = Me.DsPaint1
        '
        'etc
        '
        Me.etc.HeaderText = "摘要"
        Me.etc.Name = "etc"
        Me.etc.Width = 200
        '
        'PSisu
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "F2"
        Me.PSisu.DefaultCellStyle = DataGridViewCellStyle17
        Me.PSisu.HeaderText = "指数"
        Me.PSisu.Name = "PSisu"
        Me.PSisu.Width = 80
        '
        'PKtin
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "#,###"
        Me.PKtin.DefaultCellStyle = DataGridViewCellStyle18
        Me.PKtin.HeaderText = "工賃"
        Me.PKtin.Name = "PKtin"
        Me.PKtin.Width = 80
        '
        'Zr
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "F2"
        Me.Zr.DefaultCellStyle = DataGridViewCellStyle19
        Me.Zr.HeaderText = "材料率"
        Me.Zr.Name = "Zr"
        Me.Zr.Width = 80
        '
        'Zairyo
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "#,###"
        Me.Zairyo.DefaultCellStyle = DataGridViewCellStyle20
        Me.Zairyo.HeaderText = "材料費"
        Me.Zairyo.Name = "Zairyo"
        Me.Zairyo.Width = 80
        '
        'agsPMain
        '
        Me.agsPMain.Enabled = True
        Me.agsPMain.Location = New System.Drawing.Point(207, 210)
        Me.agsPMain.Name = "agsPMain"
        Me.agsPMain.OcxState = CType(resources.GetObject("agsPMain.OcxState"), System.Windows.Forms.AxHost.State)
        Me.agsPMain.Size = New System.Drawing.Size(86, 28)
        Me.agsPMain.TabIndex = 29
        Me.agsPMain.Visible = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel7)
        Me.TabPage6.Controls.Add(Me.Panel6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1151, 383)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "付加指数|基礎加算"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel7.AutoScroll = True
        Me.Panel7.Controls.Add(Me.GroupBox7)
        Me.Panel7.Controls.Add(Me.agsFuka)
        Me.Panel7.Location = New System.Drawing.Point(632, 4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(513, 375)
        Me.Panel7.TabIndex = 4
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button8)
        Me.GroupBox7.Controls.Add(Me.chk2SS)
        Me.GroupBox7.Controls.Add(Me.chkTipS)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.txt2KsK)
        Me.GroupBox7.Controls.Add(Me.txt2SS)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.txtTipK)
        Me.GroupBox7.Controls.Add(Me.txtTipS)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.txtKksK)
        Me.GroupBox7.Controls.Add(Me.txtKksS)
        Me.GroupBox7.Controls.Add(Me.ComboBox3)
        Me.GroupBox7.Controls.Add(Me.numKks)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Location = New System.Drawing.Point(11, 5)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(492, 248)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "基礎加算数値"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(359, 132)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(111, 55)
        Me.Button8.TabIndex = 44
        Me.Button8.Text = "一時保存"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'chk2SS
        '
        Me.chk2SS.AutoSize = True
        Me.chk2SS.Location = New System.Drawing.Point(246, 109)
        Me.chk2SS.Name = "chk2SS"
        Me.chk2SS.Size = New System.Drawing.Size(15, 14)
        Me.chk2SS.TabIndex = 43
        Me.chk2SS.UseVisualStyleBackColor = True
        '
        'chkTipS
        '
        Me.chkTipS.AutoSize = True
        Me.chkTipS.Location = New System.Drawing.Point(246, 79)
        Me.chkTipS.Name = "chkTipS"
        Me.chkTipS.Size = New System.Drawing.Size(15, 14)
        Me.chkTipS.TabIndex = 42
        Me.chkTipS.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(314, 15)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(29, 12)
        Me.Label34.TabIndex = 41
        Me.Label34.Text = "数値"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(401, 15)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 12)
        Me.Label35.TabIndex = 40
        Me.Label35.Text = "工賃"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(244, 15)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(47, 12)
        Me.Label36.TabIndex = 39
        Me.Label36.Text = "パネル数"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(114, 15)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(45, 12)
        Me.Label37.TabIndex = 38
        Me.Label37.Text = "車　　種"
        '
        'txt2KsK
        '
        Me.txt2KsK.Enabled = False
        Me.txt2KsK.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2KsK.Location = New System.Drawing.Point(396, 99)
        Me.txt2KsK.MaxLength = 10
        Me.txt2KsK.Multiline = True
        Me.txt2KsK.Name = "txt2KsK"
        Me.txt2KsK.Size = New System.Drawing.Size(74, 24)
        Me.txt2KsK.TabIndex = 26
        Me.txt2KsK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2SS
        '
        Me.txt2SS.Enabled = False
        Me.txt2SS.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2SS.Location = New System.Drawing.Point(309, 99)
        Me.txt2SS.MaxLength = 6
        Me.txt2SS.Multiline = True
        Me.txt2SS.Name = "txt2SS"
        Me.txt2SS.Size = New System.Drawing.Size(74, 24)
        Me.txt2SS.TabIndex = 25
        Me.txt2SS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(5, 107)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(192, 16)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "２コートソリッド加算割増数値"
        '
        'txtTipK
        '
        Me.txtTipK.Enabled = False
        Me.txtTipK.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTipK.Location = New System.Drawing.Point(397, 69)
        Me.txtTipK.MaxLength = 10
        Me.txtTipK.Multiline = True
        Me.txtTipK.Name = "txtTipK"
        Me.txtTipK.Size = New System.Drawing.Size(74, 24)
        Me.txtTipK.TabIndex = 23
        Me.txtTipK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTipS
        '
        Me.txtTipS.Enabled = False
        Me.txtTipS.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTipS.Location = New System.Drawing.Point(310, 69)
        Me.txtTipS.MaxLength = 6
        Me.txtTipS.Multiline = True
        Me.txtTipS.Name = "txtTipS"
        Me.txtTipS.Size = New System.Drawing.Size(74, 24)
        Me.txtTipS.TabIndex = 22
        Me.txtTipS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(6, 77)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(152, 16)
        Me.Label27.TabIndex = 17
        Me.Label27.Text = "低隠蔽加算割増数値"
        '
        'txtKksK
        '
        Me.txtKksK.Enabled = False
        Me.txtKksK.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKksK.Location = New System.Drawing.Point(397, 35)
        Me.txtKksK.MaxLength = 10
        Me.txtKksK.Multiline = True
        Me.txtKksK.Name = "txtKksK"
        Me.txtKksK.Size = New System.Drawing.Size(74, 24)
        Me.txtKksK.TabIndex = 16
        Me.txtKksK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKksS
        '
        Me.txtKksS.Enabled = False
        Me.txtKksS.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKksS.Location = New System.Drawing.Point(310, 35)
        Me.txtKksS.MaxLength = 6
        Me.txtKksS.Multiline = True
        Me.txtKksS.Name = "txtKksS"
        Me.txtKksS.Size = New System.Drawing.Size(74, 24)
        Me.txtKksS.TabIndex = 15
        Me.txtKksS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"普通乗用車", "小型乗用車", "軽自動車"})
        Me.ComboBox3.Location = New System.Drawing.Point(116, 35)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(108, 24)
        Me.ComboBox3.TabIndex = 13
        '
        'numKks
        '
        Me.numKks.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numKks.Location = New System.Drawing.Point(246, 36)
        Me.numKks.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numKks.Name = "numKks"
        Me.numKks.Size = New System.Drawing.Size(49, 23)
        Me.numKks.TabIndex = 11
        Me.numKks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 38)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 16)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "基礎加算数値"
        '
        'agsFuka
        '
        Me.agsFuka.Enabled = True
        Me.agsFuka.Location = New System.Drawing.Point(20, 195)
        Me.agsFuka.Name = "agsFuka"
        Me.agsFuka.OcxState = CType(resources.GetObject("agsFuka.OcxState"), System.Windows.Forms.AxHost.State)
        Me.agsFuka.Size = New System.Drawing.Size(316, 58)
        Me.agsFuka.TabIndex = 2
        Me.agsFuka.Visible = False
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel6.AutoScroll = True
        Me.Panel6.Controls.Add(Me.GroupBox6)
        Me.Panel6.Location = New System.Drawing.Point(3, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(623, 376)
        Me.Panel6.TabIndex = 3
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtSlZ)
        Me.GroupBox6.Controls.Add(Me.txtBsZ)
        Me.GroupBox6.Controls.Add(Me.txtBwZ)
        Me.GroupBox6.Controls.Add(Me.txtDsZ)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.chkBt)
        Me.GroupBox6.Controls.Add(Me.txtBkK)
        Me.GroupBox6.Controls.Add(Me.txtBkS)
        Me.GroupBox6.Controls.Add(Me.txtSiK)
        Me.GroupBox6.Controls.Add(Me.txtSiS)
        Me.GroupBox6.Controls.Add(Me.numSl)
        Me.GroupBox6.Controls.Add(Me.txtBsK)
        Me.GroupBox6.Controls.Add(Me.txtBsS)
        Me.GroupBox6.Controls.Add(Me.numBs)
        Me.GroupBox6.Controls.Add(Me.txtBwK)
        Me.GroupBox6.Controls.Add(Me.txtBwS)
        Me.GroupBox6.Controls.Add(Me.numBw)
        Me.GroupBox6.Controls.Add(Me.txtDsK)
        Me.GroupBox6.Controls.Add(Me.txtDsS)
        Me.GroupBox6.Controls.Add(Me.numDs)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.txt2TK)
        Me.GroupBox6.Controls.Add(Me.txt2TS)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.ComboBox2)
        Me.GroupBox6.Controls.Add(Me.ComboBox1)
        Me.GroupBox6.Controls.Add(Me.num2T)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Location = New System.Drawing.Point(14, 5)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(577, 248)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "塗装付加数値"
        '
        'txtSlZ
        '
        Me.txtSlZ.Enabled = False
        Me.txtSlZ.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSlZ.Location = New System.Drawing.Point(485, 129)
        Me.txtSlZ.MaxLength = 10
        Me.txtSlZ.Multiline = True
        Me.txtSlZ.Name = "txtSlZ"
        Me.txtSlZ.Size = New System.Drawing.Size(74, 24)
        Me.txtSlZ.TabIndex = 37
        Me.txtSlZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBsZ
        '
        Me.txtBsZ.Enabled = False
        Me.txtBsZ.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBsZ.Location = New System.Drawing.Point(485, 99)
        Me.txtBsZ.MaxLength = 10
        Me.txtBsZ.Multiline = True
        Me.txtBsZ.Name = "txtBsZ"
        Me.txtBsZ.Size = New System.Drawing.Size(74, 24)
        Me.txtBsZ.TabIndex = 36
        Me.txtBsZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBwZ
        '
        Me.txtBwZ.Enabled = False
        Me.txtBwZ.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBwZ.Location = New System.Drawing.Point(485, 160)
        Me.txtBwZ.MaxLength = 10
        Me.txtBwZ.Multiline = True
        Me.txtBwZ.Name = "txtBwZ"
        Me.txtBwZ.Size = New System.Drawing.Size(74, 24)
        Me.txtBwZ.TabIndex = 35
        Me.txtBwZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDsZ
        '
        Me.txtDsZ.Enabled = False
        Me.txtDsZ.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDsZ.Location = New System.Drawing.Point(485, 69)
        Me.txtDsZ.MaxLength = 10
        Me.txtDsZ.Multiline = True
        Me.txtDsZ.Name = "txtDsZ"
        Me.txtDsZ.Size = New System.Drawing.Size(74, 24)
        Me.txtDsZ.TabIndex = 34
        Me.txtDsZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(483, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 12)
        Me.Label28.TabIndex = 33
        Me.Label28.Text = "材料費"
        '
        'chkBt
        '
        Me.chkBt.AutoSize = True
        Me.chkBt.Location = New System.Drawing.Point(244, 198)
        Me.chkBt.Name = "chkBt"
        Me.chkBt.Size = New System.Drawing.Size(15, 14)
        Me.chkBt.TabIndex = 31
        Me.chkBt.UseVisualStyleBackColor = True
        '
        'txtBkK
        '
        Me.txtBkK.Enabled = False
        Me.txtBkK.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBkK.Location = New System.Drawing.Point(397, 191)
        Me.txtBkK.MaxLength = 10
        Me.txtBkK.Multiline = True
        Me.txtBkK.Name = "txtBkK"
        Me.txtBkK.Size = New System.Drawing.Size(74, 24)
        Me.txtBkK.TabIndex = 30
        Me.txtBkK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBkS
        '
        Me.txtBkS.Enabled = False
        Me.txtBkS.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBkS.Location = New System.Drawing.Point(310, 191)
        Me.txtBkS.MaxLength = 6
        Me.txtBkS.Multiline = True
        Me.txtBkS.Name = "txtBkS"
        Me.txtBkS.Size = New System.Drawing.Size(74, 24)
        Me.txtBkS.TabIndex = 29
        Me.txtBkS.Text = "0.5"
        Me.txtBkS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSiK
        '
        Me.txtSiK.Enabled = False
        Me.txtSiK.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSiK.Location = New System.Drawing.Point(397, 129)
        Me.txtSiK.MaxLength = 10
        Me.txtSiK.Multiline = True
        Me.txtSiK.Name = "txtSiK"
        Me.txtSiK.Size = New System.Drawing.Size(74, 24)
        Me.txtSiK.TabIndex = 28
        Me.txtSiK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSiS
        '
        Me.txtSiS.Enabled = False
        Me.txtSiS.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSiS.Location = New System.Drawing.Point(310, 129)
        Me.txtSiS.MaxLength = 6
        Me.txtSiS.Multiline = True
        Me.txtSiS.Name = "txtSiS"
        Me.txtSiS.Size = New System.Drawing.Size(74, 24)
        Me.txtSiS.TabIndex = 27
        Me.txtSiS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numSl
        '
        Me.numSl.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numSl.Location = New System.Drawing.Point(246, 130)
        Me.numSl.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numSl.Name = "numSl"
        Me.numSl.Size = New System.Drawing.Size(49, 23)
        Me.numSl.TabIndex = 26
        Me.numSl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBsK
        '
        Me.txtBsK.Enabled = False
        Me.txtBsK.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBsK.Location = New System.Drawing.Point(397, 99)
        Me.txtBsK.MaxLength = 10
        Me.txtBsK.Multiline = True
        Me.txtBsK.Name = "txtBsK"
        Me.txtBsK.Size = New System.Drawing.Size(74, 24)
        Me.txtBsK.TabIndex = 25
        Me.txtBsK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBsS
        '
        Me.txtBsS.Enabled = False
        Me.txtBsS.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBsS.Location = New System.Drawing.Point(310, 99)
        Me.txtBsS.MaxLength = 6
        Me.txtBsS.Multiline = True
        Me.txtBsS.Name = "txtBsS"
        Me.txtBsS.Size = New System.Drawing.Size(74, 24)
        Me.txtBsS.TabIndex = 24
        Me.txtBsS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numBs
        '
        Me.numBs.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numBs.Location = New System.Drawing.Point(246, 100)
        Me.numBs.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numBs.Name = "numBs"
        Me.numBs.Size = New System.Drawing.Size(49, 23)
        Me.numBs.TabIndex = 23
        Me.numBs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBwK
        '
        Me.txtBwK.Enabled = False
        Me.txtBwK.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBwK.Location = New System.Drawing.Point(397, 160)
        Me.txtBwK.MaxLength = 10
        Me.txtBwK.Multiline = True
        Me.txtBwK.Name = "txtBwK"
        Me.txtBwK.Size = New System.Drawing.Size(74, 24)
        Me.txtBwK.TabIndex = 22
        Me.txtBwK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBwS
        '
        Me.txtBwS.Enabled = False
        Me.txtBwS.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBwS.Location = New System.Drawing.Point(310, 160)
        Me.txtBwS.MaxLength = 6
        Me.txtBwS.Multiline = True
        Me.txtBwS.Name = "txtBwS"
        Me.txtBwS.Size = New System.Drawing.Size(74, 24)
        Me.txtBwS.TabIndex = 21
        Me.txtBwS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numBw
        '
        Me.numBw.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numBw.Location = New System.Drawing.Point(246, 161)
        Me.numBw.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numBw.Name = "numBw"
        Me.numBw.Size = New System.Drawing.Size(49, 23)
        Me.numBw.TabIndex = 20
        Me.numBw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDsK
        '
        Me.txtDsK.Enabled = False
        Me.txtDsK.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDsK.Location = New System.Drawing.Point(397, 69)
        Me.txtDsK.MaxLength = 10
        Me.txtDsK.Multiline = True
        Me.txtDsK.Name = "txtDsK"
        Me.txtDsK.Size = New System.Drawing.Size(74, 24)
        Me.txtDsK.TabIndex = 19
        Me.txtDsK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDsS
        '
        Me.txtDsS.Enabled = False
        Me.txtDsS.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDsS.Location = New System.Drawing.Point(310, 69)
        Me.txtDsS.MaxLength = 6
        Me.txtDsS.Multiline = True
        Me.txtDsS.Name = "txtDsS"
        Me.txtDsS.Size = New System.Drawing.Size(74, 24)
        Me.txtDsS.TabIndex = 18
        Me.txtDsS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numDs
        '
        Me.numDs.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numDs.Location = New System.Drawing.Point(246, 70)
        Me.numDs.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numDs.Name = "numDs"
        Me.numDs.Size = New System.Drawing.Size(49, 23)
        Me.numDs.TabIndex = 17
        Me.numDs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 194)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 16)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "ブース加算"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 163)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(84, 16)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "防錆ワックス"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 132)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(115, 16)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "ボディーシーリング"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 102)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(114, 16)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "ボディーストライプ"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 16)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "ドアサッシュ"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(308, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 12)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "数値"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(395, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 12)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "工賃"
        '
        'txt2TK
        '
        Me.txt2TK.Enabled = False
        Me.txt2TK.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2TK.Location = New System.Drawing.Point(397, 35)
        Me.txt2TK.MaxLength = 10
        Me.txt2TK.Multiline = True
        Me.txt2TK.Name = "txt2TK"
        Me.txt2TK.Size = New System.Drawing.Size(74, 24)
        Me.txt2TK.TabIndex = 9
        Me.txt2TK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2TS
        '
        Me.txt2TS.Enabled = False
        Me.txt2TS.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2TS.Location = New System.Drawing.Point(310, 35)
        Me.txt2TS.MaxLength = 6
        Me.txt2TS.Multiline = True
        Me.txt2TS.Name = "txt2TS"
        Me.txt2TS.Size = New System.Drawing.Size(74, 24)
        Me.txt2TS.TabIndex = 8
        Me.txt2TS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(247, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 12)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "パネル数"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(181, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 12)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "下"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(94, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 12)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "上"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(144, 36)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 19)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "/"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"S", "M", "2P", "3"})
        Me.ComboBox2.Location = New System.Drawing.Point(169, 35)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(55, 24)
        Me.ComboBox2.TabIndex = 3
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"S", "M", "2P", "3"})
        Me.ComboBox1.Location = New System.Drawing.Point(83, 35)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(55, 24)
        Me.ComboBox1.TabIndex = 2
        '
        'num2T
        '
        Me.num2T.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.num2T.Location = New System.Drawing.Point(246, 36)
        Me.num2T.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.num2T.Name = "num2T"
        Me.num2T.Size = New System.Drawing.Size(49, 23)
        Me.num2T.TabIndex = 1
        Me.num2T.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "２トーン色"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.dgvPM)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1151, 383)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "塗装明細"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'dgvPM
        '
        Me.dgvPM.AllowUserToAddRows = False
        Me.dgvPM.AllowUserToDeleteRows = False
        Me.dgvPM.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPM.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9})
        Me.dgvPM.Dock = System.Windows.Forms.DockStyle.Top
        Me.dgvPM.Location = New System.Drawing.Point(3, 3)
        Me.dgvPM.Name = "dgvPM"
        Me.dgvPM.ReadOnly = True
        Me.dgvPM.RowHeadersWidth = 20
        Me.dgvPM.RowTemplate.Height = 21
        Me.dgvPM.Size = New System.Drawing.Size(1145, 371)
        Me.dgvPM.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "部    位"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 80
        '
        'Column2
        '
        Me.Column2.HeaderText = "部品名"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 200
        '
        'Column3
        '
        Me.Column3.HeaderText = "摘　要"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 200
        '
        'Column4
        '
        Me.Column4.HeaderText = "作業"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column5
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle21.Format = "F2"
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column5.HeaderText = "指数"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 60
        '
        'Column6
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle22.Format = "#,###"
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column6.HeaderText = "工賃"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 60
        '
        'Column7
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle23.Format = "#,###"
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column7.HeaderText = "部品単価"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column7.Width = 80
        '
        'Column8
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle24.Format = "F2"
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle24
        Me.Column8.HeaderText = "個数"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column8.Width = 60
        '
        'Column9
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomRight
        DataGridViewCellStyle25.Format = "#,###"
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle25
        Me.Column9.HeaderText = "材料費"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column9.Width = 80
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(563, 422)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 13)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "材料費合計："
        '
        'lblPSum
        '
        Me.lblPSum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPSum.BackColor = System.Drawing.SystemColors.Info
        Me.lblPSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPSum.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPSum.Location = New System.Drawing.Point(95, 415)
        Me.lblPSum.Name = "lblPSum"
        Me.lblPSum.Size = New System.Drawing.Size(97, 23)
        Me.lblPSum.TabIndex = 28
        Me.lblPSum.Text = "0"
        Me.lblPSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 423)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 13)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "塗装工賃計："
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel8)
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.agsHdai)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1158, 448)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "設  定"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel8.AutoScroll = True
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.dgvMS)
        Me.Panel8.Controls.Add(Me.Button10)
        Me.Panel8.Controls.Add(Me.Button9)
        Me.Panel8.Location = New System.Drawing.Point(6, 345)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1047, 97)
        Me.Panel8.TabIndex = 12
        '
        'dgvMS
        '
        Me.dgvMS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvMS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.flg, Me.M1, Me.M2, Me.M3, Me.M4, Me.M5, Me.M6, Me.M7, Me.M8})
        Me.dgvMS.Location = New System.Drawing.Point(3, 3)
        Me.dgvMS.Name = "dgvMS"
        Me.dgvMS.RowHeadersWidth = 21
        Me.dgvMS.RowTemplate.Height = 21
        Me.dgvMS.Size = New System.Drawing.Size(956, 85)
        Me.dgvMS.TabIndex = 0
        '
        'flg
        '
        Me.flg.HeaderText = "flg"
        Me.flg.IndeterminateValue = "false"
        Me.flg.Name = "flg"
        '
        'M1
        '
        Me.M1.HeaderText = "M1"
        Me.M1.MaxInputLength = 10
        Me.M1.Name = "M1"
        Me.M1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'M2
        '
        Me.M2.HeaderText = "M2"
        Me.M2.MaxInputLength = 10
        Me.M2.Name = "M2"
        Me.M2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'M3
        '
        Me.M3.HeaderText = "M3"
        Me.M3.MaxInputLength = 10
        Me.M3.Name = "M3"
        Me.M3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'M4
        '
        Me.M4.HeaderText = "M4"
        Me.M4.MaxInputLength = 10
        Me.M4.Name = "M4"
        Me.M4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'M5
        '
        Me.M5.HeaderText = "M5"
        Me.M5.MaxInputLength = 10
        Me.M5.Name = "M5"
        Me.M5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'M6
        '
        Me.M6.HeaderText = "M6"
        Me.M6.MaxInputLength = 10
        Me.M6.Name = "M6"
        Me.M6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'M7
        '
        Me.M7.HeaderText = "M7"
        Me.M7.MaxInputLength = 10
        Me.M7.Name = "M7"
        Me.M7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'M8
        '
        Me.M8.HeaderText = "M8"
        Me.M8.MaxInputLength = 10
        Me.M8.Name = "M8"
        Me.M8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.Enabled = False
        Me.Button10.Location = New System.Drawing.Point(984, 46)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(49, 34)
        Me.Button10.TabIndex = 3
        Me.Button10.Text = "反映"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(984, 6)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(49, 34)
        Me.Button9.TabIndex = 1
        Me.Button9.Text = "更新"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.dgvJisya, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.dgvBank, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.dgvSetHDai, 2, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(6, 6)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1146, 333)
        Me.TableLayoutPanel3.TabIndex = 11
        '
        'dgvJisya
        '
        Me.dgvJisya.AllowUserToAddRows = False
        Me.dgvJisya.AllowUserToDeleteRows = False
        Me.dgvJisya.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvJisya.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.dgvJisya.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvJisya.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col1, Me.col2})
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvJisya.DefaultCellStyle = DataGridViewCellStyle27
        Me.dgvJisya.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvJisya.Location = New System.Drawing.Point(3, 3)
        Me.dgvJisya.MultiSelect = False
        Me.dgvJisya.Name = "dgvJisya"
        Me.dgvJisya.RowHeadersVisible = False
        Me.dgvJisya.RowTemplate.Height = 21
        Me.dgvJisya.Size = New System.Drawing.Size(314, 327)
        Me.dgvJisya.TabIndex = 0
        '
        'col1
        '
        Me.col1.Frozen = True
        Me.col1.HeaderText = ""
        Me.col1.MaxInputLength = 50
        Me.col1.Name = "col1"
        Me.col1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.col1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col1.Width = 140
        '
        'col2
        '
        Me.col2.Frozen = True
        Me.col2.HeaderText = "自社情報"
        Me.col2.MaxInputLength = 50
        Me.col2.Name = "col2"
        Me.col2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.col2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col2.Width = 180
        '
        'dgvBank
        '
        Me.dgvBank.AllowUserToAddRows = False
        Me.dgvBank.AllowUserToDeleteRows = False
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvBank.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.dgvBank.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvBank.DefaultCellStyle = DataGridViewCellStyle29
        Me.dgvBank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvBank.Location = New System.Drawing.Point(323, 3)
        Me.dgvBank.MultiSelect = False
        Me.dgvBank.Name = "dgvBank"
        Me.dgvBank.RowHeadersVisible = False
        DataGridViewCellStyle30.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.dgvBank.RowsDefaultCellStyle = DataGridViewCellStyle30
        Me.dgvBank.RowTemplate.Height = 21
        Me.dgvBank.Size = New System.Drawing.Size(269, 327)
        Me.dgvBank.TabIndex = 1
        '
        'dgvSetHDai
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSetHDai.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.dgvSetHDai.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle32.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSetHDai.DefaultCellStyle = DataGridViewCellStyle32
        Me.dgvSetHDai.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSetHDai.Location = New System.Drawing.Point(598, 3)
        Me.dgvSetHDai.Name = "dgvSetHDai"
        Me.dgvSetHDai.RowHeadersWidth = 20
        Me.dgvSetHDai.RowTemplate.Height = 21
        Me.dgvSetHDai.Size = New System.Drawing.Size(545, 327)
        Me.dgvSetHDai.TabIndex = 2
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Location = New System.Drawing.Point(1067, 353)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(82, 74)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "設定　保存"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'agsHdai
        '
        Me.agsHdai.Enabled = True
        Me.agsHdai.Location = New System.Drawing.Point(7, 179)
        Me.agsHdai.Name = "agsHdai"
        Me.agsHdai.OcxState = CType(resources.GetObject("agsHdai.OcxState"), System.Windows.Forms.AxHost.State)
        Me.agsHdai.Size = New System.Drawing.Size(23, 17)
        Me.agsHdai.TabIndex = 6
        Me.agsHdai.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.SystemColors.Window
        Me.Panel2.Controls.Add(Me.txtMemo)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.lblDNo)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.cbo2)
        Me.Panel2.Controls.Add(Me.cboHdai)
        Me.Panel2.Controls.Add(Me.lbl6)
        Me.Panel2.Controls.Add(Me.lbl4)
        Me.Panel2.Controls.Add(Me.lbl5)
        Me.Panel2.Controls.Add(Me.lbl2)
        Me.Panel2.Controls.Add(Me.txt3)
        Me.Panel2.Controls.Add(Me.txt2)
        Me.Panel2.Controls.Add(Me.txt1)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.ShapeContainer1)
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(8, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1173, 121)
        Me.Panel2.TabIndex = 3
        '
        'txtMemo
        '
        Me.txtMemo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMemo.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtMemo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMemo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMemo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtMemo.Location = New System.Drawing.Point(403, 51)
        Me.txtMemo.MaxLength = 30
        Me.txtMemo.Multiline = True
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Size = New System.Drawing.Size(761, 41)
        Me.txtMemo.TabIndex = 33
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1008, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "作成日"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1008, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "伝票番号"
        '
        'lblDNo
        '
        Me.lblDNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDNo.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lblDNo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDNo.Location = New System.Drawing.Point(1063, 7)
        Me.lblDNo.Name = "lblDNo"
        Me.lblDNo.Size = New System.Drawing.Size(100, 13)
        Me.lblDNo.TabIndex = 37
        Me.lblDNo.Text = "Label2"
        Me.lblDNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(1063, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(401, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 15)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "備考"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbo2
        '
        Me.cbo2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cbo2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbo2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo2.FormattingEnabled = True
        Me.cbo2.Items.AddRange(New Object() {"様", "殿", "御中"})
        Me.cbo2.Location = New System.Drawing.Point(314, 34)
        Me.cbo2.Name = "cbo2"
        Me.cbo2.Size = New System.Drawing.Size(62, 23)
        Me.cbo2.TabIndex = 32
        '
        'cboHdai
        '
        Me.cboHdai.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cboHdai.DisplayMember = "hdai"
        Me.cboHdai.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHdai.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboHdai.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboHdai.FormattingEnabled = True
        Me.cboHdai.Location = New System.Drawing.Point(403, 3)
        Me.cboHdai.Name = "cboHdai"
        Me.cboHdai.Size = New System.Drawing.Size(238, 27)
        Me.cboHdai.TabIndex = 31
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl6.Location = New System.Drawing.Point(263, 94)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(24, 16)
        Me.lbl6.TabIndex = 30
        Me.lbl6.Text = "円"
        '
        'lbl4
        '
        Me.lbl4.Location = New System.Drawing.Point(13, 94)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(79, 19)
        Me.lbl4.TabIndex = 29
        Me.lbl4.Text = "金　　額"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.lbl5.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5.Location = New System.Drawing.Point(98, 90)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(161, 23)
        Me.lbl5.TabIndex = 28
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2
        '
        Me.lbl2.Location = New System.Drawing.Point(7, 34)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(65, 19)
        Me.lbl2.TabIndex = 27
        Me.lbl2.Text = "顧客名"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt3
        '
        Me.txt3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txt3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt3.Location = New System.Drawing.Point(70, 30)
        Me.txt3.MaxLength = 25
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(238, 19)
        Me.txt3.TabIndex = 26
        Me.txt3.Text = "名前"
        Me.txt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt3.WordWrap = False
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txt2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt2.Location = New System.Drawing.Point(70, 4)
        Me.txt2.MaxLength = 25
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(248, 16)
        Me.txt2.TabIndex = 25
        Me.txt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txt1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt1.Location = New System.Drawing.Point(15, 61)
        Me.txt1.MaxLength = 25
        Me.txt1.Multiline = True
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(272, 21)
        Me.txt1.TabIndex = 24
        Me.txt1.Text = "下記の通りお見積もりいたします。"
        Me.txt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.txtTax)
        Me.Panel5.Controls.Add(Me.txtRR)
        Me.Panel5.Controls.Add(Me.txtPR)
        Me.Panel5.Location = New System.Drawing.Point(719, 95)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(448, 23)
        Me.Panel5.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(427, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 12)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "%"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 12)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "レーバーレート"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(168, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 12)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "塗装レート"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(304, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "消費税率"
        '
        'txtTax
        '
        Me.txtTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTax.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTax.Location = New System.Drawing.Point(363, 2)
        Me.txtTax.MaxLength = 5
        Me.txtTax.Multiline = True
        Me.txtTax.Name = "txtTax"
        Me.txtTax.ReadOnly = True
        Me.txtTax.Size = New System.Drawing.Size(58, 19)
        Me.txtTax.TabIndex = 26
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRR
        '
        Me.txtRR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRR.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRR.Location = New System.Drawing.Point(94, 2)
        Me.txtRR.MaxLength = 5
        Me.txtRR.Multiline = True
        Me.txtRR.Name = "txtRR"
        Me.txtRR.ReadOnly = True
        Me.txtRR.Size = New System.Drawing.Size(68, 19)
        Me.txtRR.TabIndex = 24
        Me.txtRR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPR
        '
        Me.txtPR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPR.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPR.Location = New System.Drawing.Point(230, 2)
        Me.txtPR.MaxLength = 5
        Me.txtPR.Multiline = True
        Me.txtPR.Name = "txtPR"
        Me.txtPR.ReadOnly = True
        Me.txtPR.Size = New System.Drawing.Size(68, 19)
        Me.txtPR.TabIndex = 25
        Me.txtPR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineS1, Me.LineS2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1173, 121)
        Me.ShapeContainer1.TabIndex = 35
        Me.ShapeContainer1.TabStop = False
        '
        'LineS1
        '
        Me.LineS1.Name = "LineS1"
        Me.LineS1.X1 = 738
        Me.LineS1.X2 = 930
        Me.LineS1.Y1 = 33
        Me.LineS1.Y2 = 33
        '
        'LineS2
        '
        Me.LineS2.Name = "LineS2"
        Me.LineS2.X1 = 313
        Me.LineS2.X2 = 560
        Me.LineS2.Y1 = 104
        Me.LineS2.Y2 = 104
        '
        'AGS1
        '
        Me.AGS1.Enabled = True
        Me.AGS1.Location = New System.Drawing.Point(197, 17)
        Me.AGS1.Name = "AGS1"
        Me.AGS1.OcxState = CType(resources.GetObject("AGS1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AGS1.Size = New System.Drawing.Size(76, 35)
        Me.AGS1.TabIndex = 0
        Me.AGS1.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.SystemColors.Window
        Me.Panel4.Controls.Add(Me.dgvAGS)
        Me.Panel4.Controls.Add(Me.AGS1)
        Me.Panel4.Enabled = False
        Me.Panel4.Location = New System.Drawing.Point(8, 124)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1173, 61)
        Me.Panel4.TabIndex = 5
        '
        'dgvAGS
        '
        Me.dgvAGS.AllowUserToAddRows = False
        Me.dgvAGS.AllowUserToDeleteRows = False
        Me.dgvAGS.AllowUserToOrderColumns = True
        Me.dgvAGS.AllowUserToResizeColumns = False
        Me.dgvAGS.AllowUserToResizeRows = False
        Me.dgvAGS.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvAGS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAGS.ColumnHeadersVisible = False
        Me.dgvAGS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column19, Me.Column20, Me.Column21, Me.Column22, Me.Column23, Me.Column24, Me.Column25, Me.Column26})
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.MenuHighlight
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvAGS.DefaultCellStyle = DataGridViewCellStyle36
        Me.dgvAGS.Location = New System.Drawing.Point(9, 2)
        Me.dgvAGS.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.dgvAGS.MultiSelect = False
        Me.dgvAGS.Name = "dgvAGS"
        Me.dgvAGS.RowHeadersVisible = False
        Me.dgvAGS.RowTemplate.Height = 21
        Me.dgvAGS.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvAGS.ShowCellErrors = False
        Me.dgvAGS.ShowCellToolTips = False
        Me.dgvAGS.ShowEditingIcon = False
        Me.dgvAGS.ShowRowErrors = False
        Me.dgvAGS.Size = New System.Drawing.Size(1090, 50)
        Me.dgvAGS.TabIndex = 1
        '
        'Column19
        '
        Me.Column19.HeaderText = "Column19"
        Me.Column19.Name = "Column19"
        '
        'Column20
        '
        Me.Column20.HeaderText = "Column20"
        Me.Column20.Name = "Column20"
        '
        'Column21
        '
        Me.Column21.HeaderText = "Column21"
        Me.Column21.Name = "Column21"
        '
        'Column22
        '
        Me.Column22.HeaderText = "Column22"
        Me.Column22.Name = "Column22"
        '
        'Column23
        '
        Me.Column23.HeaderText = "Column23"
        Me.Column23.Name = "Column23"
        '
        'Column24
        '
        Me.Column24.HeaderText = "Column24"
        Me.Column24.Name = "Column24"
        '
        'Column25
        '
        Me.Column25.HeaderText = "Column25"
        Me.Column25.Name = "Column25"
        '
        'Column26
        '
        Me.Column26.HeaderText = "Column26"
        Me.Column26.Name = "Column26"
        '
        'dlgSave
        '
        Me.dlgSave.Filter = "見積ファイル (*.cp)|*cp"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'dlgOpen
        '
        Me.dlgOpen.FileName = "OpenFileDialog1"
        Me.dlgOpen.Filter = "見積ファイル (*.cp)|*.cp"
        '
        'BsBunrui1
        '
        Me.BsBunrui1.DataMember = "tblBunrui1"
        Me.BsBunrui1.DataSource = Me.DsBuhinDB
        '
        'Ta_tblBuhin
        '
        Me.Ta_tblBuhin.ClearBeforeFill = True
        '
        'Ta_tblBunrui2
        '
        Me.Ta_tblBunrui2.ClearBeforeFill = True
        '
        'Ta_tblBunrui1
        '
        Me.Ta_tblBunrui1.ClearBeforeFill = True
        '
        'tam1
        '
        Me.tam1.BackupDataSetBeforeUpdate = False
        Me.tam1.M_SagyoTableAdapter = Me.taM_Sagyo
        Me.tam1.UpdateOrder = WellaTec.DsSagyoTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taM_Sagyo
        '
        Me.taM_Sagyo.ClearBeforeFill = True
        '
        'tam2
        '
        Me.tam2.BackupDataSetBeforeUpdate = False
        Me.tam2.tblDpTableAdapter = Me.taTblDp
        Me.tam2.tblHKZTableAdapter = Me.taTblHKZ
        Me.tam2.tblJisyaTableAdapter = Me.taTblJisya
        Me.tam2.tblSgTableAdapter = Me.taDP_M_Sagyo
        Me.tam2.UpdateOrder = WellaTec.dsDP1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taTblDp
        '
        Me.taTblDp.ClearBeforeFill = True
        '
        'taTblHKZ
        '
        Me.taTblHKZ.ClearBeforeFill = True
        '
        'taTblJisya
        '
        Me.taTblJisya.ClearBeforeFill = True
        '
        'taDP_M_Sagyo
        '
        Me.taDP_M_Sagyo.ClearBeforeFill = True
        '
        'tam3
        '
        Me.tam3.BackupDataSetBeforeUpdate = False
        Me.tam3.M_BITableAdapter = Me.taM_BI
        Me.tam3.UpdateOrder = WellaTec.DsBITableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taM_BI
        '
        Me.taM_BI.ClearBeforeFill = True
        '
        'DsDP1
        '
        Me.DsDP1.DataSetName = "dsDP1"
        Me.DsDP1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taTblHel
        '
        Me.taTblHel.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblHelTableAdapter = Me.taTblHel
        Me.TableAdapterManager.UpdateOrder = WellaTec.DsHLTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taPPKubun
        '
        Me.taPPKubun.ClearBeforeFill = True
        '
        'tam4
        '
        Me.tam4.BackupDataSetBeforeUpdate = False
        Me.tam4.M_KihonSisuTableAdapter = Nothing
        Me.tam4.M_SyasyuTableAdapter = Nothing
        Me.tam4.PaintDBTableAdapter = Me.taPaintDB
        Me.tam4.PPKubunTableAdapter = Me.taPPKubun
        Me.tam4.PPSizTableAdapter = Me.taPPSiz
        Me.tam4.PZairyohiTableAdapter = Nothing
        Me.tam4.SoridToneTableAdapter = Nothing
        Me.tam4.TKubunDBTableAdapter = Me.taTKubunDB
        Me.tam4.UpdateOrder = WellaTec.DsPaint1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taPaintDB
        '
        Me.taPaintDB.ClearBeforeFill = True
        '
        'taPPSiz
        '
        Me.taPPSiz.ClearBeforeFill = True
        '
        'taTKubunDB
        '
        Me.taTKubunDB.ClearBeforeFill = True
        '
        'SS1
        '
        Me.SS1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ss1_lbl1, Me.ToolStripStatusLabel1, Me.ss1_lbl2, Me.ToolStripStatusLabel2, Me.ss1_lbl3})
        Me.SS1.Location = New System.Drawing.Point(0, 826)
        Me.SS1.Name = "SS1"
        Me.SS1.Size = New System.Drawing.Size(1294, 22)
        Me.SS1.TabIndex = 6
        '
        'ss1_lbl1
        '
        Me.ss1_lbl1.Name = "ss1_lbl1"
        Me.ss1_lbl1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoSize = False
        Me.ToolStripStatusLabel1.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(5, 17)
        Me.ToolStripStatusLabel1.Text = "  "
        '
        'ss1_lbl2
        '
        Me.ss1_lbl2.Name = "ss1_lbl2"
        Me.ss1_lbl2.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'ss1_lbl3
        '
        Me.ss1_lbl3.Name = "ss1_lbl3"
        Me.ss1_lbl3.Size = New System.Drawing.Size(0, 17)
        '
        'frmMain
        '
        Me.ClientSize = New System.Drawing.Size(1294, 848)
        Me.Controls.Add(Me.SS1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "自動車修理見積書　Light"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.agsHKZ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTotal.ResumeLayout(False)
        CType(Me.agsTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSubTotal.ResumeLayout(False)
        CType(Me.agsSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.BsTblHel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsHL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.tabMain.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.dgvMSI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MBIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsSagyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSagyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.conMS.ResumeLayout(False)
        Me.pnlBuhin.ResumeLayout(False)
        Me.pnlBuhin.PerformLayout()
        CType(Me.DsBuhinDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agsBMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.tabSub.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.gbBmp.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gb2.ResumeLayout(False)
        CType(Me.bsTKubunDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPaint1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPaintDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPaintDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPPKubun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPPSiz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agsPMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.numKks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agsFuka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.numSl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num2T, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.dgvPM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.dgvMS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.dgvJisya, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvBank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSetHDai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.agsHdai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.AGS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.dgvAGS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsBunrui1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDP1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SS1.ResumeLayout(False)
        Me.SS1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents pnlBuhin As System.Windows.Forms.Panel
    Friend WithEvents agsBMain As AxGoSpreadLib.AxGoSpread
    Friend WithEvents lblBCode As System.Windows.Forms.Label
    Friend WithEvents lstBunrui2 As System.Windows.Forms.ListBox
    Friend WithEvents DsBuhinDB As WellaTec.DsBuhinDB
    Friend WithEvents Ta_tblBuhin As WellaTec.DsBuhinDBTableAdapters.ta_tblBuhin
    Friend WithEvents lstBunrui As System.Windows.Forms.ListBox
    Friend WithEvents Ta_tblBunrui2 As WellaTec.DsBuhinDBTableAdapters.ta_tblBunrui2
    Friend WithEvents Ta_tblBunrui1 As WellaTec.DsBuhinDBTableAdapters.ta_tblBunrui1
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents btnSort As System.Windows.Forms.Button
    Friend WithEvents tam1 As WellaTec.DsSagyoTableAdapters.TableAdapterManager
    Friend WithEvents tam2 As WellaTec.dsDP1TableAdapters.TableAdapterManager
    Friend WithEvents taM_Sagyo As WellaTec.DsSagyoTableAdapters.M_SagyoTableAdapter
    Friend WithEvents taTblDp As WellaTec.dsDP1TableAdapters.tblDpTableAdapter
    Friend WithEvents taTblHKZ As WellaTec.dsDP1TableAdapters.tblHKZTableAdapter
    Friend WithEvents taTblJisya As WellaTec.dsDP1TableAdapters.tblJisyaTableAdapter
    Friend WithEvents taDP_M_Sagyo As WellaTec.dsDP1TableAdapters.tblSgTableAdapter
    Friend WithEvents tam3 As WellaTec.DsBITableAdapters.TableAdapterManager
    Friend WithEvents taM_BI As WellaTec.DsBITableAdapters.M_BITableAdapter
    Friend WithEvents DsBI As WellaTec.DsBI
    Friend WithEvents DsDP1 As WellaTec.dsDP1
    Friend WithEvents DsSagyo As WellaTec.DsSagyo
    Friend WithEvents BsBunrui1 As System.Windows.Forms.BindingSource
    Friend WithEvents BsSagyo As System.Windows.Forms.BindingSource
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DsHL As WellaTec.DsHL
    Friend WithEvents BsTblHel As System.Windows.Forms.BindingSource
    Friend WithEvents taTblHel As WellaTec.DsHLTableAdapters.tblHelTableAdapter
    Friend WithEvents TableAdapterManager As WellaTec.DsHLTableAdapters.TableAdapterManager
    Friend WithEvents lblHel As System.Windows.Forms.Label
    Friend WithEvents DGV2 As System.Windows.Forms.DataGridView
    Friend WithEvents MBIBindingSource As System.Windows.Forms.BindingSource

    Friend WithEvents tabSub As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents txtZr As System.Windows.Forms.TextBox
    Friend WithEvents lstTKubun As System.Windows.Forms.ListBox
    Friend WithEvents dgvP As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents DsPaint1 As WellaTec.DsPaint1
    Friend WithEvents bsPPKubun As System.Windows.Forms.BindingSource
    Friend WithEvents taPPKubun As WellaTec.DsPaint1TableAdapters.PPKubunTableAdapter
    Friend WithEvents tam4 As WellaTec.DsPaint1TableAdapters.TableAdapterManager
    Friend WithEvents taPPSiz As WellaTec.DsPaint1TableAdapters.PPSizTableAdapter
    Friend WithEvents bsPPSiz As System.Windows.Forms.BindingSource
    Friend WithEvents taTKubunDB As WellaTec.DsPaint1TableAdapters.TKubunDBTableAdapter
    Friend WithEvents bsTKubunDB As System.Windows.Forms.BindingSource
    Friend WithEvents taPaintDB As WellaTec.DsPaint1TableAdapters.PaintDBTableAdapter
    Friend WithEvents bsPaintDB As System.Windows.Forms.BindingSource
    Friend WithEvents dgvPaintDB As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents gb2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblZrSum As System.Windows.Forms.Label
    Friend WithEvents lblPSum As System.Windows.Forms.Label

End Class

Option Strict Off
Option Explicit On

Partial Public Class dsDP1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblDpDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblDpRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SyonendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyonendo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KatasikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKatasiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SyataiNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyataiNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MekaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SyameiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyamei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TourokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTouroku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KataSiteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKataSitei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuibetuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuibetu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YukoDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYukoDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IroNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IroSyuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroSyurui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IroIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoukinouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoukinou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NyuDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNyuDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BikouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBikou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kingakuBunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkingakuBun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property flgJSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflgJS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDpRow
            Get
                Return CType(Me.Rows(index),tblDpRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblDpRowChanging As tblDpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblDpRowChanged As tblDpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblDpRowDeleting As tblDpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblDpRowDeleted As tblDpRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblDpRow(ByVal row As tblDpRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblDpRow( _
                    ByVal DNo As String,  _
                    ByVal Hdai As String,  _
                    ByVal HDaiBun As String,  _
                    ByVal Sday As String,  _
                    ByVal Rrate As Integer,  _
                    ByVal Prate As Integer,  _
                    ByVal KKB As String,  _
                    ByVal fKeta As Integer,  _
                    ByVal fRound As Integer,  _
                    ByVal PaintSum As Integer,  _
                    ByVal PaintZairyo As Integer,  _
                    ByVal PaintBump As Integer,  _
                    ByVal PaintGSum As Integer,  _
                    ByVal KSSum As Integer,  _
                    ByVal BSSum As Integer,  _
                    ByVal Ssum As Integer,  _
                    ByVal Knebiki As Integer,  _
                    ByVal Knebikiritu As Integer,  _
                    ByVal NebikiGSum As Integer,  _
                    ByVal Szei As Integer,  _
                    ByVal SZeiGaku As Integer,  _
                    ByVal SZeiRound As Integer,  _
                    ByVal ZKomiSum As Integer,  _
                    ByVal HZSum As Integer,  _
                    ByVal Sum As Integer,  _
                    ByVal Azukari As Integer,  _
                    ByVal Gsum As Integer,  _
                    ByVal Dmemo As String,  _
                    ByVal flgPsort As String,  _
                    ByVal flgBsort As Boolean,  _
                    ByVal Keisyo As String,  _
                    ByVal Name As String,  _
                    ByVal Kname As String,  _
                    ByVal Kno As String,  _
                    ByVal Kubun As Boolean,  _
                    ByVal Memo As String,  _
                    ByVal Sno As String,  _
                    ByVal Syonendo As String,  _
                    ByVal Katasiki As String,  _
                    ByVal SyataiNo As String,  _
                    ByVal Meka As String,  _
                    ByVal Syamei As String,  _
                    ByVal Touroku As String,  _
                    ByVal Eg As String,  _
                    ByVal Kg As Integer,  _
                    ByVal KataSitei As Integer,  _
                    ByVal Ruibetu As Integer,  _
                    ByVal YukoDay As Date,  _
                    ByVal IroNo As String,  _
                    ByVal IroSyurui As String,  _
                    ByVal IroID As String,  _
                    ByVal Koukinou As String,  _
                    ByVal NyuDay As Date,  _
                    ByVal Km As Integer,  _
                    ByVal Bikou As String,  _
                    ByVal kingakuBun As String,  _
                    ByVal flgJS As Boolean) As tblDpRow
            Dim rowtblDpRow As tblDpRow = CType(Me.NewRow,tblDpRow)
            Dim columnValuesArray() As Object = New Object() {DNo, Hdai, HDaiBun, Sday, Rrate, Prate, KKB, fKeta, fRound, PaintSum, PaintZairyo, PaintBump, PaintGSum, KSSum, BSSum, Ssum, Knebiki, Knebikiritu, NebikiGSum, Szei, SZeiGaku, SZeiRound, ZKomiSum, HZSum, Sum, Azukari, Gsum, Dmemo, flgPsort, flgBsort, Keisyo, Name, Kname, Kno, Kubun, Memo, Sno, Syonendo, Katasiki, SyataiNo, Meka, Syamei, Touroku, Eg, Kg, KataSitei, Ruibetu, YukoDay, IroNo, IroSyurui, IroID, Koukinou, NyuDay, Km, Bikou, kingakuBun, flgJS}
            rowtblDpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblDpRow)
            Return rowtblDpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDNo(ByVal DNo As String) As tblDpRow
            Return CType(Me.Rows.Find(New Object() {DNo}),tblDpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblDpDataTable = CType(MyBase.Clone,tblDpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblDpDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDNo = MyBase.Columns("DNo")
            Me.columnHdai = MyBase.Columns("Hdai")
            Me.columnHDaiBun = MyBase.Columns("HDaiBun")
            Me.columnSday = MyBase.Columns("Sday")
            Me.columnRrate = MyBase.Columns("Rrate")
            Me.columnPrate = MyBase.Columns("Prate")
            Me.columnKKB = MyBase.Columns("KKB")
            Me.columnfKeta = MyBase.Columns("fKeta")
            Me.columnfRound = MyBase.Columns("fRound")
            Me.columnPaintSum = MyBase.Columns("PaintSum")
            Me.columnPaintZairyo = MyBase.Columns("PaintZairyo")
            Me.columnPaintBump = MyBase.Columns("PaintBump")
            Me.columnPaintGSum = MyBase.Columns("PaintGSum")
            Me.columnKSSum = MyBase.Columns("KSSum")
            Me.columnBSSum = MyBase.Columns("BSSum")
            Me.columnSsum = MyBase.Columns("Ssum")
            Me.columnKnebiki = MyBase.Columns("Knebiki")
            Me.columnKnebikiritu = MyBase.Columns("Knebikiritu")
            Me.columnNebikiGSum = MyBase.Columns("NebikiGSum")
            Me.columnSzei = MyBase.Columns("Szei")
            Me.columnSZeiGaku = MyBase.Columns("SZeiGaku")
            Me.columnSZeiRound = MyBase.Columns("SZeiRound")
            Me.columnZKomiSum = MyBase.Columns("ZKomiSum")
            Me.columnHZSum = MyBase.Columns("HZSum")
            Me.columnSum = MyBase.Columns("Sum")
            Me.columnAzukari = MyBase.Columns("Azukari")
            Me.columnGsum = MyBase.Columns("Gsum")
            Me.columnDmemo = MyBase.Columns("Dmemo")
            Me.columnflgPsort = MyBase.Columns("flgPsort")
            Me.columnflgBsort = MyBase.Columns("flgBsort")
            Me.columnKeisyo = MyBase.Columns("Keisyo")
            Me.columnName = MyBase.Columns("Name")
            Me.columnKname = MyBase.Columns("Kname")
            Me.columnKno = MyBase.Columns("Kno")
            Me.columnKubun = MyBase.Columns("Kubun")
            Me.columnMemo = MyBase.Columns("Memo")
            Me.columnSno = MyBase.Columns("Sno")
            Me.columnSyonendo = MyBase.Columns("Syonendo")
            Me.columnKatasiki = MyBase.Columns("Katasiki")
            Me.columnSyataiNo = MyBase.Columns("SyataiNo")
            Me.columnMeka = MyBase.Columns("Meka")
            Me.columnSyamei = MyBase.Columns("Syamei")
            Me.columnTouroku = MyBase.Columns("Touroku")
            Me.columnEg = MyBase.Columns("Eg")
            Me.columnKg = MyBase.Columns("Kg")
            Me.columnKataSitei = MyBase.Columns("KataSitei")
            Me.columnRuibetu = MyBase.Columns("Ruibetu")
            Me.columnYukoDay = MyBase.Columns("YukoDay")
            Me.columnIroNo = MyBase.Columns("IroNo")
            Me.columnIroSyurui = MyBase.Columns("IroSyurui")
            Me.columnIroID = MyBase.Columns("IroID")
            Me.columnKoukinou = MyBase.Columns("Koukinou")
            Me.columnNyuDay = MyBase.Columns("NyuDay")
            Me.columnKm = MyBase.Columns("Km")
            Me.columnBikou = MyBase.Columns("Bikou")
            Me.columnkingakuBun = MyBase.Columns("kingakuBun")
            Me.columnflgJS = MyBase.Columns("flgJS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDNo = New Global.System.Data.DataColumn("DNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDNo)
            Me.columnHdai = New Global.System.Data.DataColumn("Hdai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHdai)
            Me.columnHDaiBun = New Global.System.Data.DataColumn("HDaiBun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHDaiBun)
            Me.columnSday = New Global.System.Data.DataColumn("Sday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSday)
            Me.columnRrate = New Global.System.Data.DataColumn("Rrate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRrate)
            Me.columnPrate = New Global.System.Data.DataColumn("Prate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrate)
            Me.columnKKB = New Global.System.Data.DataColumn("KKB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKB)
            Me.columnfKeta = New Global.System.Data.DataColumn("fKeta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfKeta)
            Me.columnfRound = New Global.System.Data.DataColumn("fRound", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfRound)
            Me.columnPaintSum = New Global.System.Data.DataColumn("PaintSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaintSum)
            Me.columnPaintZairyo = New Global.System.Data.DataColumn("PaintZairyo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaintZairyo)
            Me.columnPaintBump = New Global.System.Data.DataColumn("PaintBump", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaintBump)
            Me.columnPaintGSum = New Global.System.Data.DataColumn("PaintGSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaintGSum)
            Me.columnKSSum = New Global.System.Data.DataColumn("KSSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKSSum)
            Me.columnBSSum = New Global.System.Data.DataColumn("BSSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSSum)
            Me.columnSsum = New Global.System.Data.DataColumn("Ssum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSsum)
            Me.columnKnebiki = New Global.System.Data.DataColumn("Knebiki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKnebiki)
            Me.columnKnebikiritu = New Global.System.Data.DataColumn("Knebikiritu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKnebikiritu)
            Me.columnNebikiGSum = New Global.System.Data.DataColumn("NebikiGSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNebikiGSum)
            Me.columnSzei = New Global.System.Data.DataColumn("Szei", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzei)
            Me.columnSZeiGaku = New Global.System.Data.DataColumn("SZeiGaku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSZeiGaku)
            Me.columnSZeiRound = New Global.System.Data.DataColumn("SZeiRound", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSZeiRound)
            Me.columnZKomiSum = New Global.System.Data.DataColumn("ZKomiSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZKomiSum)
            Me.columnHZSum = New Global.System.Data.DataColumn("HZSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHZSum)
            Me.columnSum = New Global.System.Data.DataColumn("Sum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum)
            Me.columnAzukari = New Global.System.Data.DataColumn("Azukari", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAzukari)
            Me.columnGsum = New Global.System.Data.DataColumn("Gsum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGsum)
            Me.columnDmemo = New Global.System.Data.DataColumn("Dmemo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDmemo)
            Me.columnflgPsort = New Global.System.Data.DataColumn("flgPsort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflgPsort)
            Me.columnflgBsort = New Global.System.Data.DataColumn("flgBsort", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflgBsort)
            Me.columnKeisyo = New Global.System.Data.DataColumn("Keisyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisyo)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnKname = New Global.System.Data.DataColumn("Kname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKname)
            Me.columnKno = New Global.System.Data.DataColumn("Kno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKno)
            Me.columnKubun = New Global.System.Data.DataColumn("Kubun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKubun)
            Me.columnMemo = New Global.System.Data.DataColumn("Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo)
            Me.columnSno = New Global.System.Data.DataColumn("Sno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSno)
            Me.columnSyonendo = New Global.System.Data.DataColumn("Syonendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyonendo)
            Me.columnKatasiki = New Global.System.Data.DataColumn("Katasiki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKatasiki)
            Me.columnSyataiNo = New Global.System.Data.DataColumn("SyataiNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyataiNo)
            Me.columnMeka = New Global.System.Data.DataColumn("Meka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeka)
            Me.columnSyamei = New Global.System.Data.DataColumn("Syamei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyamei)
            Me.columnTouroku = New Global.System.Data.DataColumn("Touroku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTouroku)
            Me.columnEg = New Global.System.Data.DataColumn("Eg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEg)
            Me.columnKg = New Global.System.Data.DataColumn("Kg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKg)
            Me.columnKataSitei = New Global.System.Data.DataColumn("KataSitei", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKataSitei)
            Me.columnRuibetu = New Global.System.Data.DataColumn("Ruibetu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuibetu)
            Me.columnYukoDay = New Global.System.Data.DataColumn("YukoDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYukoDay)
            Me.columnIroNo = New Global.System.Data.DataColumn("IroNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroNo)
            Me.columnIroSyurui = New Global.System.Data.DataColumn("IroSyurui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroSyurui)
            Me.columnIroID = New Global.System.Data.DataColumn("IroID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroID)
            Me.columnKoukinou = New Global.System.Data.DataColumn("Koukinou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoukinou)
            Me.columnNyuDay = New Global.System.Data.DataColumn("NyuDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNyuDay)
            Me.columnKm = New Global.System.Data.DataColumn("Km", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKm)
            Me.columnBikou = New Global.System.Data.DataColumn("Bikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBikou)
            Me.columnkingakuBun = New Global.System.Data.DataColumn("kingakuBun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkingakuBun)
            Me.columnflgJS = New Global.System.Data.DataColumn("flgJS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflgJS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDNo}, true))
            Me.columnDNo.AllowDBNull = false
            Me.columnDNo.Unique = true
            Me.columnDNo.MaxLength = 25
            Me.columnHdai.MaxLength = 50
            Me.columnHDaiBun.MaxLength = 80
            Me.columnSday.MaxLength = 50
            Me.columnRrate.DefaultValue = CType(0,Integer)
            Me.columnPrate.DefaultValue = CType(0,Integer)
            Me.columnKKB.DefaultValue = "0"
            Me.columnKKB.MaxLength = 50
            Me.columnDmemo.MaxLength = 536870910
            Me.columnflgPsort.MaxLength = 255
            Me.columnKeisyo.MaxLength = 255
            Me.columnName.MaxLength = 255
            Me.columnKname.MaxLength = 255
            Me.columnKno.MaxLength = 255
            Me.columnMemo.MaxLength = 536870910
            Me.columnSno.MaxLength = 255
            Me.columnSyonendo.MaxLength = 255
            Me.columnKatasiki.MaxLength = 255
            Me.columnSyataiNo.MaxLength = 255
            Me.columnMeka.MaxLength = 255
            Me.columnSyamei.MaxLength = 255
            Me.columnTouroku.MaxLength = 255
            Me.columnEg.MaxLength = 255
            Me.columnIroNo.MaxLength = 255
            Me.columnIroSyurui.MaxLength = 255
            Me.columnIroID.MaxLength = 255
            Me.columnKoukinou.MaxLength = 255
            Me.columnBikou.MaxLength = 255
            Me.columnkingakuBun.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblDpRow() As tblDpRow
            Return CType(Me.NewRow,tblDpRow)
        End Function
        
    End Class
    
End Class

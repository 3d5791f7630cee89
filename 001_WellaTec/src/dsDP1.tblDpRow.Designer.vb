Partial Public Class dsDP1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblDpRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaintZairyo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.PaintZairyoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'PaintZairyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.PaintZairyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaintBump() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.PaintBumpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'PaintBump' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.PaintBumpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaintGSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.PaintGSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'PaintGSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.PaintGSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.KSSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'KSSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.KSSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BSSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.BSSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'BSSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.BSSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ssum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.SsumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Ssum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.SsumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Knebiki() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.KnebikiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Knebiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.KnebikiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Knebikiritu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.KnebikirituColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Knebikiritu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.KnebikirituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NebikiGSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.NebikiGSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'NebikiGSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.NebikiGSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Szei() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.SzeiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Szei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.SzeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SZeiGaku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.SZeiGakuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'SZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.SZeiGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SZeiRound() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.SZeiRoundColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'SZeiRound' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.SZeiRoundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZKomiSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.ZKomiSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'ZKomiSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.ZKomiSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HZSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.HZSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'HZSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.HZSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.SumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Sum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Azukari() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.AzukariColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Azukari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.AzukariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gsum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.GsumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Gsum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.GsumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dmemo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.DmemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Dmemo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.DmemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flgPsort() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.flgPsortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'flgPsort' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.flgPsortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property flgBsort() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.flgBsortColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'flgBsort' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.flgBsortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Keisyo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.KeisyoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Keisyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.KeisyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kname() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.KnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Kname' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.KnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kno() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.KnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Kno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.KnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kubun() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.KubunColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.KubunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Memo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.MemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Memo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.MemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sno() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.SnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Sno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.SnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Syonendo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.SyonendoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Syonendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.SyonendoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Katasiki() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.KatasikiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Katasiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.KatasikiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SyataiNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.SyataiNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'SyataiNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.SyataiNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Meka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.MekaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Meka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.MekaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Syamei() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.SyameiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Syamei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.SyameiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Touroku() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.TourokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Touroku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.TourokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Eg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.EgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Eg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.EgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kg() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.KgColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Kg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.KgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KataSitei() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.KataSiteiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'KataSitei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.KataSiteiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ruibetu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.RuibetuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'Ruibetu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.RuibetuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YukoDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.YukoDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'YukoDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.YukoDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IroNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDp.IroNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tblDp' にある列 'IroNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDp.IroNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

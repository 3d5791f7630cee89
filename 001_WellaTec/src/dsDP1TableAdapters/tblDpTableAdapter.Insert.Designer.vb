Option Strict Off
Option Explicit On

Namespace dsDP1TableAdapters
    
    Partial Public Class tblDpTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal DNo As String, ByVal Hdai As String, ByVal HDaiBun As String, ByVal Sday As String, ByVal Rrate As Global.System.Nullable(Of Integer), ByVal Prate As Global.System.Nullable(Of Integer), ByVal KKB As String, ByVal fKeta As Global.System.Nullable(Of Integer), ByVal fRound As Global.System.Nullable(Of Integer), ByVal PaintSum As Global.System.Nullable(Of Integer), ByVal PaintZairyo As Global.System.Nullable(Of Integer), ByVal PaintBump As Global.System.Nullable(Of Integer), ByVal PaintGSum As Global.System.Nullable(Of Integer), ByVal KSSum As Global.System.Nullable(Of Integer), ByVal BSSum As Global.System.Nullable(Of Integer), ByVal Ssum As Global.System.Nullable(Of Integer), ByVal Knebiki As Global.System.Nullable(Of Integer), ByVal Knebikiritu As Global.System.Nullable(Of Integer), ByVal NebikiGSum As Global.System.Nullable(Of Integer), ByVal Szei As Global.System.Nullable(Of Integer), ByVal SZeiGaku As Global.System.Nullable(Of Integer), ByVal SZeiRound As Global.System.Nullable(Of Integer), ByVal ZKomiSum As Global.System.Nullable(Of Integer), ByVal HZSum As Global.System.Nullable(Of Integer), ByVal Sum As Global.System.Nullable(Of Integer), ByVal Azukari As Global.System.Nullable(Of Integer), ByVal Gsum As Global.System.Nullable(Of Integer), ByVal Dmemo As String, ByVal flgPsort As String, ByVal flgBsort As Boolean, ByVal Keisyo As String, ByVal Name As String, ByVal Kname As String, ByVal Kno As String, ByVal Kubun As Boolean, ByVal Memo As String, ByVal Sno As String, ByVal Syonendo As String, ByVal Katasiki As String, ByVal SyataiNo As String, ByVal Meka As String, ByVal Syamei As String, ByVal Touroku As String, ByVal Eg As String, ByVal Kg As Global.System.Nullable(Of Integer), ByVal KataSitei As Global.System.Nullable(Of Integer), ByVal Ruibetu As Global.System.Nullable(Of Integer), ByVal YukoDay As Global.System.Nullable(Of Date), ByVal IroNo As String, ByVal IroSyurui As String, ByVal IroID As String, ByVal Koukinou As String, ByVal NyuDay As Global.System.Nullable(Of Date), ByVal Km As Global.System.Nullable(Of Integer), ByVal Bikou As String, ByVal kingakuBun As String, ByVal flgJS As Boolean) As Integer
            If (DNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DNo,String)
            End If
            If (Hdai Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Hdai,String)
            End If
            If (HDaiBun Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(HDaiBun,String)
            End If
            If (Sday Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Sday,String)
            End If
            If (Rrate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Rrate.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Prate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Prate.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (KKB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(KKB,String)
            End If
            If (fKeta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(fKeta.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (fRound.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(fRound.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (PaintSum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PaintSum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (PaintZairyo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(PaintZairyo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (PaintBump.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PaintBump.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (PaintGSum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(PaintGSum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (KSSum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(KSSum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (BSSum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(BSSum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Ssum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Ssum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Knebiki.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Knebiki.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Knebikiritu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Knebikiritu.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (NebikiGSum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(NebikiGSum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Szei.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Szei.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (SZeiGaku.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SZeiGaku.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (SZeiRound.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(SZeiRound.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ZKomiSum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(ZKomiSum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (HZSum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(HZSum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Sum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Sum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Azukari.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Azukari.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Gsum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Gsum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Dmemo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Dmemo,String)
            End If
            If (flgPsort Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(flgPsort,String)
            End If
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(flgBsort,Boolean)
            If (Keisyo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Keisyo,String)
            End If
            If (Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Name,String)
            End If
            If (Kname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Kname,String)
            End If
            If (Kno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Kno,String)
            End If
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Kubun,Boolean)
            If (Memo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Memo,String)
            End If
            If (Sno Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Sno,String)
            End If
            If (Syonendo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Syonendo,String)
            End If
            If (Katasiki Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Katasiki,String)
            End If
            If (SyataiNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(SyataiNo,String)
            End If
            If (Meka Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Meka,String)
            End If
            If (Syamei Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Syamei,String)
            End If
            If (Touroku Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Touroku,String)
            End If
            If (Eg Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Eg,String)
            End If
            If (Kg.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Kg.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (KataSitei.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(KataSitei.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Ruibetu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Ruibetu.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (YukoDay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(YukoDay.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (IroNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(IroNo,String)
            End If
            If (IroSyurui Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(IroSyurui,String)
            End If
            If (IroID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(IroID,String)
            End If
            If (Koukinou Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Koukinou,String)
            End If
            If (NyuDay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(NyuDay.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Km.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Km.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Bikou Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Bikou,String)
            End If
            If (kingakuBun Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(kingakuBun,String)
            End If
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(flgJS,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace

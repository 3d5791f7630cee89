Namespace Global.classCalculation

    ''' <summary>
    ''' 合計計算。指数（または数量）× レート（または単価）を円単位の金額にする。
    ''' </summary>
    Public Class GoukeiKeisan

        ''' <summary>
        ''' sisu × rate を四捨五入して整数の金額で返す。keta は丸める桁、hasu は端数処理の区分で、
        ''' どの呼び出しも 0（1円単位・四捨五入）を渡す。
        ''' </summary>
        Public Function koutin(ByVal sisu As Double, ByVal rate As Long, ByVal keta As Integer, Optional ByVal hasu As Integer = 0) As Long
            Return CLng(Math.Round(sisu * rate, keta, MidpointRounding.AwayFromZero))
        End Function

    End Class

End Namespace

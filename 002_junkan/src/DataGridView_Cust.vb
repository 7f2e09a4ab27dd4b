''' <summary>
''' 入力用グリッド（DblSakuCal.DataGridView_Cust と同じ）
''' </summary>
Public Class DataGridView_Cust
    Inherits DblSakuCal.DataGridView_Cust
End Class

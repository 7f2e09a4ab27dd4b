''' <summary>
''' 選択用コンボボックス（径間数・離隔径間数・ワイヤロープの選択）
''' </summary>
Public Class cmb_Cust

End Class

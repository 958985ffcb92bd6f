''' <summary>ワイヤ・ロープデータメンテナンス（Wire.mdb の WireData）</summary>
Public Class FrmWireMainte
    Inherits Gslsn08.Win.Forms.Form_Cust

End Class

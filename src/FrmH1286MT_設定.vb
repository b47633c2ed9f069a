Public Class FrmH1286MT_設定
    Inherits System.Windows.Forms.Form
End Class

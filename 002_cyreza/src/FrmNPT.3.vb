Partial Public Class FrmNPT
    Inherits EscroDC.FrmBlank
End Class

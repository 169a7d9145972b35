Public Class FrmDiagramma_Pelviza

End Class

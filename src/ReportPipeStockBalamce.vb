Partial Public Class ReportPipeStockBalamce

End Class

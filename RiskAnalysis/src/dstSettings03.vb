Partial Public Class dstSettings03
    Partial Public Class TDBACKUPLISTDataTable
    End Class

End Class

Partial Class dstRptJigKani
End Class

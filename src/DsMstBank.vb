Partial Class DsMstBank
End Class

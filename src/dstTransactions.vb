Partial Class dstTransactions

End Class

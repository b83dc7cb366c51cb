Partial Class DS_SP_GetFactAuditRX
End Class

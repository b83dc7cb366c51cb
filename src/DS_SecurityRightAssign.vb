Partial Class DS_SecurityRightAssign
End Class

Option Strict Off
Option Explicit On

Partial Class DS_V_CLIENTES
End Class

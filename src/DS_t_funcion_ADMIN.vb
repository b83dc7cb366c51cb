Option Explicit On
Partial Class DS_t_funcion_ADMIN
End Class

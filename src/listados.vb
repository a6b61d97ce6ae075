Namespace Renvalio
Partial Class listados
End Class
End Namespace

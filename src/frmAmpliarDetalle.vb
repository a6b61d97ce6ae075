' Declares the public class frmAmpliarDetalle in the Renvalio namespace, with no members of its
' own.
Namespace Renvalio
Public Class frmAmpliarDetalle

End Class
End Namespace

' Declares three empty public classes that have no members, state or behavior.
Imports gLabel
Imports System.Windows.Controls
Imports System.Windows
Public Class TESTE

End Class
Public Class TesteTexto

End Class

Public Class Texto
End Class

' Declares the empty Form4 class in the My_Database namespace, with no members or handlers.
Namespace My_Database
Public Class Form4

End Class
End Namespace

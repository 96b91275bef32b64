Imports System.Math

Partial Class ListManagerForm

End Class

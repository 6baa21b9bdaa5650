Option Strict On
Option Explicit On


Partial Public Class DataLayer
End Class

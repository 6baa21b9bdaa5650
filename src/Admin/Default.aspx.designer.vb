Option Strict On
Option Explicit On

Partial Public Class _Default1
End Class

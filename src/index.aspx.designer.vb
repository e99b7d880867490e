Option Strict On
Option Explicit On

Partial Public Class index
End Class

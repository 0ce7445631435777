Option Strict On
Option Explicit On


Partial Public Class About
End Class

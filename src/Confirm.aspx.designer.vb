Option Strict On
Option Explicit On


Partial Public Class Confirm
End Class

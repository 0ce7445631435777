Option Strict On
Option Explicit On


Partial Public Class ChangePasswordSuccess
End Class

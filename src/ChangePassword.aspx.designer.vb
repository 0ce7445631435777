Option Strict On
Option Explicit On


Partial Public Class ChangePassword

    '''<summary>
    '''ChangeUserPassword control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ChangeUserPassword As Global.System.Web.UI.WebControls.ChangePassword
End Class

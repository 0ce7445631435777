''' <summary>
''' Module members exist as a single shared copy that any code in the project can read or overwrite.
''' </summary>
Module Module1
#Region "variables"
    Public txtID As Integer
    Public txtname, txtcategory, txtup, txtreorderlev, txtmaxlev, txtquantity, txtUsername2, POnum As String
    ''' <summary>
    ''' A declared bound of 10 gives eleven slots, indices 0 through 10.
    ''' </summary>
    Public array5(10) As String
    Public blnloginfound As Boolean
    Public txtusername3 As String
    Public txtpassword3 As String
    Public accessrights3 As Boolean
#End Region


#Region "Flow Control"


#End Region

End Module

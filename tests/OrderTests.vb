''' <summary>
''' Drives the New Order and Create/ Edit Account forms as the admin inside Desk.Run, so each test
''' works on fresh copies of PurchaseOrder.csv and logindata.txt and then reads those files back.
''' The expected lines follow the seed data: one Screwdriver order, plus admin and staff accounts.
''' Messages.Skip(1) passes over the message that the login itself shows.
''' </summary>
Public Class OrderTests
    <Fact>
    Public Sub OrderLineIsAppended()
        Run(Sub()
                Dim form = OpenAsAdmin(Of PurchaseOrder)("New Order")
                form.txtPID.Text = "3"
                form.cmdSearch.PerformClick()
                ' Searching ID 3 fills the name and unit price from StockData.csv's second and
                ' fifth fields.
                Assert.Equal({"Bolts", "0.10"}, {form.txtName.Text, form.txtUP.Text})
                form.txtQuantity.Text = "100"
                form.cmdAdd.PerformClick()
                ' The new line comes after the seed Screwdriver order, laid out as ID, name,
                ' quantity, unit price and the item's category, Fixings.
                Assert.Equal({"2,Screwdriver,20,3.25,Tools", "3,Bolts,100,0.10,Fixings"}, Lines("PurchaseOrder.csv"))
            End Sub)
    End Sub

    <Fact>
    Public Sub UnknownIdOrEmptyQuantityWritesNothing()
        Run(Sub()
                Dim form = OpenAsAdmin(Of PurchaseOrder)("New Order")
                form.txtPID.Text = "99"
                form.txtQuantity.Text = "5"
                ' ID 99 is not in StockData.csv, so FindItem shows its message and returns
                ' Nothing, and nothing is appended.
                form.cmdAdd.PerformClick()
                form.txtPID.Text = "3"
                form.txtQuantity.Text = ""
                ' An empty quantity is refused before FindItem runs, so this click adds only the
                ' quantity message, even though ID 3 exists.
                form.cmdAdd.PerformClick()
                Assert.Equal({"Product ID not found", "Error, quantity not provided"}, Messages.Skip(1))
                Assert.Equal({"2,Screwdriver,20,3.25,Tools"}, Lines("PurchaseOrder.csv"))
            End Sub)
    End Sub
End Class

Public Class AccountTests
    ''' <summary>
    ''' Fills the six boxes in logindata.txt's field order and then saves; it needs at least six
    ''' values.
    ''' </summary>
    Private Function Save(ParamArray fields As String()) As Createnewaccount
        Dim form = OpenAsAdmin(Of Createnewaccount)("Create/ Edit Account")
        Dim boxes = {form.txtUsername, form.txtPassword, form.txtAccessRights, form.txtEmployeeID, form.txtFirstName, form.txtLastName}
        For i = 0 To 5
            boxes(i).Text = fields(i)
        Next
        form.cmdSave.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub NewUsernameIsAppended()
        Run(Sub()
                Save("carol", "pw", "False", "3", "Carol", "King")
                ' carol is a new username, so the line goes after the seed admin and staff lines
                ' as the third one.
                Assert.Equal("carol,pw,False,3,Carol,King", Lines("logindata.txt").Last())
                Assert.Equal(3, Lines("logindata.txt").Length)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExistingUsernameIsRewrittenInPlace()
        Run(Sub()
                Save("admin", "newpass", "True", "1", "Alice", "Brown")
                ' admin already exists, so its line is rewritten where it stands, staff stays
                ' second and the file does not grow.
                Assert.Equal({"admin,newpass,True,1,Alice,Brown", "staff,staff123,False,2,Bob,Jones"}, Lines("logindata.txt"))
            End Sub)
    End Sub

    <Fact>
    Public Sub BlankPasswordWritesNothing()
        Run(Sub()
                Save("carol", "", "False", "3", "Carol", "King")
                Assert.Equal("Error, User name or password not provided", Messages.Last())
                ' The blank password stops the save before logindata.txt is opened, so the file
                ' keeps its two lines.
                Assert.Equal(2, Lines("logindata.txt").Length)
            End Sub)
    End Sub
End Class

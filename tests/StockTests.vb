''' <summary>
''' Drives the desktop stock program through Desk.Run, one scratch copy of the data files per test,
''' and checks its forms against StockData.csv, sales.csv, PurchaseOrder.csv and logindata.txt as
''' read back after each action. StockData.csv lines run ID, Name, Category, Quantity, Unit Price,
''' Reorder Level, Max Level, and the seed has five items, among them Hammer 25, Screwdriver 4,
''' Bolts 8 and Paint 30. sales.csv starts with Hammer 2 units and Paint 1, and logindata.txt with
''' admin and staff. Every test logs in first and reaches the forms through Choose on the home form.
''' </summary>
Public Class HomeTests
    <Fact>
    Public Sub ListsItemsThatNeedReordering()
        ' Expected from the seed stock: Screwdriver (4 against a reorder level of 10) and Bolts (8
        ' against 20) are listed, while Hammer (25 against 10) and Paint (30 against 10) are
        ' absent.
        Run(Sub() Assert.Equal({"Items that need reordering", "ID Name Quantity", "2 Screwdriver 4", "3 Bolts 8"},
                               Login("admin", "admin123").ListBox1.Items.Cast(Of String)))
    End Sub

    <Fact>
    Public Sub UserWithoutRightsDoesNotSeeAccountItems()
        Run(Sub()
                ' staff's line in logindata.txt holds False as its access rights, so both account
                ' items must be unavailable while New Order stays available.
                Dim home = Login("staff", "staff123")
                Assert.False(home.DeleteAccountsToolStripMenuItem.Available)
                Assert.False(home.CreateNewAccountToolStripMenuItem1.Available)
                Assert.True(home.NewOrderToolStripMenuItem.Available)
            End Sub)
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensItsForm()
        ' Pairs of menu text and the form it must open; "Log Out " keeps its trailing space
        ' because Choose matches the item's text exactly.
        Dim opens = {("Add New Stock", GetType(NewProductForm)), ("Stock Page", GetType(StockControl)),
                     ("New Order", GetType(PurchaseOrder)), ("Purchase Orders", GetType(PurchaseOrder2)),
                     ("View Sales", GetType(ViewSales)), ("New Sale", GetType(NewSale)),
                     ("Delete Accounts", GetType(DeleteAccounts)), ("Create/ Edit Account", GetType(Createnewaccount)),
                     ("Log Out ", GetType(LoginForm))}
        For Each item In opens
            ' Each item gets its own Run, so each starts with fresh default forms and data files
            ' rather than whatever the item before it left open.
            Run(Sub()
                    Login("admin", "admin123")
                    Choose(item.Item1)
                    Assert.True(Application.OpenForms.Cast(Of Form).Any(Function(f) f.Visible AndAlso f.GetType() = item.Item2), item.Item1)
                    ' Opening any of these forms must also hide the home form, so no visible
                    ' HomeForm remains.
                    Assert.Null(Shown(Of HomeForm)())
                End Sub)
        Next
    End Sub

    <Fact>
    Public Sub LogOutThenLogInAgainAsAnotherUser()
        Run(Sub()
                ' A click opens the item's own drop-down before its handler runs; the paint that
                ' follows must leave the program running at its login form.
                Login("admin", "admin123").LogOutToolStripMenuItem.ShowDropDown()
                Choose("Log Out ")
                ' DoEvents lets the queued messages run, so the check sees the program as the user
                ' would after the click.
                Application.DoEvents()
                Assert.NotNull(Shown(Of LoginForm)())
                Dim home = Login("staff", "staff123")
                ' A second login on the same thread must give staff's own rights, not the admin's
                ' from the first session.
                Assert.NotNull(home)
                Assert.False(home.CreateNewAccountToolStripMenuItem1.Available)
            End Sub)
    End Sub

    <Fact>
    Public Sub BlankUsernameIsRefused()
        Run(Sub()
                Assert.Null(Login("", "admin123"))
                ' A blank username gives only this one message, with no failure message after it,
                ' and no home form opens.
                Assert.Equal({"Error, User name or password not provided"}, Messages)
            End Sub)
    End Sub
End Class

Public Class ProductTests
    Private Function ProductForm(ParamArray fields As String()) As NewProductForm
        Dim form = OpenAsAdmin(Of NewProductForm)("Add New Stock")
        ' Boxes in StockData.csv's column order; fewer values fill only the first boxes, so
        ' ProductForm("2") sets just the ID.
        Dim boxes = {form.txtPID, form.txtName2, form.txtCategory2, form.txtQuantity2, form.txtUP2, form.txtReordLev2, form.txtMaxLev2}
        For i = 0 To fields.Length - 1
            boxes(i).Text = fields(i)
        Next
        Return form
    End Function

    <Fact>
    Public Sub SaveAppendsTheItemAndClearEmptiesTheBoxes()
        Run(Sub()
                Dim form = ProductForm("6", "Saw", "Tools", "7", "9.99", "5", "30")
                form.cmdSave.PerformClick()
                ' The seed file has five lines, so the saved item is the sixth and last.
                Assert.Equal("6,Saw,Tools,7,9.99,5,30", Lines("StockData.csv").Last())
                Assert.Equal(6, Lines("StockData.csv").Length)
                form.cmdClear.PerformClick()
                Assert.All({form.txtPID, form.txtName2, form.txtCategory2, form.txtQuantity2, form.txtUP2, form.txtReordLev2, form.txtMaxLev2},
                           Sub(box) Assert.Equal("", box.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdateRewritesTheItem()
        Run(Sub()
                ' Button1 updates: ID 2's line at index 1 takes the new category, quantity, price
                ' and levels, the file keeps five lines, and no purchase order is added beside the
                ' seed one.
                ProductForm("2", "Screwdriver", "Hand Tools", "40", "3.50", "12", "45").Button1.PerformClick()
                Assert.Equal("2,Screwdriver,Hand Tools,40,3.50,12,45", Lines("StockData.csv")(1))
                Assert.Equal(5, Lines("StockData.csv").Length)
                Assert.Equal({"2,Screwdriver,20,3.25,Tools"}, Lines("PurchaseOrder.csv"))
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdateFromAClickedStockRowKeepsBothLevels()
        Run(Sub()
                Dim stock = OpenAsAdmin(Of StockControl)("Stock Page")
                ' Clicking a stock row opens the product form modally, so its edits are scheduled
                ' with Later before the click and run from that form's own message loop; closing
                ' it lets ClickRow return.
                Later(Sub()
                          Dim form = Shown(Of NewProductForm)()
                          form.txtQuantity2.Text = "14"
                          form.Button1.PerformClick()
                          form.Close()
                      End Sub)
                ClickRow(stock.DataGridView1, 1)
                ' Only the quantity changes, from 4 to 14; the reorder level 10 and max level 40
                ' that the clicked row filled in must be written back unchanged.
                Assert.Equal("2,Screwdriver,Tools,14,3.25,10,40", Lines("StockData.csv")(1))
            End Sub)
    End Sub

    <Fact>
    Public Sub ACommaInAFieldIsRefused()
        Run(Sub()
                ' "Hand, Tools" would add a field to the comma-separated line, so both Save and
                ' Update must refuse it.
                Dim form = ProductForm("2", "Screwdriver", "Hand, Tools", "40", "3.50", "12", "45")
                form.cmdSave.PerformClick()
                form.Button1.PerformClick()
                Assert.Equal({"Error, a field may not contain a comma", "Error, a field may not contain a comma"}, Messages.Skip(1))
                ' Skip(1) drops the login message; ID 2's line and the line count must stay as
                ' seeded.
                Assert.Equal("2,Screwdriver,Tools,4,3.25,10,40", Lines("StockData.csv")(1))
                Assert.Equal(5, Lines("StockData.csv").Length)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesEveryLineWithTheId()
        Run(Sub()
                ' A second line with ID 2 goes in first, so the delete must remove every line with
                ' that ID, not only the first.
                File.AppendAllText("StockData.csv", "2,Screwdriver,Tools,1,3.25,10,40" & vbLf)
                ProductForm("2").cmdDelete.PerformClick()
                Assert.Equal({"1", "3", "4", "5"}, Lines("StockData.csv").Select(Function(l) l.Split(","c)(0)))
            End Sub)
    End Sub
End Class

Public Class StockControlTests
    <Fact>
    Public Sub GridShowsLoadsAndSearchesTheStock()
        Run(Sub()
                Dim form = OpenAsAdmin(Of StockControl)("Stock Page")
                Assert.Equal({"Hammer", "Screwdriver", "Bolts", "Drill", "Paint"}, Column(form.DataGridView1, 1))
                File.AppendAllText("StockData.csv", "6,Saw,Tools,7,9.99,5,30" & vbLf)
                ' The file is changed behind the form, so the Saw row appears only if Load rereads
                ' StockData.csv.
                form.cmdLoad.PerformClick()
                Assert.Equal("Saw", Column(form.DataGridView1, 1).Last())
                form.TextBox3.Text = "3"
                form.cmdSearchID.PerformClick()
                Assert.Equal({"Bolts"}, Column(form.DataGridView1, 1))
                form.TextBox2.Text = "Dr"
                ' The partial name "Dr" must still find Drill as the only row.
                form.cmdSearchName.PerformClick()
                Assert.Equal({"Drill"}, Column(form.DataGridView1, 1))
                ' Two searches that find nothing, then one that finds a row.
                form.TextBox3.Text = "42"
                form.cmdSearchID.PerformClick()
                Assert.Empty(Column(form.DataGridView1, 1))
                ' A click on the emptied grid, with no row to select, must not throw, and the
                ' searches after it must still fill the grid.
                ClickRow(form.DataGridView1)
                form.TextBox2.Text = "x"
                form.cmdSearchName.PerformClick()
                Assert.Empty(Column(form.DataGridView1, 1))
                form.TextBox3.Text = "4"
                form.cmdSearchID.PerformClick()
                Assert.Equal({"Drill"}, Column(form.DataGridView1, 1))
            End Sub)
    End Sub
End Class

Public Class SaleTests
    Private Function SaleForm(id As String) As NewSale
        Dim form = OpenAsAdmin(Of NewSale)("New Sale")
        form.txtID.Text = id
        ' Button1 looks the ID up and fills txtID2, txtName2, txtCategory and txtUP.
        form.Button1.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub SaleTakesStockRecordsItAndGivesChange()
        Run(Sub()
                Dim form = SaleForm("1")
                Assert.Equal({"1", "Hammer", "Tools", "7.50"}, {form.txtID2.Text, form.txtName2.Text, form.txtCategory.Text, form.txtUP.Text})
                form.txtUnits.Text = "2"
                form.cmdAdd.PerformClick()
                Assert.Equal("1,Hammer,Tools,23,7.50,10,50", Lines("StockData.csv")(0))
                ' Two Hammers take its stock from 25 to 23, and the sale line starts with ID,
                ' name, units 2 and total 15 (2 × 7.50), followed by a field this test does not
                ' check.
                Assert.StartsWith("1,Hammer,2,15,", Lines("sales.csv").Last())
                form.Button1.PerformClick()
                form.txtUnits.Text = "1"
                form.cmdAdd.PerformClick()
                ' Looking the item up again and adding one more Hammer gives a running total of
                ' 22.5: the first 15 plus 7.50.
                Assert.Equal(22.5D, CDec(form.txtTP.Text))
                form.txtCash.Text = "30"
                form.Button4.PerformClick()
                ' Button4 works out the change: 30 in cash less 22.5 leaves 7.5.
                Assert.Equal(7.5D, CDec(form.txtChange.Text))
                form.cmdSell.PerformClick()
                Assert.Contains("Cash:30", form.ListBox1.Items.Cast(Of Object).Select(Function(i) i.ToString()))
                Assert.Contains("Change:7.5", form.ListBox1.Items.Cast(Of Object).Select(Function(i) i.ToString()))
                Assert.Equal(6, form.ListBox1.Items.Count)

                form.Button3.PerformClick()
                Choose("View Sales")
                ' Button3 goes back home, and View Sales then shows the two seed sales followed by
                ' the two new Hammer sales.
                Assert.Equal({"Hammer", "Paint", "Hammer", "Hammer"}, Column(Shown(Of ViewSales)().DataGridView1, 1))
            End Sub)
    End Sub

    <Fact>
    Public Sub FractionalUnitsAreRecordedAsTheWholeUnitsTakenAndViewSalesShowsThem()
        Run(Sub()
                Dim form = SaleForm("1")
                form.txtUnits.Text = "1.6"
                form.cmdAdd.PerformClick()
                ' 1.6 units take 2 from stock (25 to 23), and the third column shows that 2 beside
                ' the seed lines' 2 and 1.
                Assert.Equal("1,Hammer,Tools,23,7.50,10,50", Lines("StockData.csv")(0))
                form.Button3.PerformClick()
                Choose("View Sales")
                Assert.Equal({"2", "1", "2"}, Column(Shown(Of ViewSales)().DataGridView1, 2))
            End Sub)
    End Sub

    <Fact>
    Public Sub MoreUnitsThanInStockOrAnUnknownIdSellsNothing()
        Run(Sub()
                Dim form = SaleForm("2")
                form.txtUnits.Text = "5"
                form.cmdAdd.PerformClick()
                Assert.Equal("Error", Messages.Last())
                ' The Screwdriver has only 4 in stock, so asking for 5 shows "Error" and leaves
                ' its line as seeded.
                Assert.Equal("2,Screwdriver,Tools,4,3.25,10,40", Lines("StockData.csv")(1))
                form.txtID.Text = "99"
                form.Button1.PerformClick()
                form.txtUnits.Text = "1"
                form.cmdAdd.PerformClick()
                ' An add after an unknown ID writes no sale, so sales.csv keeps its two seed lines
                ' and the total stays 0.
                Assert.Equal(2, Lines("sales.csv").Length)
                Assert.Equal(0, Val(form.txtTP.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub SellBeforeCalculateListsNoCashAndNoChange()
        Run(Sub()
                Dim form = SaleForm("1")
                form.cmdSell.PerformClick()
                ' Selling before Button4 has run must list zero cash and zero change as the first
                ' two lines.
                Assert.Equal({"Cash:0", "Change:0"}, form.ListBox1.Items.Cast(Of Object).Take(2).Select(Function(i) i.ToString()))
            End Sub)
    End Sub

    <Fact>
    Public Sub BlankLinesInTheSalesFileAreSkipped()
        Run(Sub()
                ' Adds one blank line before the Bolts sale and two after it, which View Sales
                ' must skip.
                File.AppendAllText("sales.csv", vbLf & "3,Bolts,10,1,2026/12/03 09:00:00" & vbLf & vbLf)
                Login("admin", "admin123")
                Choose("View Sales")
                Assert.Equal({"Hammer", "Paint", "Bolts"}, Column(Shown(Of ViewSales)().DataGridView1, 1))
                Shown(Of ViewSales)().Button1.PerformClick()
                Choose("New Sale")
                Dim form = Shown(Of NewSale)()
                form.txtID.Text = "1"
                form.Button1.PerformClick()
                form.txtUnits.Text = "1"
                form.cmdAdd.PerformClick()
                ' The new Hammer sale must come fourth, and Split(",")(1) would throw on a blank
                ' line, so the blank lines must also be gone from the file after the sale.
                Assert.Equal({"Hammer", "Paint", "Bolts", "Hammer"}, Lines("sales.csv").Select(Function(l) l.Split(","c)(1)))
            End Sub)
    End Sub

    <Fact>
    Public Sub SearchNameFillsTheProductBoxesAndAddTakesThatItemsStock()
        Run(Sub()
                Dim form = SaleForm("")
                form.txtName.Text = "paint"
                form.Button2.PerformClick()
                ' The lowercase "paint" must still find Paint, ID 5, and fill the same boxes as a
                ' search by ID.
                Assert.Equal({"5", "Paint", "Decorating", "12.99"}, {form.txtID2.Text, form.txtName2.Text, form.txtCategory.Text, form.txtUP.Text})
                form.txtUnits.Text = "2"
                form.cmdAdd.PerformClick()
                ' cmdAdd takes the 2 units from the item the name search found: Paint goes from 30
                ' to 28 on the fifth line.
                Assert.Equal("5,Paint,Decorating,28,12.99,10,60", Lines("StockData.csv")(4))
            End Sub)
    End Sub
End Class

Public Class PurchaseOrdersTests
    <Fact>
    Public Sub DeliveredAddsTheOrdersToStockAndEmptiesTheOrders()
        Run(Sub()
                Dim order = OpenAsAdmin(Of PurchaseOrder)("New Order")
                order.txtPID.Text = "1"
                order.txtQuantity.Text = "10"
                order.cmdAdd.PerformClick()
                order.txtPID.Text = "2"
                order.txtQuantity.Text = "5"
                order.cmdAdd.PerformClick()
                order.cmdExit.PerformClick()
                Choose("Purchase Orders")
                Dim form = Shown(Of PurchaseOrder2)()
                ' The grid lists the seed Screwdriver order, then the two orders just added.
                Assert.Equal({"Screwdriver", "Hammer", "Screwdriver"}, Column(form.DataGridView2, 1))
                form.Button1.PerformClick()
                ' Delivering adds every order line to its item's stock: Hammer 25 + 10 = 35, and
                ' Screwdriver 4 + 20 from the seed order + 5 = 29.
                Assert.Equal("1,Hammer,Tools,35,7.50,10,50", Lines("StockData.csv")(0))
                Assert.Equal("2,Screwdriver,Tools,29,3.25,10,40", Lines("StockData.csv")(1))
                Assert.Equal(5, Lines("StockData.csv").Length)
                ' No stock line is added, and the orders file is left empty.
                Assert.Empty(Lines("PurchaseOrder.csv"))
                form.Button2.PerformClick()
                ' Button2 lists the single supplier line.
                Assert.Equal({"Acme Supplies,1 High Street,London"}, form.ListBox1.Items.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Public Sub DeliveredTakesMoreThanSixteenOrderLines()
        Run(Sub()
                File.WriteAllLines("PurchaseOrder.csv", Enumerable.Repeat("3,Bolts,1,0.10,Fixings", 17))
                OpenAsAdmin(Of PurchaseOrder2)("Purchase Orders").Button1.PerformClick()
                ' All seventeen one-unit Bolts orders must count: 8 + 17 = 25.
                Assert.Equal("3,Bolts,Fixings,25,0.10,20,500", Lines("StockData.csv")(2))
            End Sub)
    End Sub
End Class

Public Class DeleteAccountsTests
    <Fact>
    Public Sub DeletedUserCanNoLongerLogIn()
        Run(Sub()
                Dim form = OpenAsAdmin(Of DeleteAccounts)("Delete Accounts")
                Assert.Equal({"admin", "staff"}, Column(form.DataGridView1, 0))
                ' Clicking the second row fills the six boxes with staff's fields, in
                ' logindata.txt's order.
                ClickRow(form.DataGridView1, 1)
                Assert.Equal({"staff", "staff123", "False", "2", "Bob", "Jones"},
                             {form.TextBox1.Text, form.TextBox2.Text, form.TextBox3.Text, form.TextBox4.Text, form.TextBox5.Text, form.TextBox6.Text})
                ' Button2 deletes the selected account, so only admin's line is left.
                form.Button2.PerformClick()
                Assert.Equal({"admin,admin123,True,1,Alice,Smith"}, Lines("logindata.txt"))
                ' Button1 must bring the home form back for Choose; after logging out, staff's old
                ' login opens no home form.
                form.Button1.PerformClick()
                Choose("Log Out ")
                Assert.Null(Login("staff", "staff123"))
            End Sub)
    End Sub
End Class

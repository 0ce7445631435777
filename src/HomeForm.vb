Public Class HomeForm
    Private Sub LogOutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogOutToolStripMenuItem.Click
        LoginForm.Show()
        ' A click opens this item's own drop-down; Mono would paint it after the form is gone and
        ' end the program, so it is closed first.
        LogOutToolStripMenuItem.HideDropDown()
        Me.Close()
    End Sub

    Private Sub AddNewStockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddNewStockToolStripMenuItem.Click
        Me.Close()
        NewProductForm.Show()
    End Sub

    Private Sub StockPageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockPageToolStripMenuItem.Click
        Me.Close()
        StockControl.Show()
    End Sub

    Private Sub PurchaseOrdersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PurchaseOrdersToolStripMenuItem.Click
        Me.Close()
        PurchaseOrder2.Show()
    End Sub

    Private Sub NewOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewOrderToolStripMenuItem.Click
        Me.Close()
        PurchaseOrder.Show()
    End Sub

    Private Sub NewSaleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewSaleToolStripMenuItem.Click
        Me.Close()
        NewSale.Show()
    End Sub

    Private Sub HomeForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ListBox1.Items.Add("Items that need reordering")
        ListBox1.Items.Add("ID Name Quantity")
        ' The relative path resolves against the current working directory, and a missing file
        ' throws when the reader opens.
        Dim path As String = "StockData.csv" 'Place the file in the correct location
        Dim readerSearch As New System.IO.StreamReader(path)
        Dim line As String
        Dim lineComponents(12) As String
        Try
            Do While readerSearch.Peek <> -1 'Until end of file
                line = readerSearch.ReadLine() 'Read line to string
                lineComponents = line.Split(",") 'Break line up into its parts
                ' The file must hold only rows with at least four fields and a numeric fourth field. A
                ' shorter row or a text quantity, such as a header, throws here. The text is converted
                ' to a number, so "9" counts as below ten.
                If lineComponents(3) < 10 Then
                    ' Shows ID, name and quantity and skips field 2, so the row 7,Bolts,M6,4 becomes
                    ' "7 Bolts 4".
                    ListBox1.Items.Add(lineComponents(0) + " " + lineComponents(1) + " " + lineComponents(3))
                End If
            Loop
        Finally
            readerSearch.Close()
        End Try
        ' The Delete Accounts handler checks accessrights3 again, so hiding these items is not the only
        ' guard.
        If accessrights3 = False Then
            Me.DeleteAccountsToolStripMenuItem.Visible = False
            Me.CreateNewAccountToolStripMenuItem1.Visible = False
        End If
    End Sub

    Private Sub ViewSalesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewSalesToolStripMenuItem.Click
        Me.Close()
        ViewSales.Show()

    End Sub

    Private Sub CreateNewAccountToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CreateNewAccountToolStripMenuItem1.Click
        ' Hide keeps this form alive so it can be shown again, while the other menu handlers close
        ' it.
        Createnewaccount.Show()
        Me.Hide()
    End Sub

    Private Sub DeleteAccountsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteAccountsToolStripMenuItem.Click

        If accessrights3 = True Then
            DeleteAccounts.Show()
            Me.Hide()
        Else
            MsgBox("You don't have the necessary access rights")
        End If
    End Sub
End Class

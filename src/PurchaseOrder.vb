Imports System.IO
''' <summary>
''' New Order: finds a stock item by its ID and appends an order line to PurchaseOrder.csv in the
''' layout that PurchaseOrder2 lists: ID, Name, Quantity, Unit Price, Description (the category).
''' </summary>
Public Class PurchaseOrder
    'Looks the ID up in StockData.csv, shows its name and unit price and returns its fields
    Private Function FindItem() As String()
        Dim sr As New StreamReader("StockData.csv")
        Dim item() As String
        Do While sr.Peek <> -1
            item = sr.ReadLine().Split(",")
            If item(0) = txtPID.Text Then
                sr.Close()
                txtName.Text = item(1)
                txtUP.Text = item(4)
                Return item
            End If
        Loop
        sr.Close()
        MsgBox("Product ID not found", vbCritical, "New Order")
        Return Nothing
    End Function

    Private Sub cmdSearch_Click(sender As Object, e As EventArgs) Handles cmdSearch.Click
        FindItem()
    End Sub

    Private Sub cmdAdd_Click(sender As Object, e As EventArgs) Handles cmdAdd.Click
        If txtQuantity.Text = "" Then
            MsgBox("Error, quantity not provided", vbCritical, "New Order")
            Exit Sub
        End If
        Dim item As String() = FindItem()
        If item Is Nothing Then
            Exit Sub
        End If

        Dim sw As New StreamWriter("PurchaseOrder.csv", True) 'append the order line
        sw.WriteLine(item(0) & "," & item(1) & "," & txtQuantity.Text & "," & item(4) & "," & item(2))
        sw.Close()
        MsgBox("Order added")
    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        HomeForm.Show()
        Me.Close()
    End Sub
End Class

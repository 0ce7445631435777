Imports System.IO

''' <summary>
''' Lists the ordered items and applies a delivery to the stock file.
''' </summary>
Public Class PurchaseOrder2

    Public table As New DataTable
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim thisline As String
        Dim stock As String
        Dim split(15) As String
        Dim store_ID(15) As String
        Dim order_qty(15) As String
        Dim PO_cut(11) As String
        Dim result As String
        Dim i As Integer = 0
        Dim k As Integer = 0
        Dim q As Integer


        Dim sr As New StreamReader("PurchaseOrder.csv") '//purchase order file

        Dim myReaderStock As New StreamReader("StockData.csv") '//stock table open for reading
        Dim myWriteStock As New StreamWriter("temp.csv") '//stock table open for writing


        '// search through po file//
        '//within do loop load records into array//

        '//if criteria met delivery quantity added to current stock quantity (stock data file is updated)

        Try
            While sr.Peek <> -1 OrElse myReaderStock.Peek <> -1
                While myReaderStock.Peek <> -1

                    ' Reads the whole order file on the first pass only; the arrays grow to hold each line.
                    Do While Not sr.EndOfStream
                        thisline = sr.ReadLine()
                        PO_cut = thisline.Split(","c)  '//splitting items
                        ReDim Preserve store_ID(i), order_qty(i)
                        ' Field 0 is the item ID and field 2 is the ordered quantity.
                        store_ID(i) = PO_cut(0)
                        order_qty(i) = PO_cut(2)
                        i = i + 1
                    Loop

                    stock = myReaderStock.ReadLine()
                    split = stock.Split(","c)

                    ' Val reads the leading number, so stock "12" plus order "5" gives 17. Text
                    ' that is not a number counts as 0. Every order line for this id is added; k counts them.
                    q = Val(split(3))
                    k = 0
                    For j = 0 To i - 1
                        If store_ID(j) = split(0) Then '//compare stock id and order ids
                            q = q + Val(order_qty(j))
                            k = k + 1
                        End If
                    Next
                    If k > 0 Then '//if equal make changes

                        ' Field 3 of a stock record holds the quantity on hand.
                        split(3) = q

                        result = Join(split, ",")

                        myWriteStock.WriteLine(result)  '//write out changed record to temp file
                    Else
                        ' Every stock line goes to temp.csv, so it stays a full copy of the stock
                        ' table.
                        myWriteStock.WriteLine(stock)  '//if no changes write to temp file whole stock record
                    End If
                End While

                ' One pass reads both files to the end; an empty stock file leaves the order lines unread.
                Exit While

            End While


            ' The grid is bound to the order table, so it is unbound before its rows are cleared.
            DataGridView2.DataSource = Nothing
            DataGridView2.Rows.Clear() '//clear table of information
        Finally
            ' All three files must be closed before they are deleted and replaced below.
            sr.Close()
            myWriteStock.Close()
            myReaderStock.Close()
        End Try

        File.Delete("PurchaseOrder.csv")    '//delete original file
        File.Delete("StockData.csv")

        ' File.Copy will not overwrite, so both targets are deleted first.
        File.Copy("temp.csv", "StockData.csv")   '//copy temp file to original file name
        File.Copy("emptyfile.csv", "PurchaseOrder.csv")


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim sr As New StreamReader("SupplierAddress.csv", True) '//supplier address file

        Dim thisline As String = Nothing


        ' Only the last line read is kept, and the list box shows that whole line.
        While sr.Peek <> -1
            thisline = sr.ReadLine()
        End While

        sr.Close()

        ListBox1.Items.Clear()

        If thisline IsNot Nothing Then ListBox1.Items.Add(thisline)
    End Sub

    Private Sub PurchaseOrder2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt As New DataTable()
        Dim reader As New StreamReader("PurchaseOrder.csv")
        'Create new Data Table
        dt.Columns.Add("ID", Type.GetType("System.String"))
        dt.Columns.Add("Name", Type.GetType("System.String"))
        dt.Columns.Add("Quantity", Type.GetType("System.String"))
        dt.Columns.Add("Unit Price", Type.GetType("System.String"))
        dt.Columns.Add("Description", Type.GetType("System.String"))

        Try
            While reader.Peek() <> -1
                Dim line As String = reader.ReadLine()
                If line Is Nothing Then
                    Exit While
                End If

                Dim data As String() = line.Split(","c)
                'adding new rows to data table
                Dim newRow As DataRow = dt.NewRow()

                newRow.Item("ID") = data(0)
                ' Column lookups ignore case, so "name" finds "Name".
                newRow.Item("name") = data(1)
                newRow.Item("quantity") = data(2)
                newRow.Item("unit price") = data(3)
                newRow.Item("Description") = data(4)

                dt.Rows.Add(newRow)

            End While
        Finally
            reader.Close()
        End Try

        DataGridView2.DataSource = dt


    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
        HomeForm.Show()
    End Sub
End Class

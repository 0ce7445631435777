Public Class ViewSales
    'load csv file into datagridview and change the column header
    Private Sub ViewSales_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim file As String = "sales.csv"
        Dim reader As New System.IO.StreamReader(file)
        Dim dt As New DataTable("table")
        dt.Columns.Add("Id", Type.GetType("System.Int32"))
        dt.Columns.Add("Name", Type.GetType("System.String"))
        dt.Columns.Add("Quantity", Type.GetType("System.Int32"))
        dt.Columns.Add("Unit Price", Type.GetType("System.Decimal"))
        dt.Columns.Add("Date/Time", Type.GetType("System.DateTime"))

        Dim line As String = ""
        Try
            Do
                ' Every line but a blank one is read as a sale, so the file must have no header row.
                line = reader.ReadLine()
                If line Is Nothing Then
                    Exit Do
                End If
                If line = "" Then Continue Do
                Dim row As DataRow
                ' A line with fewer than five fields throws, and a comma inside a name shifts the
                ' later fields.
                Dim values As String() = line.Split(New Char() {","})
                row = dt.NewRow
                ' Lookup ignores case here, so "ID" finds "Id". Each string is converted to its
                ' column's type, so a field that won't parse throws.
                row.Item("ID") = values(0)
                row.Item("name") = values(1)
                row.Item("quantity") = values(2)
                row.Item("unit price") = values(3)
                row.Item("Date/Time") = values(4)
                dt.Rows.Add(row)
            Loop
        Finally
            reader.Close()
        End Try
        DataGridView1.DataSource = dt
    End Sub
    'button return to home screen
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        HomeForm.Show()
    End Sub
    'button move to control form
    Private Sub cmdStock_Click(sender As Object, e As EventArgs) Handles cmdStock.Click
        Me.Close()
        StockControl.Show()
    End Sub
    'button move to purchase form
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
        PurchaseOrder.Show()
    End Sub
    'button move to purchase form
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
        PurchaseOrder2.Show()
    End Sub

End Class

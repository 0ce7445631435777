' Reads comma-separated stock records from StockData.csv into a seven-column DataTable and shows
' them in a grid. On load the records fill the class-level table, and the name and ID searches
' filter that table through a fresh BindingSource. The Load button instead builds a separate local
' table and binds it, so later searches still filter the table filled at load. Clicking a grid row
' copies its seven cells into a new product form and shows it as a dialog, while Add and Exit open
' other forms and close this one.
Imports System.IO
Public Class StockControl
    ''' <summary>
    ''' Gets its columns and rows once in StockControl_Load, and both search handlers filter this
    ''' same instance.
    ''' </summary>
    Public table As DataTable = New DataTable("table")
    Private Sub cmdAdd_Click(sender As Object, e As EventArgs) Handles cmdAdd.Click
        NewProductForm.Show()
        Me.Close()
    End Sub

    Private Sub StockControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim filename As String
        filename = "StockData.csv"
        ' The relative name resolves against the current working directory, and a missing file
        ' throws before any column is added.
        Dim objReader = New StreamReader(filename)
        table.Columns.Add("Id", Type.GetType("System.Int32"))
        table.Columns.Add("Name", Type.GetType("System.String"))
        table.Columns.Add("Category", Type.GetType("System.String"))
        table.Columns.Add("Quantity", Type.GetType("System.Int32"))
        table.Columns.Add("Unit Price", Type.GetType("System.Decimal"))
        table.Columns.Add("Reorder level", Type.GetType("System.Int32"))
        table.Columns.Add("Max Level", Type.GetType("System.Int32"))
        Dim Str As String = ""
        ' ReadLine returns Nothing at end of file, which both skips the row block and ends the
        ' loop.
        Do
            Str = objReader.ReadLine

            If Not Str Is Nothing Then
                Dim row As DataRow
                ' Every comma splits, so a field containing a comma shifts the later fields, and a
                ' line with fewer than seven fields throws at the first missing index.
                Dim StockData As String() = Str.Split(",")
                row = table.NewRow()
                ' Column lookup falls back to case-insensitive matching, so "ID" finds "Id". Each
                ' string is converted to its column's type, so a blank or non-numeric quantity
                ' throws.
                row.Item("ID") = StockData(0)
                row.Item("name") = StockData(1)
                row.Item("category") = StockData(2)
                row.Item("quantity") = StockData(3)
                row.Item("unit price") = StockData(4)
                row.Item("Reorder Level") = StockData(5)
                row.Item("Max Level") = StockData(6)
                table.Rows.Add(row)
            End If
        Loop Until Str Is Nothing

        objReader.Close()
        ' Mono's grid turns its empty new row into AddNew on a search's filter that shows no rows,
        ' which the filter drops again until the stack overflows; the grid gets no new row.
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.DataSource = table
    End Sub

    Private Sub cmdLoad_Click(sender As Object, e As EventArgs) Handles cmdLoad.Click
        ' loading CSV data into the datagrid, finds the data we want to put in the grid

        Dim filename As String
        filename = "StockData.csv"
        Dim objReader = New StreamReader(filename)
        ' create datatable to hold the stock data from the csv file
        Dim table As DataTable
        ' This local table shadows the field, so the rows it shows are not the ones the searches
        ' filter.
        table = New DataTable("table")

        '   current numbers correspond to the orders in which the data is filed.
        table.Columns.Add("Id", Type.GetType("System.Int32"))
        table.Columns.Add("Name", Type.GetType("System.String"))
        table.Columns.Add("Category", Type.GetType("System.String"))
        table.Columns.Add("Quantity", Type.GetType("System.Int32"))
        table.Columns.Add("Unit Price", Type.GetType("System.Decimal"))
        table.Columns.Add("Reorder level", Type.GetType("System.Int32"))
        table.Columns.Add("Max Level", Type.GetType("System.Int32"))

        'loop through data
        Dim Str As String = ""
        Do
            Str = objReader.ReadLine

            If Not Str Is Nothing Then
                Dim row As DataRow
                Dim StockData As String() = Str.Split(",")
                row = table.NewRow()
                row.Item("ID") = StockData(0)
                row.Item("name") = StockData(1)
                row.Item("category") = StockData(2)
                row.Item("quantity") = StockData(3)
                row.Item("unit price") = StockData(4)
                row.Item("Reorder Level") = StockData(5)
                row.Item("Max Level") = StockData(6)
                table.Rows.Add(row)
            End If
        Loop Until Str Is Nothing

        objReader.Close()
        DataGridView1.DataSource = table
    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        HomeForm.Show()
        Me.Close()
    End Sub

    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        ' A click on a grid that shows no rows, such as after a search that finds nothing, has no
        ' current row.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Each click builds a new form instance, so edits never reuse an earlier dialog.
        Dim updatePForm As New NewProductForm()
        updatePForm.txtPID.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString()
        updatePForm.txtName2.Text = DataGridView1.CurrentRow.Cells(1).Value.ToString()
        updatePForm.txtCategory2.Text = DataGridView1.CurrentRow.Cells(2).Value.ToString()
        updatePForm.txtQuantity2.Text = DataGridView1.CurrentRow.Cells(3).Value.ToString()
        updatePForm.txtUP2.Text = DataGridView1.CurrentRow.Cells(4).Value.ToString()
        updatePForm.txtReordLev2.Text = DataGridView1.CurrentRow.Cells(5).Value.ToString()
        updatePForm.txtMaxLev2.Text = DataGridView1.CurrentRow.Cells(6).Value.ToString()
        ' This screen closes before the dialog opens.
        Me.Close()
        updatePForm.ShowDialog()
    End Sub

    Private Sub cmdSearchName_Click(sender As Object, e As EventArgs) Handles cmdSearchName.Click
        Dim bindSource As New BindingSource
        bindSource.DataSource = table
        ' Doubling each single quote keeps typed text inside the filter's string literal. The
        ' trailing % matches names starting with the text, so "Bo" matches "Bolt" and "Box",
        ' case-insensitively by default.
        bindSource.Filter = "Name like '" & TextBox2.Text.Replace("'", "''") & "%'"
        DataGridView1.DataSource = bindSource
    End Sub

    Private Sub cmdSearchID_Click_1(sender As Object, e As EventArgs) Handles cmdSearchID.Click
        Dim bindSource As New BindingSource
        Dim varID As Integer
        ' Val reads only a leading number, so "12a" gives 12 and "abc" gives 0, and assigning its
        ' Double to an Integer rounds "12.6" to 13.
        varID = Val(TextBox3.Text)
        bindSource.DataSource = table
        ' The filter resolves "ID" to the Id column, and an unmatched number leaves the grid
        ' empty.
        bindSource.Filter = "ID =" & varID
        DataGridView1.DataSource = bindSource

    End Sub


End Class

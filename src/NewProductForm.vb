Public Class NewProductForm
    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        txtID = txtPID.Text
        txtname = txtName2.Text
        txtcategory = txtCategory2.Text
        txtup = txtUP2.Text
        txtreorderlev = txtReordLev2.Text
        txtmaxlev = txtMaxLev2.Text
        txtquantity = txtQuantity2.Text
        'Store data from text boxes
        If CommaRefused() Then Exit Sub

        Dim filename As String = "StockData.csv"
        ' Throws FileNotFoundException if StockData.csv does not exist; True makes the reader
        ' detect the encoding from a byte order mark.
        Dim inFile As New IO.StreamReader(filename, True)
        Dim outFile As IO.StreamWriter
        Dim line1, line2 As String
        'define files, strings and arrays

        Dim tempFile As String = "Temp.csv"
        outFile = New IO.StreamWriter(tempFile)
        ' The field order ID, name, category, quantity, unit price, reorder level, max level must
        ' match the indices that Button1_Click writes back.
        Dim NewData(12) As String
        NewData(0) = txtID
        NewData(1) = ","
        NewData(2) = txtname
        NewData(3) = ","
        NewData(4) = txtcategory
        NewData(5) = ","
        NewData(6) = txtquantity
        NewData(7) = ","
        NewData(8) = txtup
        NewData(9) = ","
        NewData(10) = txtreorderlev
        NewData(11) = ","
        NewData(12) = txtmaxlev
        'Define Temp file and data array

        line2 = String.Concat(NewData)
        'Join array to a string

        While inFile.Peek <> -1 'Do while there are more records
            line1 = inFile.ReadLine()
            outFile.WriteLine(line1)
        End While

        ' The new record goes after all existing lines, and no line is checked for the same ID, so
        ' reusing an ID leaves two lines with it.
        outFile.WriteLine(line2)
        'Write record to csv file

        outFile.Close()
        ' Both files must be closed before the delete and copy, which fail while a handle is still
        ' open.
        inFile.Close()
        'Close files

        IO.File.Delete("StockData.csv")
        ' Temp.csv and temp.csv name the same file on Windows' case-insensitive file system; the
        ' temp file is left behind and is overwritten on the next run.
        IO.File.Copy("temp.csv", "StockData.csv")
        'Delete StockData and replace it with Temp

        MsgBox("Item added to file")
    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        HomeForm.Show()
        Me.Close()
    End Sub

    Private Sub cmdClear_Click(sender As Object, e As EventArgs) Handles cmdClear.Click
        txtPID.Text = ""
        txtName2.Text = ""
        txtCategory2.Text = ""
        txtUP2.Text = ""
        txtReordLev2.Text = ""
        txtMaxLev2.Text = ""
        txtQuantity2.Text = ""
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        txtID = txtPID.Text
        txtname = txtName2.Text
        txtcategory = txtCategory2.Text
        txtup = txtUP2.Text
        txtreorderlev = txtReordLev2.Text
        txtmaxlev = txtMaxLev2.Text
        txtquantity = txtQuantity2.Text
        'Stores data in variables from the textboxes
        If CommaRefused() Then Exit Sub

        Dim filename As String = "StockData.csv"
        Dim inFile As New IO.StreamReader(filename, True)
        Dim outFile As IO.StreamWriter
        Dim record(8) As String
        Dim line As String
        Dim tempfile As String = "Temp.csv"
        outFile = New IO.StreamWriter(tempfile)
        'define files, strings and arrays

        While inFile.Peek <> -1
            line = inFile.ReadLine()
            record = line.Split(",")
            ' Every line whose first field equals the ID is rewritten; Split gives one element per
            ' field, so a matching line with fewer than seven fields throws at record(6).
            If record(0) = txtPID.Text Then
                record(0) = txtPID.Text
                record(1) = txtName2.Text
                record(2) = txtCategory2.Text
                record(3) = txtQuantity2.Text
                record(4) = txtUP2.Text
                record(5) = txtReordLev2.Text
                record(6) = txtMaxLev2.Text
                ' Join also keeps any fields past the seventh.
                line = Join(record, ",")
                outFile.WriteLine(line)
            Else
                outFile.WriteLine(line)
            End If
        End While
        'Loop through the csv if the pid of the item is the same as the one searched, change data

        inFile.Close()
        outFile.Close()
        'Close files

        If Not IO.File.Exists("PurchaseOrder.csv") Then IO.File.Create("PurchaseOrder.csv").Close()
        'Create the purchase order file where there is none; the orders it holds stay

        IO.File.Delete("StockData.csv")
        IO.File.Copy("temp.csv", "StockData.csv")
        'Delete StockData and replace it with Temp

        MsgBox("Item updated from file")
    End Sub

    Private Sub cmdDelete_Click(sender As Object, e As EventArgs) Handles cmdDelete.Click
        Dim filename As String = "StockData.csv"
        Dim inFile As New IO.StreamReader(filename)
        Dim record(8) As String
        Dim tempfilename, line As String
        tempfilename = "temp.csv"
        Dim outFile As New IO.StreamWriter(tempfilename)
        'define files, strings and arrays


        While inFile.Peek <> -1 'Do while there are more records
            line = inFile.ReadLine()
            record = line.Split(",")
            ' Every line with this ID is dropped; an ID with no match leaves the file's lines
            ' unchanged.
            If record(0) <> txtPID.Text Then
                outFile.WriteLine(line)
            End If
        End While
        'Loop through csv and write to temp file if the pid of the item is not the same as the one entered

        outFile.Close()
        inFile.Close()
        'Close files

        IO.File.Delete("StockData.csv")
        IO.File.Copy("temp.csv", "StockData.csv")
        'Delete StockData and replace it with Temp
        MsgBox("Item removed from file")
    End Sub

    ' Fields are separated by commas in StockData.csv, so a field may not hold one; True when one does.
    Private Function CommaRefused() As Boolean
        If String.Concat(txtID, txtname, txtcategory, txtup, txtreorderlev, txtmaxlev, txtquantity).Contains(",") Then
            MsgBox("Error, a field may not contain a comma")
            Return True
        End If
        Return False
    End Function
End Class

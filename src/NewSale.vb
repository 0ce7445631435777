Imports System.IO
Public Class NewSale
    Dim units As Integer
    ''' <summary>
    ''' Running total of accepted lines; only Add changes it, so it keeps growing for as long as
    ''' this form stays open.
    ''' </summary>
    Dim totalprice As Decimal = 0
    Dim unitPrice As Decimal
    Dim linePrice As Decimal
    ''' <summary>
    ''' Looks up a stock row by Product ID, ignoring case, and fills the detail boxes. The columns
    ''' are ID, name, category, quantity in stock (index 3) and unit price (index 4).
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim strfile As String
        strfile = "StockData.csv"
        Dim sr As New StreamReader(strfile)
        Dim line As String
        Dim item(12) As String
        Dim search As String

        search = txtID.Text

        Do While sr.Peek <> -1
            line = sr.ReadLine
            item = line.Split(",")
            ' Scanning goes on past a match, so if IDs repeat, the last matching row's values stay
            ' in the boxes.
            If UCase(item(0)) = UCase(search) Then
                txtID2.Text = item(0)
                txtName2.Text = item(1)
                txtCategory.Text = item(2)
                txtUP.Text = item(4)
            End If
        Loop

        sr.Close()

    End Sub

    ''' <summary>
    ''' Sells txtUnits of the looked-up product. It rewrites the stock file through temp.csv with
    ''' the quantity reduced, then rewrites sales.csv through salestemp.csv with the new sale
    ''' appended.
    ''' </summary>
    Private Sub cmdAdd_Click(sender As Object, e As EventArgs) Handles cmdAdd.Click
        units = Val(txtUnits.Text)
        unitPrice = Val(txtUP.Text)
        ' For example, 3 units at 2.50 give a linePrice of 7.5.
        linePrice = units * unitPrice
        Dim refused As Boolean = True

        Dim strfile As String
        strfile = "StockData.csv"

        Dim sr As New StreamReader(strfile)
        Dim line As String
        Dim item(12) As String
        Dim search As String

        Dim strfile2 As String
        strfile2 = "temp.csv"
        Dim sw1 As New StreamWriter(strfile2)


        ' The stock row is found by the Product ID box (txtID2), which either search fills.
        search = txtID2.Text
        Do While sr.Peek <> -1
            line = sr.ReadLine
            item = line.Split(",")
            ' Every other row is copied unchanged, so temp.csv holds the whole stock list.
            If UCase(item(0)) <> UCase(search) Then
                sw1.WriteLine(line)
            Else

                ' Asking for more than the stock on hand keeps the row as it is; for example,
                ' stock 5 and units 7 is refused.
                If units > CDbl(item(3)) Then
                    sw1.WriteLine(line)
                    MsgBox("Error")
                    refused = True
                Else
                    Dim sub1 As Integer
                    ' For example, stock 10 and units 3 writes 7 back into column 3, and the row
                    ' is rejoined with commas.
                    sub1 = CDbl(item(3)) - units
                    item(3) = sub1
                    Dim newline As String
                    newline = Join(item, ",")
                    sw1.WriteLine(newline)
                    refused = False
                    ListBox1.Items.Add(txtID2.Text & " " & txtName2.Text & " " & linePrice)

                End If

            End If
        Loop
        sr.Close()
        sw1.Close()
        ' totalprice carries across every Add on this form; a sale that is refused or matches no
        ' stock row is neither added nor written to sales.csv.
        If Not refused Then totalprice += linePrice
        txtTP.Text = totalprice
        ' The reader and writer are closed above, before the stock file is replaced by its temp
        ' copy.
        File.Delete("StockData.csv")
        File.Copy("temp.csv", "StockData.csv")

        '''' Sales data file
        Dim sr2 As New StreamReader("sales.csv")
        Dim line2 As String
        Dim sale As String

        Dim sw2 As New StreamWriter("salestemp.csv")

        ' The sale row is ID, name, units, line total and a timestamp. The total is worked out
        ' again from txtUP, so it matches linePrice.
        sale = txtID2.Text & "," & txtName2.Text & "," & units & "," & Val(txtUP.Text) * units & "," & DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss")

        Do While sr2.Peek <> -1
            line2 = sr2.ReadLine

            ' A blank line is not copied back.
            If line2 = "" Then
                Continue Do
            End If

            sw2.WriteLine(line2)
        Loop

        ' An accepted sale becomes the last line, after the copied lines with blanks dropped.
        If Not refused Then sw2.WriteLine(sale)

        sr2.Close()
        sw2.Close()
        File.Delete("sales.csv")
        File.Copy("salestemp.csv", "sales.csv")

        ' Clearing the boxes means each further Add needs a fresh search.
        txtID2.Text = ""
        txtName2.Text = ""
        txtCategory.Text = ""
        txtUP.Text = ""

    End Sub

    ''' <summary>
    ''' Lists the cash taken and the change, then the time and date, under the sale lines in the
    ''' list box.
    ''' </summary>
    Private Sub cmdSell_Click(sender As Object, e As EventArgs) Handles cmdSell.Click

        Dim change, cash As Decimal
        change = Val(txtChange.Text)
        cash = Val(txtCash.Text)

        ListBox1.Items.Add("Cash:" & cash)
        ListBox1.Items.Add("Change:" & change)
        ListBox1.Items.Add(TimeOfDay)
        ListBox1.Items.Add(Today)

    End Sub

    ''' <summary>
    ''' Change is cash minus the running total shown in txtTP; for example, cash 20 and total 7.5
    ''' give 12.5.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim change, cash, total As Decimal


        cash = Val(txtCash.Text)
        total = Val(txtTP.Text)

        change = cash - total

        txtChange.Text = change


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
        HomeForm.Show()
    End Sub

    ''' <summary>
    ''' Same lookup as Button1, but it matches column 1, the product name, ignoring case.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim strfile As String
        strfile = "StockData.csv"
        Dim sr As New StreamReader(strfile)
        Dim line As String
        Dim item(12) As String
        Dim search As String

        search = txtName.Text

        Do While sr.Peek <> -1
            line = sr.ReadLine
            item = line.Split(",")
            If UCase(item(1)) = UCase(search) Then
                txtID2.Text = item(0)
                txtName2.Text = item(1)
                txtCategory.Text = item(2)
                txtUP.Text = item(4)
            End If
        Loop

        sr.Close()
    End Sub
End Class

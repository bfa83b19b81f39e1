''' <summary>
''' Builds a sales bill in an in-memory DataTable, checks each line against batch stock in the
''' database, and saves the bill in one transaction as detail rows, stock decrements and an account
''' update. Pressing Enter in the item code box looks up the item and fills the batch list. Pressing
''' Enter on a batch then loads its rate, tax, expiry and remaining stock, and editing the quantity
''' or discount recomputes the line amounts before Add appends the line. The bill number comes from
''' getBillNumber, which creates the header and account rows up front, so saving only adds to them.
''' Printing walks the same table through PrintPage, with j, pageNo and the three totals carried
''' between pages and reset in BeginPrint.
''' </summary>
Public Class FrmSalesEntry
    ''' <summary>
    ''' Holds the lines of the bill being entered. Its columns are created at load without a data
    ''' type, so every value is stored as a String and later read back through Val.
    ''' </summary>
    Friend WithEvents t As New System.Data.DataTable
    Private rowCount As Integer
    Private j As Integer                'global vars used for printing
    Private pageNo As Integer
    ''' <summary>
    ''' These running totals are filled while PrintPage draws rows and are shown in the footer of
    ''' the last page; clear and BeginPrint reset them to zero.
    ''' </summary>
    Private taxtot As Single
    Private nvtot As Single
    Private gtot As Single
    Private TxtScode As String = "NB"
    Private TxtSName As String = "NB"

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DtpBDate.Value = Today
        TxtIName.Text = ""
        ' The shared connection string is built only while it is still empty, pointing at the
        ' database file in the application folder through the Jet OLE DB provider.
        If str = "" Then str = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\mobdb.mdb;Persist Security Info=False;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Dim i As Integer
        ' Column order matters: BtnAddClick fills each row by position 0 to 15, while save and
        ' print read the same columns back by these names.
        Dim col() As String = New String() {"slno", "icode", "iname", "trate", "irate", "qty", "GValue", "CDisc", "NValue", "TaxAmt", "total", "gift", "batch", "mrp", "edate", "cname"}
        Dim dc(col.Length) As DataColumn
        For i = 0 To col.Length - 1
            dc(i) = New DataColumn()
            dc(i).ColumnName = col(i)
            t.Columns.Add(dc(i))
        Next

        'creating a dataset object & setting it as datagrids datasource
        Dim ds As New DataSet
        ds.Tables.Add(t)
        ds.Tables(0).TableName = "purch"        'the grid style is already set with table name 
        dg.DataSource = ds  'setting dataset as datasource to datagrid, 
        dg.DataMember = "purch"         'setting datamember as the table
        ' Calling getBillNumber here already writes the day's bill rows if none exist, so just
        ' opening the form can insert into sales_mas and sales_acc.
        TxtBillNo.Text = getBillNumber()
    End Sub


    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sup As New FrmSupplier
        sup.Owner = Me
        sup.Show()
    End Sub

    Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim prd As New frmProducts
        prd.Owner = Me
        prd.Show()
    End Sub

    Private Sub BtnAddClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        ' The checks run in order and stop at the first failure, selecting and focusing that
        ' field; a row is built only when every check passes.
        If Not IsNumeric(TxtQty.Text) Then
            MsgBox("Item quantity not numeric or empty.", MsgBoxStyle.Exclamation, "Save")
            TxtQty.SelectAll()
            TxtQty.Focus()

        ElseIf Not IsNumeric(TxtDisc.Text) Then
            MsgBox("Item quantity not numeric or empty.", MsgBoxStyle.Exclamation, "Save")
            TxtDisc.SelectAll()
            TxtDisc.Focus()

        ElseIf Not IsNumeric(TxtFree.Text) Then
            MsgBox("Free/Discount not numeric or empty.", MsgBoxStyle.Exclamation, "Save")
            TxtFree.SelectAll()
            TxtFree.Focus()
        ElseIf Not IsNumeric(TxtSRate.Text) Then
            MsgBox("Selling rate not numeric or empty.", MsgBoxStyle.Exclamation, "Save")
            TxtSRate.SelectAll()
            TxtSRate.Focus()

        ElseIf Trim(CmbBatch.Text) = "" Then
            MsgBox("Batch is empty .", MsgBoxStyle.Exclamation, "Save")
            CmbBatch.Focus()

        Else
            Dim r As DataRow = t.NewRow
            ' The serial number is the row count plus one, so lines are numbered 1, 2, 3 in entry
            ' order; clear empties the table, so numbering restarts at 1 for each bill.
            r(0) = t.Rows.Count + 1
            r(1) = TxtICode.Text
            r(2) = TxtIName.Text
            r(3) = Val(TxtTaxP.Text)
            r(4) = Val(TxtSRate.Text)
            r(5) = Val(TxtQty.Text)
            ' Gross, net, tax and total are copied as text from the boxes that TxtQty_TextChanged
            ' last computed, not recalculated here.
            r(6) = TxtGross.Text
            r(7) = Val(TxtDisc.Text)
            r(8) = TxtNet.Text
            r(9) = TxtTaxAmt.Text
            r(10) = TxtTotAmt.Text
            r(11) = Val(TxtFree.Text)
            r(12) = CmbBatch.Text
            ' mrp receives the selling rate, the same value as irate, so a rate edited in TxtSRate
            ' is what gets saved and printed as the unit price.
            r(13) = Val(TxtSRate.Text)
            r(14) = TxtEDate.Text
            r(15) = TxtCName.Text

            t.Rows.Add(r)       'adding a row to table
            ' The grand total grows by each added line's total, e.g. 294 then 150 gives 444; this
            ' text change also fires TxtPaid_TextChanged, which refreshes the balance.
            TxtGTot.Text = Val(TxtGTot.Text) + Val(TxtTotAmt.Text)
            ' Clearing TxtICode triggers TxtICode_TextChanged, which also blanks the name and tax
            ' rate and disables Add until the next lookup; TxtDisc and TxtFree keep their values.
            TxtICode.Text = ""
            TxtQty.Text = ""
            TxtGross.Text = ""
            TxtNet.Text = ""
            TxtTotAmt.Text = ""
            TxtTaxAmt.Text = ""
            CmbBatch.Items.Clear()
            TxtEDate.Text = ""
            TxtStock.Text = ""
            TxtLocn.Text = ""
            TxtSRate.Text = ""
        End If
    End Sub


    Private Sub TxtKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtICode.KeyDown
        If e.KeyCode = Keys.F1 Then
            If sender Is TxtICode Then
                Dim f As New FrmSearch
                f.Text = "Search Product"
                f.c1 = "icode"
                f.c2 = "iname"
                f.i1 = "Item Code"
                f.i2 = "Item Name"
                f.sql = ",imodel as Item_Model from item_mas"
                f.Owner = Me
                f.ShowDialog()
                ' Writing the chosen code into TxtICode clears the dependent fields through
                ' TxtICode_TextChanged, so Enter must still be pressed to load the item.
                TxtICode.Text = f.data1
                TxtICode.Focus()
            End If
        End If
    End Sub
    Private Sub EnterKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtICode.KeyPress, CmbBatch.KeyPress
        ' Looking up the item and loading the batch each happen only on Enter.
        If Asc(e.KeyChar) = Keys.Enter Then
            If sender Is TxtICode Then
                ' Quotes in the typed code are doubled by SqlText before the code is placed inside
                ' the SQL literal.
                Dim r As OleDb.OleDbDataReader = exeSelect("select * From item_mas where icode='" & SqlText(TxtICode.Text) & "'")
                If r.Read Then
                    TxtIName.Text = r("iname")
                    TxtTaxP.Text = r("taxp")
                    TxtSRate.Text = r("mrp")
                    TxtLocn.Text = r("locn")
                    TxtFree.Text = "0"
                    ' Only batches with positive current stock are listed, in ascending batch
                    ' order.
                    r = exeSelect("select ibatch From item_stock where icode='" & SqlText(TxtICode.Text) & "' and cstock>0 order by ibatch")
                    CmbBatch.Enabled = False        'add all the item batches in ascending order and select the first batch
                    CmbBatch.Items.Clear()
                    While r.Read
                        CmbBatch.Items.Add(r.Item(0).ToString())
                        CmbBatch.Enabled = True
                    End While
                    ' CmbBatch.Enabled doubles as a found flag: it is set True only inside the
                    ' loop, so it stays False when the query returns no rows.
                    If CmbBatch.Enabled = True Then
                        CmbBatch.SelectedIndex = 0
                        CmbBatch.Focus()
                    Else
                        MsgBox("No stock details found or zero stock", MsgBoxStyle.Exclamation, "Find")
                        TxtICode.Focus()
                    End If
                Else
                    MsgBox("Iem not found", MsgBoxStyle.Exclamation, "Find ")
                    TxtICode.Focus()
                    CmbBatch.Enabled = False
                End If

            ElseIf (sender Is CmbBatch) Then
                ' Re-reads the chosen batch with the same cstock>0 filter; the batch's rate and
                ' tax replace the values loaded from the item master.
                Dim r As OleDb.OleDbDataReader = exeSelect("select * From item_stock where icode='" & SqlText(TxtICode.Text) & "' and ibatch='" & SqlText(CmbBatch.Text) & "' and cstock>0")
                If r.Read Then      'setiing item details on the textboxes
                    TxtSRate.Text = r("mrp")
                    TxtTaxP.Text = r("taxp")
                    TxtEDate.Text = Format(r("edate"), "dd-MMM-yyyy")
                    TxtStock.Text = r("cstock")
                    ' What this bill already takes of the batch is not there for another line.
                    For Each l As DataRow In t.Rows
                        ' Example: a batch with cstock 10 that already appears in two bill lines
                        ' of 3 and 1 shows 6 as available. Code and batch are compared without
                        ' regard to case.
                        If UCase(l("icode")) = UCase(TxtICode.Text) And UCase(l("batch")) = UCase(CmbBatch.Text) Then TxtStock.Text = Val(TxtStock.Text) - Val(l("qty"))
                    Next
                    TxtDisc.Text = "0"
                    BtnAdd.Enabled = True
                    TxtQty.Focus()          ' focus is set to the qty textbox, leaving stock textbox
                Else
                    MsgBox("Stock details not found or zero stock...", MsgBoxStyle.Exclamation, "Find ")
                    CmbBatch.Focus()
                    BtnAdd.Enabled = False
                End If
            End If
        End If
    End Sub
    Private Sub TxtQty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtQty.TextChanged, TxtDisc.TextChanged
        ' Runs on every keystroke in quantity or discount. TxtStock holds what is left after
        ' earlier lines of this bill, so the quantity is capped at that; an empty stock box reads
        ' as 0, so any positive quantity is refused before a batch is loaded.
        If Val(TxtQty.Text) > Val(TxtStock.Text) Then
            MsgBox("Stock Less...!", MsgBoxStyle.Information, "Sorry")
            TxtQty.Focus()
            BtnAdd.Enabled = False
            Exit Sub
        Else
            ' Example: rate 100, quantity 3 and discount 20 give gross 300 and net 280; at 5
            ' percent tax that adds 14, for a total of 294. The discount is an amount, not a
            ' percent.
            TxtGross.Text = Val(TxtSRate.Text) * Val(TxtQty.Text)       'performing calculations
            TxtNet.Text = Val(TxtGross.Text) - Val(TxtDisc.Text)
            TxtTaxAmt.Text = Val(TxtNet.Text) * Val(TxtTaxP.Text) / 100
            TxtTotAmt.Text = Val(TxtNet.Text) + Val(TxtTaxAmt.Text)
            BtnAdd.Enabled = True

        End If
    End Sub
    Private Sub TxtDisc_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        TxtNet.Text = Val(TxtGross.Text) - Val(TxtDisc.Text)
        TxtTaxAmt.Text = Val(TxtNet.Text) * Val(TxtTaxP.Text) / 100
        TxtTotAmt.Text = Val(TxtNet.Text) + Val(TxtTaxAmt.Text)
    End Sub

    Private Sub TxtICode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtICode.TextChanged
        TxtIName.Text = ""
        TxtTaxP.Text = ""
        CmbBatch.Items.Clear()
        BtnAdd.Enabled = False
    End Sub

    Private Sub TxtPaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPaid.TextChanged, TxtGTot.TextChanged
        ' Balance is the grand total minus the amount paid, e.g. a total of 294 with 300 paid
        ' shows -6; it updates when either box changes.
        TxtBal.Text = Val(TxtGTot.Text) - Val(TxtPaid.Text)
    End Sub

    Private Sub MenuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        ' TrialCheck is called with the current month and year before every save attempt.
        TrialCheck(Today.Month, Today.Year)
        spSaveBill()
    End Sub

    Sub spSaveBill()
        Dim str As String
        ' Validation stops at the first missing piece: a bill number, a numeric paid amount, or at
        ' least one line in the bill.
        If Trim(TxtBillNo.Text) = "" Then
            MessageBox.Show("Enter the purchase bill no", "Save Purchase", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtBillNo.Focus()
            Exit Sub
        ElseIf Not IsNumeric(TxtPaid.Text) Then
            MessageBox.Show("Enter the amount paid.", "Save Purchase", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtPaid.Focus()
            Exit Sub
        ElseIf t.Rows.Count <= 0 Then
            MessageBox.Show("No Item in the purchase bill.", "Save Purchase", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtICode.Focus()
            Exit Sub
        End If

        If MessageBox.Show("Do you want to save ?", "Save Purchase", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            'inserting in sales table
            str = ""
            Try
                ' All detail inserts, stock decrements and the account update share one
                ' transaction, committed only after the last statement; an OleDbException from any
                ' of them reaches undoTrans.
                beginTrans()
                Dim i As Integer
                For i = 0 To t.Rows.Count - 1
                    Dim r As DataRow = t.Rows(i)
                    ' Values are placed in the column order of sales_det; text fields pass through
                    ' SqlText, and numeric ones are concatenated as the stored strings.
                    str = "insert into sales_det values('" & Trim(TxtBillNo.Text) & "','" & r("slno") & "','" & SqlText(r("icode")) _
                    & "','" & SqlText(r("batch")) & "','" & SqlText(r("iname")) & "'," & r("mrp") & "," & r("trate") _
                    & "," & r("qty") & "," & r("cdisc") & "," & r("NValue") & "," & r("taxamt") & "," & r("total") & "," & r("gift") & ",'" & SqlText(r("edate")) & "','" & SqlText(r("cname")) & "')"
                    exeUpdate(str)
                    'updating in stock table
                    str = "update item_stock set cstock=cstock-" & Val(r("qty")) _
                    & " where icode='" & SqlText(r("icode")) & "' and ibatch='" & SqlText(r("batch")) & "'"
                    exeUpdate(str)
                Next


                ' Adds this bill's paid amount and grand total to the 'Bill Amount' row that
                ' getBillNumber created, so several saves on the same date accumulate into one
                ' account row.
                str = "update sales_acc set pamt=pamt+" & Val(TxtPaid.Text) & ",tamt=tamt+" & Val(TxtGTot.Text) & " where billno=" & Trim(TxtBillNo.Text) _
                & " and adesc='Bill Amount'"
                exeUpdate(str)
                commitTrans()
                ' Printing happens after the commit and before clear empties t, so the preview's
                ' BeginPrint and PrintPage still see every line.
                If ChkPrint.Checked Then  '.......................printing check
                    PPv.Document = PDoc
                    PPv.Text = "Sales Bill"
                    PPv.ShowDialog()
                End If
                clear()             'function clear the controls 
            Catch ex As OleDb.OleDbException
                ' That specific OleDb error code is reported as an existing bill number; any other
                ' error shows the code, the last SQL statement held in str, and the message.
                If ex.ErrorCode = -2147467259 Then
                    MsgBox("Already existing bill no.", MsgBoxStyle.Exclamation, "Save")
                    TxtICode.Focus()
                Else
                    MsgBox(ex.ErrorCode & ":" & vbCrLf & str & vbCrLf & ex.Message)
                End If
                undoTrans()
            End Try
        End If
    End Sub

    Private Sub TxtBatch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TxtSRate.Text = ""
        BtnAdd.Enabled = False
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Dispose()
    End Sub

    Sub clear()
        TxtICode.Text = ""
        TxtQty.Text = ""
        TxtGross.Text = ""
        TxtNet.Text = ""
        TxtTotAmt.Text = ""
        TxtTaxAmt.Text = ""
        CmbBatch.Items.Clear()
        TxtEDate.Text = ""
        TxtStock.Text = ""
        TxtLocn.Text = ""
        TxtSRate.Text = ""
        ' Removing all rows empties the bill, but TxtBillNo is left as it is, so the next bill on
        ' the same date reuses the same number and its slno values restart at 1.
        t.Rows.Clear()
        TxtGTot.Text = "0"
        TxtPaid.Text = "0"
        taxtot = 0
        nvtot = 0
        gtot = 0
        TxtICode.Focus()
    End Sub

    Private Sub PDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PDoc.PrintPage
        ' rowCount here is a local that hides the field, so it starts at 0 on every page and
        ' counts only the rows drawn on this page.
        Dim pen As Pen, str As String, rowCount As Integer, font As Font
        Dim g As Graphics = e.Graphics
        pen = New Pen(Color.Black)
        Dim limit As Integer = e.PageBounds.Width / 2 - 100
        Dim llimit As Integer = 50
        Dim plimit As Integer = e.PageBounds.Width

        ' pageNo is 1 on the first call because BeginPrint resets it before each pass.
        If pageNo = 1 Then     'this part is printed for the first page only.......................................................
            'printing the header content- small sales center name & address labels.
            font = New System.Drawing.Font("Arial", 14, FontStyle.Bold)
            g.DrawString("Sample Phone Store", font, pen.Brush, 40, llimit)
            font = New System.Drawing.Font("Times New Roman", 12, FontStyle.Regular)
            g.DrawString("Main Road, Sample Town-000000", font, pen.Brush, 40, llimit + 20)
            g.DrawString("Ph:5550100200", font, pen.Brush, 40, llimit + 40)
            g.DrawString("TIN NO:1234567890", font, pen.Brush, plimit - 300, llimit + 40)
            g.DrawString("Kerala Value Added Tax Rules 2005", font, pen.Brush, 40, llimit + 60)

            font = New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold)
            ' On the first page the header pushes the position from 50 through 200, 250, 275 and
            ' 325, and the 50 added below puts the grid's top line at 375; later pages start the
            ' grid at 100.
            llimit += 150
            g.DrawString("TRIAL VERSION - CASH/CREDIT", font, pen.Brush, (e.PageBounds.Width / 2) - 150, llimit)
            g.DrawLine(pen, e.PageBounds.Width \ 2 - 150, llimit + 20, e.PageBounds.Width \ 2 + 100, llimit + 20)

            llimit += 50
            font = New System.Drawing.Font("Times New Roman", 12, FontStyle.Regular)
            g.DrawString("Bill No :" & TxtBillNo.Text, font, pen.Brush, 40, llimit)
            g.DrawString("Bill Date :" & DtpBDate.Text, font, pen.Brush, plimit - 300, llimit)

            llimit += 25
            g.DrawString("Customer Name :", font, pen.Brush, 40, llimit)
            g.DrawString("Address   : ,Phone :", font, pen.Brush, 40, llimit + 25)
            g.DrawString("TIN No :", font, pen.Brush, 40, llimit + 50)
            llimit += 50
        Else
            font = New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            g.DrawString("...Continued From :" & (pageNo - 1), font, pen.Brush, 50, llimit) 'printing continued in the new page etc..
        End If
        ' Column positions below are offsets from zero, since limit is reset here.
        limit = 0
        llimit += 50

        'painting the grid
        g.DrawLine(pen, limit + 40, llimit, plimit - 20, llimit)
        llimit += 5
        font = New System.Drawing.Font("Arial", 8, FontStyle.Bold)                                                              'headers
        g.DrawString("SlNo", font, pen.Brush, limit + 40, llimit)
        g.DrawString("Item", font, pen.Brush, limit + 80, llimit)
        g.DrawString("Tax", font, pen.Brush, limit + 240, llimit)
        g.DrawString("Unit Price", font, pen.Brush, limit + 280, llimit)
        g.DrawString("Qty.", font, pen.Brush, limit + 345, llimit)
        g.DrawString("Gross Amt.", font, pen.Brush, limit + 380, llimit)
        g.DrawString("Cash Disc.", font, pen.Brush, limit + 450, llimit)
        g.DrawString("Net Value", font, pen.Brush, limit + 530, llimit)
        g.DrawString("Tax Amt ", font, pen.Brush, limit + 610, llimit)
        g.DrawString("Total ", font, pen.Brush, limit + 710, llimit)
        g.DrawString("Free/Gift ", font, pen.Brush, limit + 750, llimit)

        g.DrawLine(pen, limit + 40, llimit + 20, plimit - 20, llimit + 20)
        font = New System.Drawing.Font("Courier New", 8, FontStyle.Regular)
        llimit += 30
        ' Draws up to LINE rows per page and stops early once j passes the last table row; j is a
        ' field, so the next page resumes where this one stopped.
        Do While (rowCount < LINE)
            g.DrawLine(pen, 40, llimit - 35, 40, llimit + 20)
            g.DrawLine(pen, plimit - 20, llimit - 35, plimit - 20, llimit + 20)             'painting the grid
            g.DrawString(t.Rows(j).Item("slno").ToString, font, pen.Brush, limit + 40, llimit)               'printing each item row
            g.DrawString(t.Rows(j).Item("iname").ToString, font, pen.Brush, limit + 60, llimit)
            g.DrawString(t.Rows(j).Item("trate").ToString, font, pen.Brush, limit + 250, llimit)
            ' The format gives two decimals with grouping, e.g. 1234.5 becomes "1,234.50"; padding
            ' in the fixed-width font right-aligns the figures.
            str = Format(Val(t.Rows(j).Item("mrp")), "#,###0.00")
            str = str.PadLeft(14)
            g.DrawString(str, font, pen.Brush, limit + 230, llimit)
            str = t.Rows(j).Item("qty").ToString.PadLeft(6, " ")
            g.DrawString(str, font, pen.Brush, limit + 320, llimit)
            str = (Format(Val(t.Rows(j).Item("GValue").ToString), "#,###0.00")).PadLeft(12, " ")
            g.DrawString(str, font, pen.Brush, 360, llimit)
            str = (Format(Val(t.Rows(j).Item("CDisc").ToString), "#,###0.00")).PadLeft(12, " ")
            g.DrawString(str, font, pen.Brush, 415, llimit)

            ' The totals build up across every page, so the footer on the last page covers the
            ' whole bill.
            nvtot += Val(t.Rows(j).Item("NValue").ToString)
            str = (Format(Val(t.Rows(j).Item("NValue").ToString), "#,###0.00")).PadLeft(12, " ")
            g.DrawString(str, font, pen.Brush, 500, llimit)

            taxtot += Val(t.Rows(j).Item("TaxAmt").ToString)
            str = (Format(Val(t.Rows(j).Item("TaxAmt").ToString), "#,###0.00")).PadLeft(8, " ")
            g.DrawString(str, font, pen.Brush, 605, llimit)

            gtot += Val(t.Rows(j).Item("total").ToString)
            str = (Format(Val(t.Rows(j).Item("total").ToString), "#,###0.00")).PadLeft(12, " ")
            g.DrawString(str, font, pen.Brush, 660, llimit)

            str = (Format(Val(t.Rows(j).Item("gift").ToString), "#,###0.00")).PadLeft(12, " ")
            g.DrawString(str, font, pen.Brush, 720, llimit)
            llimit += 20
            rowCount += 1
            j += 1
            If j >= t.Rows.Count Then Exit Do
        Loop
        'printing is over or a new page to be printed -- page header printed in the next pagination
        If j < t.Rows.Count Then
            g.DrawLine(pen, 40, llimit, 40, llimit + 20)
            g.DrawLine(pen, plimit - 20, llimit, plimit - 20, llimit + 20)
            g.DrawLine(pen, limit + 40, llimit, plimit - 20, llimit)
            g.DrawString("Page No :" & pageNo.ToString, font, pen.Brush, 80, llimit + 3)
            g.DrawString("Continued....", font, pen.Brush, plimit - 300, llimit + 3)
            e.HasMorePages = True
            pageNo += 1

        Else
            ' On the last page the grid's side lines continue through the unused rows up to LINE,
            ' so the ruled block keeps its height.
            For i As Integer = rowCount To LINE
                'painting the grid for the empty rows
                g.DrawLine(pen, 40, llimit - 15, 40, llimit + 20)
                g.DrawLine(pen, plimit - 20, llimit - 35, plimit - 20, llimit + 20)
                llimit += 20
            Next
            g.DrawLine(pen, 40, llimit, plimit - 20, llimit)
            g.DrawLine(pen, 40, llimit, 40, llimit + 50)
            g.DrawLine(pen, plimit - 20, llimit, plimit - 20, llimit + 50)
            font = New System.Drawing.Font("Courier New", 8, FontStyle.Bold)
            str = Format(nvtot, "#,###0.00").PadLeft(12, " ")
            g.DrawString("Total :" & str, font, pen.Brush, 452, llimit + 3)
            str = Format(taxtot, "#,###0.00").PadLeft(12, " ")
            g.DrawString(str, font, pen.Brush, 578, llimit + 3)
            str = Format(gtot, "#,###0.00").PadLeft(12, " ")
            g.DrawString(str, font, pen.Brush, 660, llimit + 3)
            g.DrawLine(pen, 40, llimit + 20, plimit - 20, llimit + 20)
            font = New System.Drawing.Font("Courier New", 8, FontStyle.Regular)
            ' AmountInWords receives the grand total accumulated over all printed rows.
            g.DrawString("Total in words : " & AmountInWords(gtot), font, pen.Brush, 40, llimit + 25)
            g.DrawLine(pen, 40, llimit + 50, plimit - 20, llimit + 50)

            llimit += 50
            g.DrawString("E & O E" & pageNo.ToString, font, pen.Brush, 40, llimit)
            e.HasMorePages = False
        End If
    End Sub

    Private Sub PDoc_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PDoc.BeginPrint
        ' Runs before the first page of each print or preview pass, so printing again starts from
        ' row 0, page 1 and zero totals.
        j = 0
        pageNo = 1
        nvtot = 0.0F
        taxtot = 0.0F
        gtot = 0.0F
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim f As New FrmSearch
        f.Text = "Search Product"
        f.c1 = "icode"
        f.c2 = "iname"
        f.i1 = "Item Code"
        f.i2 = "Item Name"
        f.sql = " from item_mas"
        f.Owner = Me
        f.ShowDialog()
        TxtICode.Text = f.data1
        TxtICode.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        clear()
    End Sub

    ''' <summary>
    ''' Keeps one sales_mas row per date for customer code 'NB' and reuses it. Otherwise the next
    ''' number is max + 1; with no sales yet max is DBNull and the number is 1.
    ''' </summary>
    Function getBillNumber() As Integer
        Dim bno As String
        Dim str As String
        Dim theDate As String = Format(DtpBDate.Value.Date, "dd-MMM-yyyy")
        ' Dates go between # signs as Jet date literals in dd-MMM-yyyy form; the customer code
        ' 'NB' restricts the lookup to this form's bills.
        bno = getValue("select billno from sales_mas where bdate=#" & theDate & "# and ccode='NB'")
        If bno = "" Then
            Dim billVal As Object = getValue("select max(billno) from sales_mas")
            If Not billVal Is DBNull.Value Then
                bno = Val(billVal) + 1
            Else
                bno = 1
            End If
            ' The header and account rows are written straight away through executeUpdate, outside
            ' the save transaction; the account row starts with zero paid and total amounts, which
            ' spSaveBill later adds to.
            str = "insert into sales_mas values(" & bno & ",#" & theDate & "#,'NB','NB/" & theDate & "')"
            executeUpdate(str)

            str = "insert into sales_acc values(" & bno & ",'" & Format(DtpBDate.Value.Date, "dd-MMM-yyyy") & "','NB',0,0,'Bill Amount','Nil','Nil','1-Jan-1900','Nil')"
            executeUpdate(str)


        End If
        ' bno is held as a String and converted to Integer on return.
        Return bno


    End Function

    Private Sub DtpBDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles DtpBDate.CloseUp
        ' Choosing a date from the drop-down reruns the lookup, which may create the bill rows for
        ' that date.
        TxtBillNo.Text = getBillNumber()
    End Sub

    Private Sub DtpBDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DtpBDate.ValueChanged

    End Sub

    'doubles single quotes so a value can sit inside a quoted SQL literal
    Private Function SqlText(ByVal value As Object) As String
        ' Convert.ToString turns Nothing or DBNull into an empty string, so null columns are
        ' inserted as empty literals.
        Return Replace(Convert.ToString(value), "'", "''")
    End Function
End Class

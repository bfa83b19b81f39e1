' Runs a sales-bill entry screen. The user picks a customer, then an item, then a batch, by
' pressing Enter in each field; each lookup fills the next fields and moves focus on. Each priced
' line is appended to the in-memory table t, which is bound to the grid, while running totals are
' kept in text boxes. Saving writes the new customer if needed, the bill header, the detail lines,
' stock decrements and an account entry inside one CLayer transaction, then optionally shows a
' report. The form-level fields j, pageNo and the three Single totals carry print state from one
' PrintPage call to the next, and BeginPrint resets them.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine


Public Class FrmSales
    ''' <summary>
    ''' Holds the bill lines. Load fixes the column order, and BtnAddClick and spFindBill write the
    ''' cells by index, so the columns must stay in the order of sField.
    ''' </summary>
    Friend WithEvents t As New DataTable
    ''' <summary>
    ''' j is the index of the next table row to print and survives from page to page; rowCount is
    ''' set only by spFindBill.
    ''' </summary>
    Dim rowCount, j As Integer
    Dim pageNo As Integer
    ''' <summary>
    ''' Print totals that grow row by row across every page, so the last page can show the sums for
    ''' the whole bill.
    ''' </summary>
    Dim taxtot, nvtot, gtot As Single

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal; for example
    ''' O'Neil becomes O''Neil. Convert.ToString turns Nothing into an empty string rather than
    ''' failing.
    ''' </summary>
    Private Function SqlStr(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DtpBDate.Value = Date.Today
        TxtIName.Text = ""

        ' The connection string is built only when CLayer.str is still empty, so a value already
        ' set elsewhere is kept.
        If CLayer.str = "" Then
            CLayer.str = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\mobdb.mdb;Persist Security Info=False;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        End If
        ' The array position of each name is the index used by r(0) to r(15) in BtnAddClick, for
        ' example 0 is slno, 5 is qty and 12 is batch; the save and print code read the same
        ' columns by name.
        Dim sField() As String = {"slno", "icode", "iname", "trate", "irate", "qty", "GValue", "CDisc", "NValue", "TaxAmt", "total", "gift", "batch", "mrp", "edate", "idesc"}
        Dim DCol(sField.Length) As DataColumn, i As Integer
        For i = 0 To sField.Length - 1
            DCol(i) = New DataColumn
            DCol(i).ColumnName = sField(i)
            t.Columns.Add(DCol(i))
        Next
        ' The table is wrapped in a DataSet and renamed purch so the grid can bind through
        ' DataMember.
        Dim ds As New DataSet
        ds.Tables.Add(t)
        ds.Tables(0).TableName = "purch"
        dg.DataSource = ds
        dg.DataMember = "purch"
        ' The proposed bill number is the largest stored billno plus one, for example 41 gives 42;
        ' when sales_mas has no rows, max returns DBNull and numbering starts at 1.
        Dim billVal As Object = CLayer.getValue("select max(billno) from sales_mas")
        If Not billVal Is DBNull.Value Then
            TxtBillNo.Text = Val(billVal) + 1
        Else
            TxtBillNo.Text = 1
        End If
    End Sub

    'Supplier master
    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim f As New FrmSupplier
        f.Owner = Me
        f.Show()

    End Sub


    'Product master
    Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim f As New frmProducts
        f.Owner = Me
        f.Show()
    End Sub

    ''' <summary>
    ''' Adds one line to the bill. The amounts (gross, net, tax, total) are not worked out here but
    ''' copied from the text boxes that TxtQty_TextChanged fills, so that handler must have run for
    ''' the current quantity and discount.
    ''' </summary>
    Private Sub BtnAddClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If Not IsNumeric(TxtQty.Text) Then
            MsgBox("Item quantity not numeric or empty.", MsgBoxStyle.Exclamation, "Save")
            TxtQty.SelectAll()
            TxtQty.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TxtDisc.Text) Then
            MsgBox("Item quantity not numeric or empty.", MsgBoxStyle.Exclamation, "Save")
            TxtDisc.SelectAll()
            TxtDisc.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TxtFree.Text) Then
            MsgBox("Free/Discount not numeric or empty.", MsgBoxStyle.Exclamation, "Save")
            TxtFree.SelectAll()
            TxtFree.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TxtSRate.Text) Then
            MsgBox("Selling rate not numeric or empty.", MsgBoxStyle.Exclamation, "Save")
            TxtSRate.SelectAll()
            TxtSRate.Focus()
            Exit Sub
        End If
        If Trim(CmbBatch.Text) = "" Then
            MsgBox("Batch is empty .", MsgBoxStyle.Exclamation, "Save")
            CmbBatch.Focus()
            Exit Sub
        End If
        If Trim(TxtIDesc.Text) = "" Then
            ' An empty description asks for confirmation; on Yes, "Nil" is stored so the column is
            ' never blank.
            If MsgBox("IME/Description not found...!" + vbCrLf + "Do you want to continue ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Save") = MsgBoxResult.Yes Then
                TxtIDesc.Text = "Nil"
            Else
                TxtIDesc.Focus()
                Exit Sub
            End If
        End If
        Dim r As DataRow
        r = t.NewRow
        ' The serial number is the current row count plus one, giving 1, 2, 3 in the order lines
        ' are added.
        r(0) = t.Rows.Count + 1
        r(1) = TxtICode.Text
        r(2) = TxtIName.Text
        r(3) = Val(TxtTaxP.Text)
        r(4) = Val(TxtSRate.Text)
        r(5) = Val(TxtQty.Text)
        r(6) = TxtGross.Text
        r(7) = Val(TxtDisc.Text)
        r(8) = TxtNet.Text
        r(9) = TxtTaxAmt.Text
        r(10) = TxtTotAmt.Text
        r(11) = Val(TxtFree.Text)
        r(12) = CmbBatch.Text
        ' The mrp column gets the same selling rate as irate; the save writes mrp to sales_det and
        ' the printout shows mrp as the unit price.
        r(13) = Val(TxtSRate.Text)
        r(14) = TxtEDate.Text
        r(15) = TxtIDesc.Text
        t.Rows.Add(r)

        ' Running totals: TxtBillAmt sums net values before tax, while TxtGTot sums totals with
        ' tax; a change to TxtGTot also fires TxtPaid_TextChanged, which recomputes the balance.
        TxtTotQty.Text = Val(TxtTotQty.Text) + Val(TxtQty.Text)
        TxtBillAmt.Text = Val(TxtBillAmt.Text) + Val(TxtNet.Text)
        TxtGTot.Text = Val(TxtGTot.Text) + Val(TxtTotAmt.Text)
        TxtTaxTot.Text = Val(TxtTaxTot.Text) + Val(TxtTaxAmt.Text)
        clear()
    End Sub

    ''' <summary>
    ''' F1 opens FrmSearch configured with the column names, the headings and the tail of the SQL
    ''' after the select list; the chosen code comes back in data1.
    ''' </summary>
    Private Sub TxtKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtICode.KeyDown, TxtSCode.KeyDown
        If e.KeyCode = Keys.F1 Then
            If sender Is TxtSCode Then
                Dim f As New FrmSearch
                f.Text = "Search Customer"
                f.c1 = "scode"
                f.c2 = "sname"
                f.i1 = "Customer Code"
                f.i2 = "Customer Name"
                f.sql = " from cust_mas"
                ' ShowDialog blocks until the search form closes, so data1 is read only after the
                ' user has chosen.
                f.ShowDialog()
                TxtSCode.Text = f.data1
                TxtSCode.Focus()

            ElseIf sender Is TxtICode Then
                Dim f As New FrmSearch
                f.Text = "Search Product"
                f.c1 = "icode"
                f.c2 = "iname"
                f.c3 = "abc"
                f.i1 = "Item Code"
                f.i2 = "Item Name"
                f.i3 = "Method/Pack/MRP"
                ' Adds a computed third column, abc, that joins model, pack and mrp with slashes
                ' for display in the search list.
                f.sql = ",imodel+'/'+ipack+'/Rs.'+CStr(mrp) as abc from item_mas"
                f.Owner = Me
                f.ShowDialog()
                TxtICode.Text = f.data1
                TxtICode.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter drives the entry chain. A customer code fills the customer details and moves to the
    ''' item code; an item code fills the item and lists batches in stock; a batch fills rate, tax,
    ''' expiry and available stock and moves to the quantity.
    ''' </summary>
    Private Sub EnterKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtSCode.KeyPress, TxtICode.KeyPress, CmbBatch.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then

            If sender Is TxtSCode Then


                Dim r As OleDbDataReader
                r = CLayer.exeSelect("select * from cust_mas where scode='" & SqlStr(TxtSCode.Text) & "'")
                If r.Read Then

                    TxtSName.Text = r("sname")
                    TxtSAddr.Text = r("saddr")
                    TxtTinNo.Text = r("stinno")
                    TxtSPhone.Text = r("sphone")
                    TxtICode.Focus()
                Else
                    ' Runs when the Enter lookup finds no cust_mas row; focus stays on the code so
                    ' it can be corrected.
                    MsgBox("Supplier not found", MsgBoxStyle.Exclamation, "Find ")
                    TxtSCode.Focus()
                End If


            ElseIf sender Is TxtICode Then
                Dim r As OleDbDataReader
                r = CLayer.exeSelect("select * From item_mas where icode='" & SqlStr(TxtICode.Text) & "'")
                If r.Read Then
                    TxtIName.Text = r("iname")
                    TxtTaxP.Text = r("taxp")
                    TxtSRate.Text = r("mrp")
                    TxtLocn.Text = r("locn")
                    TxtFree.Text = "0"

                    ' Only batches with stock above zero are listed, in ibatch order. Enabled
                    ' doubles as a flag: it turns true on the first row read, so it tells whether
                    ' any batch was found.
                    r = CLayer.exeSelect("select ibatch From item_stock where icode='" & SqlStr(TxtICode.Text) & "' and cstock>0 order by ibatch")
                    CmbBatch.Enabled = False
                    CmbBatch.Items.Clear()
                    Do While r.Read
                        CmbBatch.Items.Add(r(0).ToString)
                        CmbBatch.Enabled = True
                    Loop
                    If CmbBatch.Enabled = True Then
                        ' The first batch is preselected, and the user confirms it with Enter in
                        ' the combo, which runs the batch branch below.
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
            ElseIf sender Is CmbBatch Then
                Dim r As OleDbDataReader
                ' The batch branch again requires cstock>0, so a batch sold out since it was
                ' listed gives the not-found message and disables Add.
                r = CLayer.exeSelect("select * From item_stock where icode='" + SqlStr(TxtICode.Text) + "' and ibatch='" + SqlStr(CmbBatch.Text) + "' and cstock>0")
                If r.Read Then
                    TxtSRate.Text = r("mrp")
                    TxtTaxP.Text = r("taxp")
                    TxtEDate.Text = Format(r("edate"), "dd-MMM-yyyy")
                    TxtStock.Text = r("cstock")
                    ' What this bill already takes of the batch is not there for another line.
                    For Each l As DataRow In t.Rows
                        ' The stock shown is reduced by quantities already on this bill for the
                        ' same item and batch, matched regardless of case. For example, cstock 10
                        ' with earlier lines of 3 and 2 shows 5.
                        If UCase(l("icode")) = UCase(TxtICode.Text) And UCase(l("batch")) = UCase(CmbBatch.Text) Then TxtStock.Text = Val(TxtStock.Text) - Val(l("qty"))
                    Next
                    TxtMRate.Text = r("mrate")
                    TxtDisc.Text = "0"
                    ' The previous rate is the mrp from QSales_Det for this customer, item and
                    ' batch, ordered newest bill date first; if nothing comes back, the code falls
                    ' back to "0".
                    TxtPRate.Text = CLayer.getValue("select mrp from QSales_Det where icode='" + SqlStr(TxtICode.Text) + "' and ccode='" + SqlStr(TxtSCode.Text) + "' and ibatch='" + SqlStr(CmbBatch.Text) + "' order by bdate desc")
                    If TxtPRate.Text = "" Then
                        TxtPRate.Text = CLayer.getValue("select mrp from QSales_Det where icode='" + SqlStr(TxtICode.Text) + "' and ccode='" + SqlStr(TxtSCode.Text) + "' and ibatch='" + SqlStr(CmbBatch.Text) + "' order by bdate desc")
                        If TxtPRate.Text = "" Then
                            TxtPRate.Text = "0"
                        End If
                    End If
                    ' Add is enabled only once a batch has been found; TxtICode_TextChanged and a
                    ' failed batch lookup turn it off again.
                    BtnAdd.Enabled = True
                    TxtQty.Focus()
                Else
                    MsgBox("Stock details not found or zero stock...", MsgBoxStyle.Exclamation, "Find ")
                    CmbBatch.Focus()
                    BtnAdd.Enabled = False
                    Exit Sub
                End If
            ElseIf sender Is TxtBillNo Then
                spFindBill(TxtBillNo.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles changes to both quantity and discount. It computes gross = rate × qty, net = gross −
    ''' discount, tax = net × taxp / 100 and total = net + tax. For example, rate 250, qty 2,
    ''' discount 20 and tax 5 give 500, 480, 24 and 504.
    ''' </summary>
    Private Sub TxtQty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtQty.TextChanged, TxtDisc.TextChanged

        ' TxtStock already excludes quantities on this bill, so this blocks selling more than
        ' remains. On failure, Add is disabled and the amounts keep their previous values.
        If Val(TxtQty.Text) > Val(TxtStock.Text) Then
            MsgBox("Stock Less...!", MsgBoxStyle.Information, "Sorry")
            TxtQty.Focus()
            BtnAdd.Enabled = False
            Exit Sub
        End If
        TxtGross.Text = Val(TxtSRate.Text) * Val(TxtQty.Text)
        TxtNet.Text = Val(TxtGross.Text) - Val(TxtDisc.Text)
        TxtTaxAmt.Text = Val(TxtNet.Text) * Val(TxtTaxP.Text) / 100
        TxtTotAmt.Text = Val(TxtNet.Text) + Val(TxtTaxAmt.Text)
        BtnAdd.Enabled = True
    End Sub
    Private Sub TxtDisc_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        TxtNet.Text = Val(TxtGross.Text) - Val(TxtDisc.Text)
        TxtTaxAmt.Text = Val(TxtNet.Text) * Val(TxtTaxP.Text) / 100
        TxtTotAmt.Text = Val(TxtNet.Text) + Val(TxtTaxAmt.Text)
    End Sub
    ''' <summary>
    ''' A new item code clears the name, tax and batch list and disables Add, so no line can be
    ''' added with data from the previous item until the Enter lookups run again.
    ''' </summary>
    Private Sub TxtICode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtICode.TextChanged
        TxtIName.Text = ""
        TxtTaxP.Text = ""
        CmbBatch.Items.Clear()
        BtnAdd.Enabled = False
    End Sub

    'New sale
    Private Sub mnuPchNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ClearAll()
    End Sub
    Private Sub TxtPaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPaid.TextChanged, TxtGTot.TextChanged
        ' Balance is the grand total minus the amount paid, for example 504 − 500 = 4; it reruns
        ' when either box changes.
        TxtBal.Text = Val(TxtGTot.Text) - Val(TxtPaid.Text)
    End Sub

    'Save the sale bill
    Private Sub MenuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        CLayer.TrialCheck(Today.Month, Today.Year)
        spSaveBill()
    End Sub

    ''' <summary>
    ''' Checks the header fields, the amount paid and that at least one line exists, then asks for
    ''' confirmation before any database write.
    ''' </summary>
    Sub spSaveBill()
        If Trim(TxtBillNo.Text) = "" Then
            MessageBox.Show("Enter the purchase bill no", "Save Purchase", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtBillNo.Focus()
            Exit Sub
        End If
        If Trim(TxtSCode.Text) = "" Then
            MessageBox.Show("Ener supplier code", "Save Purchase", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtSCode.Focus()
            Exit Sub
        End If
        If Trim(TxtSName.Text) = "" Then
            MessageBox.Show("Enter supplier Name", "Save Purchase", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtSName.Focus()
            Exit Sub
        End If

        If Trim(TxtSAddr.Text) = "" Then
            MessageBox.Show("Enter supplier Address", "Save Purchase", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtSAddr.Focus()
            Exit Sub
        End If
        If Not IsNumeric(TxtPaid.Text) Then
            MessageBox.Show("Enter the amount paid.", "Save Purchase", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtPaid.Focus()
            Exit Sub
        End If
        If t.Rows.Count <= 0 Then
            MessageBox.Show("No Item in the purchase bill.", "Save Purchase", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtICode.Focus()
            Exit Sub
        End If


        ' Blank phone and TIN become "Nil" so the customer insert never stores empty values.
        If Trim(TxtSPhone.Text) = "" Then TxtSPhone.Text = "Nil"
        If Trim(TxtTinNo.Text) = "" Then TxtTinNo.Text = "Nil"
        If MessageBox.Show("Do you want to save ?", "Save Purchase", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Dim sql As String = ""
            Try
                ' All writes below share one transaction; an OleDbException raised in this block
                ' reaches the catch, which calls undoTrans so the bill is not left half written.
                CLayer.beginTrans()
                'Save customer
                If CLayer.check("select * from cust_mas where scode='" & SqlStr(TxtSCode.Text) & "'") = False Then
                    sql = "insert into cust_mas(scode,sname,saddr,sphone,semail,stinno) values('" + SqlStr(Trim(TxtSCode.Text)) + "','" + SqlStr(Trim(TxtSName.Text)) + "','" + SqlStr(TxtSAddr.Text) + "','" + SqlStr(TxtSPhone.Text) + "','Nil','" + SqlStr(TxtTinNo.Text) + "')"
                    CLayer.exeUpdate(sql)
                End If
                'Save sales master
                sql = "insert into sales_mas values('" + SqlStr(Trim(TxtBillNo.Text)) + "','" + Format(DtpBDate.Value.Date, "dd-MMM-yyyy") + "','" + SqlStr(TxtSCode.Text) + "','" + SqlStr(TxtSName.Text) + "')"
                CLayer.exeUpdate(sql)

                Dim r As DataRow
                Dim ct As Integer
                For ct = 0 To t.Rows.Count - 1
                    r = t.Rows(ct)
                    ' Text cells are quoted and escaped with SqlStr, while numeric cells (mrp,
                    ' trate, qty, cdisc, NValue, taxamt, total, gift) are joined in without
                    ' quotes, so they must hold plain numbers.
                    sql = "insert into sales_det values('" + SqlStr(Trim(TxtBillNo.Text)) + "','" & SqlStr(r("slno")) & "','" & SqlStr(r("icode")) & "','" & SqlStr(r("batch")) & "','" & SqlStr(r("iname")) & "'," & r("mrp") & "," & r("trate") & "," & r("qty") & "," & r("cdisc") & "," & r("NValue") & "," & r("taxamt") & "," & r("total") & "," & r("gift") & ",'" & SqlStr(r("edate")) & "','" & SqlStr(r("idesc")) & "')"
                    CLayer.exeUpdate(sql)

                    'Update stock
                    sql = "update item_stock set cstock=cstock-" & Val(r("qty")) & " where icode='" & SqlStr(r("icode")) & "' and ibatch='" & SqlStr(r("batch")) & "'"
                    CLayer.exeUpdate(sql)
                Next
                'Save sales account
                sql = "insert into sales_acc values('" + SqlStr(Trim(TxtBillNo.Text)) + "','" + Format(DtpBDate.Value.Date, "dd-MMM-yyyy") + "','" + SqlStr(TxtSCode.Text) + "'," & Val(TxtGTot.Text) & "," & Val(TxtPaid.Text) & ",'Bill Amount','Nil','Nil','1-Jan-1900','Nil')"
                CLayer.exeUpdate(sql)
                ' The commit comes before printing because the report below reads the bill back
                ' from sales_mas and sales_det.
                CLayer.commitTrans()
                'Print here
                If ChkPrint.Checked = True Then
                    Dim frptview As New FrmRptView
                    Dim RptSBill As New RptSBill
                    Dim txttotamtwrds As CrystalDecisions.CrystalReports.Engine.TextObject
                    ' The report's footer text object TxtAmt receives the grand total in words,
                    ' produced by CLayer.AmountInWords.
                    txttotamtwrds = RptSBill.GroupFooterSection1.ReportObjects("TxtAmt")
                    txttotamtwrds.Text = CLayer.AmountInWords(TxtGTot.Text)
                    Dim ds As DataSet = CLayer.getDataSet("select sales_det.*,sales_mas.* from sales_det,sales_mas WHERE sales_det.billno=sales_mas.billno and sales_mas.billno=" & Val(TxtBillNo.Text))
                    RptSBill.SetDataSource(ds.Tables(0))
                    frptview.RptView.ReportSource = RptSBill
                    frptview.ShowDialog()
                End If
                ' After a successful save, ClearAll empties the form and proposes the next bill
                ' number.
                ClearAll()
            Catch ex As OleDbException
                Dim errCode As Integer = ex.ErrorCode
                ' The code treats this OleDb error code as a duplicate bill number; any other
                ' error shows its code, the SQL being run and the message. Both paths then roll
                ' back.
                If errCode = -2147467259 Then
                    MsgBox("Already existing bill no.", MsgBoxStyle.Exclamation, "Save")
                    TxtICode.Focus()
                Else
                    MsgBox(ex.ErrorCode & ":" & vbCrLf & sql & vbCrLf & ex.Message)
                End If
                CLayer.undoTrans()
            End Try
        End If

    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Resets only the item-entry fields; the customer, the totals and the bill lines stay.
    ''' Blanking TxtICode fires TxtICode_TextChanged, which disables Add.
    ''' </summary>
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
        TxtMRate.Text = ""
        TxtICode.Focus()
    End Sub

    ''' <summary>
    ''' Resets the whole bill: it proposes the next number the same way Load does, empties every
    ''' field and removes all lines from t. Setting TxtGTot and TxtPaid also recomputes the balance.
    ''' </summary>
    Sub ClearAll()
        Dim billVal As Object = CLayer.getValue("select max(billno) from sales_mas")
        If Not billVal Is DBNull.Value Then
            TxtBillNo.Text = Val(billVal) + 1
        Else
            TxtBillNo.Text = 1
        End If
        TxtSCode.Text = ""
        TxtICode.Text = ""
        TxtQty.Text = ""
        TxtGross.Text = ""
        TxtNet.Text = ""
        TxtTotAmt.Text = ""
        TxtTaxAmt.Text = ""
        CmbBatch.Text = ""
        TxtSRate.Text = ""
        TxtMRate.Text = ""
        TxtGTot.Text = "0"
        TxtPaid.Text = "0"
        TxtEDate.Text = ""
        TxtStock.Text = ""
        TxtLocn.Text = ""
        TxtSName.Text = ""
        TxtSAddr.Text = ""
        TxtSPhone.Text = ""
        TxtTinNo.Text = ""
        TxtTotQty.Text = ""
        TxtBillAmt.Text = ""
        TxtGTot.Text = ""
        TxtTaxTot.Text = ""
        t.Rows.Clear()
        TxtSCode.Focus()
    End Sub
    ''' <summary>
    ''' Loads a stored bill from purch_mas and purch_det into the form and grid. The supplier name
    ''' comes from supp_mas as "name, address", and the detail columns are mapped onto the grid's
    ''' columns.
    ''' </summary>
    Sub spFindBill(ByVal pBillNo As String)
        Dim r As OleDbDataReader
        r = CLayer.exeSelect("select * from purch_mas where billno='" & SqlStr(pBillNo) & "'")

        ' Runs when purch_mas has a row with this billno, which is compared as text here.
        If r.Read Then
            TxtBillNo.Text = pBillNo
            DtpBDate.Value = r("bdate")
            TxtSCode.Text = r("scode")
            TxtSName.Text = CLayer.getValue("select sname+', '+saddr from supp_mas where scode='" + SqlStr(TxtSCode.Text) + "'")
            TxtTinNo.Text = CLayer.getValue("select stinno from supp_mas where scode='" + SqlStr(TxtSCode.Text) + "'")
            If TxtSName.Text = "" Then
                MsgBox("Supplier not found for the purchase bill :" & pBillNo, MsgBoxStyle.Critical, "Error")
            End If
            TxtPaid.Text = r("apaid")

            ' The header reader is closed before r is reused for the detail query, where billno is
            ' compared as a number through Val.
            r.Close()
            r = CLayer.exeSelect("select * from purch_det where billno=" & Val(pBillNo))
            Do While (r.Read)

                Dim dr As DataRow
                dr = t.NewRow
                dr(0) = t.Rows.Count + 1
                dr(1) = r("icode")
                dr(2) = r("iname")
                dr(3) = r("taxp")
                dr(4) = r("irate")
                dr(5) = r("iqty")
                ' Gross is worked out here as rate × quantity, for example 120 × 3 = 360, because
                ' the detail row does not carry it.
                dr(6) = Val(r("irate")) * Val(r("iqty"))
                dr(7) = r("cdisc")
                dr(8) = r("NValue")
                dr(9) = r("taxamt")
                dr(10) = r("totamt")
                dr(11) = r("discfree")
                dr(12) = r("ibatch")
                dr(13) = r("mrp")
                dr(14) = Format(r("edate"), "dd-MMM-yyyy")
                t.Rows.Add(dr)

                ' The grand total grows by each detail line's totamt, starting from whatever
                ' TxtGTot already held.
                TxtGTot.Text = Val(TxtGTot.Text) + Val(r("totamt"))
            Loop
            rowCount = t.Rows.Count
            ' The bill number is locked once a bill is loaded, and item entry is enabled.
            TxtBillNo.Enabled = False
            TxtICode.Enabled = True
        Else

            MsgBox("Purchase bill not found...", MsgBoxStyle.Exclamation, "Find")

        End If
    End Sub
    ''' <summary>
    ''' Draws one page. Page 1 carries the header block and the customer details, and later pages
    ''' carry a continuation note instead. After the column headings, it prints up to CLayer.LINE
    ''' rows starting at j. The local r counts rows on this page, while j and the totals carry over
    ''' to the next call.
    ''' </summary>
    Private Sub PDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PDoc.PrintPage
        Dim I, r As Integer
        Dim gr As Graphics = e.Graphics
        Dim RectP As Pen = New Pen(Color.Black)
        Dim fnt As Font
        Dim y As Integer
        Dim rect As Rectangle = e.PageBounds
        Dim x As Integer = (rect.Width / 2) - 100
        y = 50
        If pageNo = 1 Then
            fnt = New Font("Arial", 14, FontStyle.Bold)
            gr.DrawString("ABC & Company", fnt, RectP.Brush, 40, y)
            fnt = New Font("Times New Roman", 12, FontStyle.Regular)
            gr.DrawString("12 Market Road, Sampletown-000000", fnt, RectP.Brush, 40, y + 20)
            gr.DrawString("Ph:0000000000", fnt, RectP.Brush, 40, y + 40)
            gr.DrawString("TIN NO:0000000000", fnt, RectP.Brush, rect.Width - 300, y + 40)
            gr.DrawString("Kerala Value Added Tax Rules 2005", fnt, RectP.Brush, 40, y + 60)
            fnt = New Font("Times New Roman", 12, FontStyle.Bold)
            y = y + 150
            gr.DrawString("TRIAL VERSION - CASH/CREDIT", fnt, RectP.Brush, (rect.Width / 2) - 150, y)
            gr.DrawLine(RectP, (rect.Width \ 2) - 150, y + 20, (rect.Width \ 2) + 100, y + 20)
            y = y + 50
            fnt = New Font("Times New Roman", 12, FontStyle.Regular)
            gr.DrawString("Bill No :" & TxtBillNo.Text, fnt, RectP.Brush, 40, y)
            gr.DrawString("Bill Date :" & DtpBDate.Text, fnt, RectP.Brush, rect.Width - 300, y)
            y = y + 25
            gr.DrawString("Customer Name :" & TxtSName.Text, fnt, RectP.Brush, 40, y)
            gr.DrawString("Address   :" & TxtSAddr.Text & ",Phone :" & TxtSPhone.Text, fnt, RectP.Brush, 40, y + 25)
            gr.DrawString("TIN No :" & TxtTinNo.Text, fnt, RectP.Brush, 40, y + 50)
            y = y + 50
        Else
            fnt = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            gr.DrawString("...Continued From :" & pageNo - 1, fnt, RectP.Brush, 50, y)
        End If
        ' Column positions from here on are offsets from x, which is reset to 0, so the heading
        ' and row columns line up at fixed offsets.
        x = 0
        y = y + 50
        gr.DrawLine(RectP, x + 40, y, rect.Width - 20, y)
        y = y + 5

        fnt = New Font("Arial", 8, FontStyle.Bold)
        gr.DrawString("SlNo", fnt, RectP.Brush, x + 40, y)
        gr.DrawString("Item", fnt, RectP.Brush, x + 80, y)
        gr.DrawString("Tax", fnt, RectP.Brush, x + 240, y)
        gr.DrawString("Unit Price", fnt, RectP.Brush, x + 280, y)
        gr.DrawString("Qty.", fnt, RectP.Brush, x + 345, y)
        gr.DrawString("Gross Amt.", fnt, RectP.Brush, x + 380, y)
        gr.DrawString("Cash Disc.", fnt, RectP.Brush, x + 450, y)
        gr.DrawString("Net Value", fnt, RectP.Brush, x + 530, y)
        gr.DrawString("Tax Amt ", fnt, RectP.Brush, x + 610, y)
        gr.DrawString("Total ", fnt, RectP.Brush, x + 710, y)
        gr.DrawString("Free/Gift ", fnt, RectP.Brush, x + 750, y)
        gr.DrawLine(RectP, x + 40, y + 20, rect.Width - 20, y + 20)

        fnt = New Font("Courier New", 8, FontStyle.Regular)
        y = y + 30
        ' Stops when this page has CLayer.LINE rows or when j passes the last table row; the side
        ' border segments are drawn for each row as it goes.
        Do While r < CLayer.LINE
            gr.DrawLine(RectP, 40, y - 35, 40, y + 20)
            gr.DrawLine(RectP, rect.Width - 20, y - 35, rect.Width - 20, y + 20)

            gr.DrawString(t.Rows(j)("slno").ToString, fnt, RectP.Brush, x + 40, y)
            gr.DrawString(t.Rows(j)("iname").ToString, fnt, RectP.Brush, x + 60, y)
            Dim idesc As String
            idesc = t.Rows(j)("idesc").ToString
            ' A description other than "-" goes on its own line, which moves y down; the remaining
            ' columns of the row are then drawn on that second line.
            If idesc <> "-" Then
                y = y + 20
                gr.DrawString("IME : " & idesc, fnt, RectP.Brush, x + 60, y)
            End If
            gr.DrawString(t.Rows(j)("trate").ToString, fnt, RectP.Brush, x + 250, y)

            ' "#,###0.00" gives thousands separators and two decimals, for example 1250.5 becomes
            ' 1,250.50. Padding in the monospaced Courier font right-aligns the numbers.
            Dim l As String = Format(Val(t.Rows(j)("mrp")), "#,###0.00")
            l = l.PadLeft(14)
            gr.DrawString(l, fnt, RectP.Brush, x + 230, y)
            l = t.Rows(j)("qty").ToString.PadLeft(6, " ")
            gr.DrawString(l, fnt, RectP.Brush, x + 320, y)
            l = Format(Val(t.Rows(j)("GValue").ToString), "#,###0.00").PadLeft(12, " ")
            gr.DrawString(l, fnt, RectP.Brush, 360, y)
            l = Format(Val(t.Rows(j)("CDisc").ToString), "#,###0.00").PadLeft(12, " ")
            gr.DrawString(l, fnt, RectP.Brush, 415, y)
            ' The net, tax and total sums are added as each row is drawn, so after the last page
            ' they cover every row on every page.
            nvtot = nvtot + Val(t.Rows(j)("NValue").ToString)
            l = Format(Val(t.Rows(j)("NValue").ToString), "#,###0.00").PadLeft(12, " ")
            gr.DrawString(l, fnt, RectP.Brush, 500, y)
            taxtot = taxtot + Val(t.Rows(j)("TaxAmt").ToString)
            l = Format(Val(t.Rows(j)("TaxAmt").ToString), "#,###0.00").PadLeft(8, " ")
            gr.DrawString(l, fnt, RectP.Brush, 605, y)
            gtot = gtot + Val(t.Rows(j)("total").ToString)
            l = Format(Val(t.Rows(j)("total").ToString), "#,###0.00").PadLeft(12, " ")
            gr.DrawString(l, fnt, RectP.Brush, 660, y)
            l = Format(Val(t.Rows(j)("gift").ToString), "#,###0.00").PadLeft(12, " ")
            gr.DrawString(l, fnt, RectP.Brush, 720, y)

            y = y + 20
            r = r + 1
            j = j + 1
            If j >= t.Rows.Count Then Exit Do
        Loop
        ' Rows remain, so the page gets a footer with its number, HasMorePages asks for another
        ' PrintPage call, and pageNo is advanced for it.
        If j < t.Rows.Count Then
            gr.DrawLine(RectP, 40, y, 40, y + 20)
            gr.DrawLine(RectP, rect.Width - 20, y, rect.Width - 20, y + 20)
            gr.DrawLine(RectP, x + 40, y, rect.Width - 20, y)
            gr.DrawString("Page No :" & pageNo.ToString, fnt, RectP.Brush, 80, y + 3)
            gr.DrawString("Continued....", fnt, RectP.Brush, rect.Width - 300, y + 3)
            e.HasMorePages = True
            pageNo = pageNo + 1
        Else
            ' Blank bordered rows pad the table from r up to CLayer.LINE, so the totals box on the
            ' last page sits at the same height however many rows it has.
            For I = r To CLayer.LINE
                gr.DrawLine(RectP, 40, y - 15, 40, y + 20)
                gr.DrawLine(RectP, rect.Width - 20, y - 35, rect.Width - 20, y + 20)
                y = y + 20
            Next
            gr.DrawLine(RectP, 40, y, rect.Width - 20, y)
            gr.DrawLine(RectP, 40, y, 40, y + 50)
            gr.DrawLine(RectP, rect.Width - 20, y, rect.Width - 20, y + 50)

            fnt = New Font("Courier New", 8, FontStyle.Bold)
            Dim st As String = Format(nvtot, "#,###0.00").PadLeft(12, " ")
            ' The three totals are drawn under the net value, tax and total columns, followed by
            ' the grand total in words.
            gr.DrawString("Total :" & st, fnt, RectP.Brush, 452, y + 3)
            st = Format(taxtot, "#,###0.00").PadLeft(12, " ")
            gr.DrawString(st, fnt, RectP.Brush, 578, y + 3)
            st = Format(gtot, "#,###0.00").PadLeft(12, " ")
            gr.DrawString(st, fnt, RectP.Brush, 660, y + 3)
            gr.DrawLine(RectP, 40, y + 20, rect.Width - 20, y + 20)

            fnt = New Font("Courier New", 8, FontStyle.Regular)
            gr.DrawString("Total in words : " & CLayer.AmountInWords(gtot), fnt, RectP.Brush, 40, y + 25)
            gr.DrawLine(RectP, 40, y + 50, rect.Width - 20, y + 50)
            y = y + 50
            gr.DrawString("E & O E" & pageNo.ToString, fnt, RectP.Brush, 40, y)
            e.HasMorePages = False
        End If
    End Sub

    ''' <summary>
    ''' Resets the shared print state before each print job; without it, a second printout would
    ''' start at the old row index and add to the old totals.
    ''' </summary>
    Private Sub PDoc_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PDoc.BeginPrint
        j = 0
        pageNo = 1
        nvtot = 0
        taxtot = 0
        gtot = 0
    End Sub

    ''' <summary>
    ''' Offers the same customer search as F1 in the customer code box.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim f As New FrmSearch
        f.c1 = "scode"
        f.c2 = "sname"
        f.Text = "Search Customer"
        f.i1 = "Customer Code"
        f.i2 = "Customer Name"
        f.sql = " from cust_mas "
        f.Owner = Me
        f.ShowDialog()
        TxtSCode.Text = f.data1
        TxtSCode.Focus()
    End Sub

    ''' <summary>
    ''' Offers the same item search as F1 in the item code box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim f As New FrmSearch
        f.Text = "Search Product"
        f.c1 = "icode"
        f.c2 = "iname"
        f.c3 = "abc"
        f.i1 = "Item Code"
        f.i2 = "Item Name"
        f.i3 = "Method/Pack/MRP"
        f.sql = ",imodel+'/'+ipack+'/Rs.'+CStr(mrp) as abc from item_mas"
        f.Owner = Me
        f.ShowDialog()
        TxtICode.Text = f.data1
        TxtICode.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        clear()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ClearAll()
    End Sub

    ''' <summary>
    ''' Fills the customer details when focus leaves the code box and the code exists; unlike the
    ''' Enter path, it shows no message when the customer is not found.
    ''' </summary>
    Private Sub TxtSCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSCode.LostFocus
        Dim r As OleDbDataReader
        r = CLayer.exeSelect("select * from cust_mas where scode='" & SqlStr(TxtSCode.Text) & "'")
        If r.Read Then

            TxtSName.Text = r("sname")
            TxtSAddr.Text = r("saddr")
            TxtTinNo.Text = r("stinno")
            TxtSPhone.Text = r("sphone")
            TxtICode.Focus()

        End If
    End Sub

    Private Sub TxtSRate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtSRate.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' F1 in the selling-rate box shows or hides Panel1.
            Panel1.Visible = Not Panel1.Visible
        End If
    End Sub

    Private Sub TxtTaxP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtTaxP.TextChanged
        ' Recomputes tax and total from the current net whenever the tax percent changes, for
        ' example when a batch lookup loads a different taxp.
        TxtTaxAmt.Text = Val(TxtNet.Text) * Val(TxtTaxP.Text) / 100
        TxtTotAmt.Text = Val(TxtNet.Text) + Val(TxtTaxAmt.Text)
    End Sub

End Class

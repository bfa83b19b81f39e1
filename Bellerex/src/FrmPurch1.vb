' Looks up a saved purchase bill by number, shows its lines, and lets the user delete one line or
' the whole bill, or preview and print it. spFindBill fills t from purch_mas, purch_det, supp_mas
' and item_stock through CLayer, and records billNo and editmode. The delete and print handlers
' then work from those fields and from t's rows. Both deletes run between CLayer.beginTrans and
' commitTrans, and take each deleted line's qty off cstock in item_stock. Printing relies on
' BeginPrint resetting the page counters and running totals that PrintPage advances across its
' calls.
Option Strict Off
Imports System.Data.OleDb
Public Class FrmPurch1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set True only after spFindBill loads a bill, and back to False by spClearAll. Printing from
    ''' Button1 checks it.
    ''' </summary>
    Dim editmode As Boolean
    Dim rowCount As Integer
    ' The bill that spFindBill loaded. Deleting and printing work on it, whatever the box holds.
    Dim billNo As String
    ''' <summary>
    ''' Its columns are created once in Form1_Load. Every other method reads and writes rows through
    ''' this table.
    ''' </summary>
    Friend WithEvents t As System.Data.DataTable
    ''' <summary>
    ''' The column order is a contract. spFindBill fills rows by index 0 to 15, and DeleteBillEntry
    ''' reads dr(10) as the line total. Reordering vColumn would shift those values. The columns get
    ''' no DataType, so they hold strings, which is why later code wraps them in Val.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        editmode = False
        Dim vColumn As String() = _
                   New String() {"slno", "icode", "iname", "trate", "irate", "qty", "GValue", _
                                "CDisc", "NValue", _
                                "TaxAmt", "total", "gift", "batch", "mrp", "edate", "mrate"}
        Dim i As Integer
        Dim vDataColumn(vColumn.Length) As DataColumn

        For i = 0 To vColumn.Length - 1
            vDataColumn(i) = New DataColumn
            vDataColumn(i).ColumnName = vColumn(i)
            t.Columns.Add(vDataColumn(i))
        Next

        Dim vDs As New DataSet
        ' The table is renamed "purch" so that DataMember here and SetDataBinding in spFindBill
        ' both find it by that name.
        vDs.Tables.Add(t)
        vDs.Tables(0).TableName = "purch"
        dg.DataSource = vDs
        dg.DataMember = "purch"
    End Sub

    Private Sub EnterKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtBillNo.KeyPress
        ' Only Enter starts a lookup. Typing in the box or filling it from the search form does
        ' not load anything.
        If Microsoft.VisualBasic.Asc(e.KeyChar) = Keys.Enter Then
            spFindBill(TxtBillNo.Text)
        End If
    End Sub

    Private Sub TxtSCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSCode.TextChanged
        ' spFindBill sets TxtSCode before TxtSName, so this clearing runs first and the looked-up
        ' name survives.
        TxtSName.Text = ""
    End Sub

    Private Sub TxtPaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPaid.TextChanged, TxtGTot.TextChanged
        ' Handles both boxes, so the balance follows any change to the total or the paid amount.
        ' Val reads non-numeric text as 0. For example, a total of 1500 and paid of 1000 show 500.
        TxtBal.Text = Val(TxtGTot.Text) - Val(TxtPaid.Text)
    End Sub

    Private Sub DeleteBillEntry(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelE.Click
        ' With no lines loaded there is nothing to delete, and no SQL runs.
        If t.Rows.Count > 0 Then
            If MsgBox("Are you sure to delete the entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete") = MsgBoxResult.Yes Then
                CLayer.beginTrans()
                ' The row comes from dg's current cell. It is read for qty, icode, batch, slno and
                ' total before t.Rows.Remove detaches it at the end.
                Dim dr As DataRow = t.Rows(dg.CurrentCell.RowNumber)
                Dim SqlStr As String
                ' Subtracts the line's quantity from current stock for the same item and batch.
                SqlStr = "update item_stock set cstock=cstock-" & Val(dr("qty")) & " where icode='" & SqlText(dr("icode")) & "' and ibatch='" & SqlText(dr("batch")) & "'"
                CLayer.exeUpdate(SqlStr)
                SqlStr = "delete from purch_det where slno=" & Val(dr("slno")) & " and billno='" & SqlText(billNo) & "'"
                CLayer.exeUpdate(SqlStr)
                ' The line total is taken off before purch_acc is written, so the stored bill
                ' amount covers only the remaining lines. For example, 1500 minus a 300 line
                ' stores 1200. Setting TxtGTot also recomputes the balance. Paid is shown summed
                ' over all the bill's account rows, so this row takes it less the others.
                TxtGTot.Text = Val(TxtGTot.Text) - Val(dr(10))
                Dim other = CLayer.getValue("select sum(pamt) from purch_acc where billno=? and adesc<>'Bill Amount'", billNo)
                ' sum() returns DBNull when the bill has no account rows except 'Bill Amount'.
                ' Zero keeps the subtraction below numeric.
                If IsDBNull(other) Then other = 0
                ' For example, paid shown as 1000 with other rows summing 400 stores pamt=600 on
                ' the 'Bill Amount' row.
                SqlStr = "update purch_acc set tamt=" & Val(TxtGTot.Text) & ",pamt=" & Val(TxtPaid.Text) - other & " where billno='" & SqlText(Trim(billNo)) & "' and adesc='Bill Amount'"
                CLayer.exeUpdate(SqlStr)
                ' The row leaves t only after every update has been issued, so the values above
                ' were still readable when the SQL was built.
                t.Rows.Remove(dr)
                CLayer.commitTrans()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal. For example, a'b
    ''' becomes a''b. Convert.ToString turns Nothing and DBNull into an empty string.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As Object) As String
        Return Replace(Convert.ToString(value), "'", "''")
    End Function

    ''' <summary>
    ''' Resets the form to its no-bill state. Emptying billNo keeps the delete handlers from
    ''' matching the last bill. Setting both amounts to "0" also brings the balance to 0 through
    ''' TxtPaid_TextChanged.
    ''' </summary>
    Public Sub spClearAll()
        TxtBillNo.Enabled = True
        TxtBillNo.Text = ""
        TxtSCode.Text = ""
        TxtGTot.Text = "0"
        TxtPaid.Text = "0"
        editmode = False
        billNo = ""
        t.Rows.Clear()
        TxtBillNo.Focus()
    End Sub

    Public Sub spFindBill(ByVal pBillNo As String)
        ' The clear must come first. Line totals are added onto TxtGTot below, and t must start
        ' empty.
        spClearAll()
        Dim dr As OleDbDataReader
        dr = CLayer.exeSelect("select * from purch_mas where billno='" & SqlText(pBillNo) & "'")
        If dr.Read() Then
            TxtBillNo.Text = pBillNo
            billNo = pBillNo
            ' Format gives the date text as day, short month name and four-digit year.
            DtpBDate.Text = Format(dr("bdate"), "dd-MMM-yyyy")
            TxtSCode.Text = dr("scode")
            TxtSName.Text = CLayer.getValue("select sname from supp_mas where scode='" & SqlText(TxtSCode.Text) & "'")
            TxtTinNo.Text = CLayer.getValue("select stinno from supp_mas where scode='" & SqlText(TxtSCode.Text) & "'")
            ' A missing supplier only warns. The bill still loads.
            If TxtSName.Text = "" Then
                MsgBox("Supplier not found for the purchase bill :" & pBillNo, MsgBoxStyle.Critical, "Error")
            End If
            ' This sum covers every account row of the bill, including 'Bill Amount'.
            ' DeleteBillEntry relies on that when it splits paid back out.
            TxtPaid.Text = CLayer.getValue("select sum(pamt) from purch_acc where billno='" & SqlText(TxtBillNo.Text) & "'")
            dr.Close()
            dr = CLayer.exeSelect("select * from purch_det where billno='" & SqlText(pBillNo) & "' order by slno")
            dg.DataSource = Nothing ' Mono: rows added under a bound grid leave its current row stuck at 0
            While dr.Read
                Dim R As DataRow
                R = t.NewRow()
                R(0) = dr("slno")
                R(1) = dr("icode")
                R(2) = dr("iname")
                R(3) = dr("taxp")
                R(4) = dr("irate")
                R(5) = dr("iqty")
                ' Gross is recomputed as rate times quantity rather than read from storage. For
                ' example, 12.5 × 4 gives 50.
                R(6) = (Val(dr("irate")) * Val(dr("iqty")))
                R(7) = dr("cdisc")
                R(8) = dr("NValue")
                R(9) = dr("taxamt")
                R(10) = dr("totamt")
                R(11) = dr("discfree")
                R(12) = dr("ibatch")
                R(13) = dr("mrp")
                ' The expiry date and mrate are read from item_stock for the same item and batch
                ' as the detail line.
                R(14) = Format(CLayer.getValue("select edate from item_stock where icode='" & SqlText(dr("icode")) & "' and ibatch='" & SqlText(dr("ibatch")) & "'"), "dd-MMM-yyyy")
                R(15) = CLayer.getValue("select mrate from item_stock where icode='" & SqlText(dr("icode")) & "' and ibatch='" & SqlText(dr("ibatch")) & "'")
                t.Rows.Add(R)
                ' Keeps a running bill total. For example, lines of 300 and 1200 end at 1500. Each
                ' assignment also refreshes the balance.
                TxtGTot.Text = Val(TxtGTot.Text) + Val(dr("totamt"))
            End While
            dr.Close()
            ' Rebinding after all rows are added restores the binding that was cleared above.
            dg.SetDataBinding(t.DataSet, "purch")
            editmode = True
            ' rowCount is recorded here after the load.
            rowCount = t.Rows.Count
        Else
            ' spClearAll has already run, so a failed lookup leaves the form empty with editmode
            ' False.
            dr.Close()
            MsgBox("Purchase bill not found...", MsgBoxStyle.Exclamation, "Find")
        End If
    End Sub

    ''' <summary>
    ''' Stock is lowered only for lines loaded in t. With no bill loaded the loop does nothing, and
    ''' no bill matches the delete.
    ''' </summary>
    Private Sub BtnDelBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelB.Click
        If MsgBox("Are you sure to delete the bill ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deete") = MsgBoxResult.Yes Then
            CLayer.beginTrans()
            Dim SqlStr As String
            ' Only lines held in t adjust stock, each subtracting its qty for its item and batch.
            For rc As Integer = 0 To t.Rows.Count - 1
                Dim dr As DataRow = t.Rows(rc)
                SqlStr = "update item_stock set cstock=cstock-" & Val(dr("qty")) & " where icode='" & SqlText(dr("icode")) & "' and ibatch='" & SqlText(dr("batch")) & "'"
                CLayer.exeUpdate(SqlStr)
            Next
            SqlStr = "delete from purch_mas where billno='" & SqlText(billNo) & "'"
            CLayer.exeUpdate(SqlStr)
            ' These two deletes pass billNo as a parameter rather than building it into the SQL
            ' text.
            CLayer.exeUpdate("delete from purch_det where billno=?", billNo)
            CLayer.exeUpdate("delete from purch_acc where billno=?", billNo)
            CLayer.commitTrans()
            ' Clears the form after the commit so the deleted bill no longer shows.
            spClearAll()
        End If
    End Sub

    Private Sub MenuPrint_Click(ByVal sender As Object, ByVal e As EventArgs)
        If editmode = True Then
            PDlg.Document = PDoc
            If PDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                PDoc.PrinterSettings = PDlg.PrinterSettings
                PPv.Document = PDoc
                PPv.Refresh()
                PPv.Text = "Purchase Bill"
                PPv.ShowDialog()
            End If
        End If
    End Sub
    ''' <summary>
    ''' rowIndex and pageNo carry progress from one PrintPage call to the next. PDoc_BeginPrint
    ''' resets them.
    ''' </summary>
    Dim rowIndex As Integer
    Dim pageNo As Integer

    ''' <summary>
    ''' Each call draws one page. Page 1 gets the bill header, and later pages get a continuation
    ''' note. Then come column heads and at most three lines. For example, seven lines print as
    ''' pages of 3, 3 and 1, and only the last page shows totals.
    ''' </summary>
    Private Sub PDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PDoc.PrintPage
        Dim myGraphics As Graphics = e.Graphics
        Dim myPen As System.Drawing.Pen = New System.Drawing.Pen(Color.Black)
        Dim rec As Rectangle
        rec = e.PageBounds()
        Dim hMargin As Integer
        Dim vMargin As Integer
        ' Centres the title roughly. For example, a page width of 850 gives 425 − 100 = 325.
        hMargin = (rec.Width / 2) - 100
        vMargin = 50
        Dim tmpStr As String
        Dim myFont As New Font("Arial", 14, FontStyle.Bold)
        If (pageNo = 1) Then
            myGraphics.DrawString("PURCHASE BILL", myFont, myPen.Brush, hMargin, vMargin)
            myFont = New Font("Arial", 12, FontStyle.Regular)
            myGraphics.DrawString("OFFICE COPY", myFont, myPen.Brush, hMargin, vMargin + 25)
            myGraphics.DrawLine(myPen, 40, 100, rec.Width - 30, 100)
            ' Header text starts just below the rule drawn at y 100.
            vMargin = 110

            myFont = New Font("Arial", 12, FontStyle.Regular)
            myGraphics.DrawString("Bill No :" & billNo, myFont, myPen.Brush, 60, vMargin)
            myGraphics.DrawString("Bill Date :" & DtpBDate.Text, myFont, myPen.Brush, rec.Width - 300, vMargin)
            vMargin = vMargin + 25
            myGraphics.DrawString("Supplier Name :" & TxtSName.Text, myFont, myPen.Brush, 60, vMargin)
            vMargin = vMargin + 25
            myGraphics.DrawString("TIN No :" & TxtTinNo.Text, myFont, myPen.Brush, 60, vMargin)
        Else
            myFont = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            ' Later pages keep vMargin at 50, so the table starts higher than on page 1.
            myGraphics.DrawString("...Continued From :" & pageNo - 1, myFont, myPen.Brush, 50, vMargin)
        End If

        ' Table columns are placed from the left edge, not from the centred title position.
        hMargin = 0
        myGraphics.DrawLine(myPen, hMargin + 40, vMargin + 20, rec.Width - 30, vMargin + 20)
        vMargin = vMargin + 30
        myFont = New Font("Arial", 8, FontStyle.Bold)
        myGraphics.DrawString("SlNo", myFont, myPen.Brush, hMargin + 40, vMargin)
        myGraphics.DrawString("Item", myFont, myPen.Brush, hMargin + 80, vMargin)
        myGraphics.DrawString("Tax", myFont, myPen.Brush, hMargin + 240, vMargin)
        myGraphics.DrawString("Unit Price", myFont, myPen.Brush, hMargin + 280, vMargin)
        myGraphics.DrawString("Qty.", myFont, myPen.Brush, hMargin + 345, vMargin)
        myGraphics.DrawString("Gross Amt.", myFont, myPen.Brush, hMargin + 380, vMargin)
        myGraphics.DrawString("Cash Disc.", myFont, myPen.Brush, hMargin + 450, vMargin)
        myGraphics.DrawString("Net Value", myFont, myPen.Brush, hMargin + 530, vMargin)
        myGraphics.DrawString("Tax Amt ", myFont, myPen.Brush, hMargin + 610, vMargin)
        myGraphics.DrawString("Total ", myFont, myPen.Brush, hMargin + 710, vMargin)
        myGraphics.DrawString("Free/Gift ", myFont, myPen.Brush, hMargin + 750, vMargin)
        myGraphics.DrawLine(myPen, hMargin + 40, vMargin + 20, rec.Width - 30, vMargin + 20)
        myFont = New Font("Courier New", 8, FontStyle.Regular)
        Dim li As Integer = 0
        vMargin = vMargin + 30
        ' li counts the lines drawn on this page and caps them at three. rowIndex keeps advancing
        ' across pages.
        While (rowIndex < t.Rows.Count) And (li < 3)
            myGraphics.DrawString(t.Rows(rowIndex)("slno").ToString, myFont, myPen.Brush, hMargin + 40, vMargin)
            myGraphics.DrawString(t.Rows(rowIndex)("iname").ToString, myFont, myPen.Brush, hMargin + 60, vMargin)
            myGraphics.DrawString(t.Rows(rowIndex)("trate").ToString, myFont, myPen.Brush, hMargin + 250, vMargin)
            ' The #,###0.00 format gives two decimals with grouping, so 1234.5 becomes 1,234.50.
            ' Padding in the fixed-width Courier New font right-aligns the numbers in each column.
            tmpStr = Format(Val(t.Rows(rowIndex)("irate")), "#,###0.00")
            tmpStr = tmpStr.PadLeft(14)
            myGraphics.DrawString(tmpStr, myFont, myPen.Brush, hMargin + 230, vMargin)
            tmpStr = t.Rows(rowIndex)("qty").ToString.PadLeft(6, " ")
            myGraphics.DrawString(tmpStr, myFont, myPen.Brush, hMargin + 320, vMargin)
            tmpStr = Format(Val(t.Rows(rowIndex)("GValue").ToString), "#,###0.00").PadLeft(12, " ")
            myGraphics.DrawString(tmpStr, myFont, myPen.Brush, 360, vMargin)
            tmpStr = Format(Val(t.Rows(rowIndex)("CDisc").ToString), "#,###0.00").PadLeft(12, " ")
            myGraphics.DrawString(tmpStr, myFont, myPen.Brush, 415, vMargin)
            ' The net, tax and grand totals grow only as lines are drawn, so they are complete
            ' only on the final page.
            nvtot = nvtot + Val(t.Rows(rowIndex)("NValue").ToString)
            tmpStr = Format(Val(t.Rows(rowIndex)("NValue").ToString), "#,###0.00").PadLeft(12, " ")
            myGraphics.DrawString(tmpStr, myFont, myPen.Brush, 500, vMargin)

            taxtot = taxtot + Val(t.Rows(rowIndex)("TaxAmt").ToString)
            tmpStr = Format(Val(t.Rows(rowIndex)("TaxAmt").ToString), "#,###0.00").PadLeft(8, " ")
            myGraphics.DrawString(tmpStr, myFont, myPen.Brush, 605, vMargin)
            gtot = gtot + Val(t.Rows(rowIndex)("total").ToString)
            tmpStr = Format(Val(t.Rows(rowIndex)("total").ToString), "#,###0.00").PadLeft(12, " ")
            myGraphics.DrawString(tmpStr, myFont, myPen.Brush, 660, vMargin)

            tmpStr = Format(Val(t.Rows(rowIndex)("gift").ToString), "#,###0.00").PadLeft(12, " ")
            myGraphics.DrawString(tmpStr, myFont, myPen.Brush, 700, vMargin)

            vMargin = vMargin + 20
            li += 1
            rowIndex = rowIndex + 1
        End While
        ' Rows remaining means this page ends with "Continued" and asks for another page.
        If (rowIndex < t.Rows.Count) Then
            myGraphics.DrawLine(myPen, hMargin + 40, vMargin, rec.Width - 30, vMargin)
            myGraphics.DrawString("Page No :" & pageNo.ToString, myFont, myPen.Brush, 80, vMargin + 3)
            myGraphics.DrawString("Continued....", myFont, myPen.Brush, rec.Width - 300, vMargin + 3)
            e.HasMorePages = True
            pageNo += 1
        Else
            ' Last page: draws the accumulated totals under their columns and marks the end.
            myGraphics.DrawLine(myPen, hMargin + 40, vMargin, rec.Width - 30, vMargin)
            myFont = New Font("Courier New", 8, FontStyle.Bold)
            tmpStr = Format(nvtot, "#,###0.00").PadLeft(12, " ")
            myGraphics.DrawString("Total :" & tmpStr, myFont, myPen.Brush, 452, vMargin + 3)
            tmpStr = Format(taxtot, "#,###0.00").PadLeft(12, " ")
            myGraphics.DrawString(tmpStr, myFont, myPen.Brush, 578, vMargin + 3)
            tmpStr = Format(gtot, "#,###0.00").PadLeft(12, " ")
            myGraphics.DrawString(tmpStr, myFont, myPen.Brush, 660, vMargin + 3)
            myGraphics.DrawLine(myPen, hMargin + 40, vMargin + 20, rec.Width - 30, vMargin + 20)
            myFont = New Font("Arial", 8, FontStyle.Regular)
            myGraphics.DrawString("Page No :" & pageNo.ToString, myFont, myPen.Brush, 80, vMargin + 23)
            myGraphics.DrawString("END", myFont, myPen.Brush, rec.Width - 300, vMargin + 23)
            e.HasMorePages = False
        End If
    End Sub
    ''' <summary>
    ''' Running totals shared with PDoc_PrintPage. Each one is reset in BeginPrint.
    ''' </summary>
    Dim nvtot As Single
    Dim taxtot As Single
    Dim gtot As Single

    ''' <summary>
    ''' Runs before each render of PDoc. Without these resets, a second render, such as printing
    ''' after a preview, would start past the last row and add to old totals.
    ''' </summary>
    Private Sub PDoc_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PDoc.BeginPrint
        rowIndex = 0
        pageNo = 1
        nvtot = 0
        taxtot = 0
        gtot = 0
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub TxtBillNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBillNo.KeyDown
        ' F1 opens the same search as Button2. The chosen bill number is only placed in the box,
        ' and pressing Enter still loads it.
        If e.KeyCode = Keys.F1 Then
            Dim f As New FrmSearch
            f.Text = "Search Purchase Bill"
            f.c1 = "billno"
            f.c2 = "sname"
            f.i1 = "Bill No"
            f.i2 = "Supplier Name"
            ' sql starts with a comma. It is passed as a fragment to FrmSearch, which combines it
            ' with c1 and c2.
            f.sql = ",bdate as Bill from purch_mas"
            f.Owner = Me
            f.ShowDialog()
            ' data1 is whatever FrmSearch returns after its modal dialog closes. It goes into the
            ' box even if the user picked nothing.
            TxtBillNo.Text = f.data1
            TxtBillNo.Focus()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim f As New FrmSearch
        f.Text = "Search Purchase Bill"
        f.c1 = "billno"
        f.c2 = "sname"
        f.i1 = "Bill No"
        f.i2 = "Supplier Name"
        f.sql = ",bdate as Bill from purch_mas"
        f.Owner = Me
        f.ShowDialog()
        TxtBillNo.Text = f.data1
        TxtBillNo.Focus()
    End Sub
    ''' <summary>
    ''' Only a loaded bill can be previewed. Showing PPv renders PDoc, which raises BeginPrint and
    ''' then PrintPage for each page.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If editmode = True Then
            If PDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                PDoc.PrinterSettings = PDlg.PrinterSettings
                PPv.Document = PDoc
                PPv.Refresh()
                PPv.Text = "Purchase Bill"
                PPv.ShowDialog()
            End If
        End If
    End Sub
End Class

' Saves, edits, loads and prints purchase bills, working through the CLayer data methods and the
' form's DataTable t, which holds one row per bill line. spFindBill fills t and the text boxes
' from purch_mas, purch_det, purch_acc and item_stock, keeps in rowCount how many lines came from
' the database, and sets editmode. spEditBill then writes only the lines added after that, while
' spSaveBill writes a whole new bill. Both add each line's quantity to item_stock, creating the
' batch row when none exists, and both end with spClearAll. Printing walks t three rows per page,
' with j, pageNo and the running totals reset in PDoc_BeginPrint.
Imports System.Data.OleDb
Partial Public Class FrmPurch0
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the value into a string and doubles each single quote so it can sit inside a quoted
    ''' SQL literal; for example 5'6 becomes 5''6.
    ''' </summary>
    Private Function SqlStr(ByVal v As Object) As String
        Return ("" & v).Replace("'", "''")
    End Function

    Public Sub spSaveBill()
        ' One transaction: header, each line with its stock, then the bill's account row.
        Dim r As DataRow
        ' The trimmed bill number is the key for the header, every detail row and the account row,
        ' so all three use exactly the same text.
        Dim bno As String = Trim(TxtBillNo.Text)
        Try
            CLayer.beginTrans()
            ' The header row takes the bill number, the date without its time part, the supplier
            ' code and name, and the amount paid.
            CLayer.exeUpdate("insert into purch_mas values(?,?,?,?,?)", bno, DtpBDate.Value.Date, TxtSCode.Text, TxtSName.Text, Val(TxtPaid.Text))
            For Each r In t.Rows
                CLayer.exeUpdate("insert into purch_det values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", bno, r("slno"), r("icode"), r("batch"), r("iname"), r("mrp"), r("trate"), r("irate"), r("qty"), r("cdisc"), r("NValue"), r("taxamt"), r("total"), r("gift"), r("edate"))
                ' The update sees this transaction's rows, so a new batch met twice is inserted once.
                If CLayer.exeUpdate("update item_stock set cstock=cstock+? where icode=? and ibatch=?", Val(r("qty")), r("icode"), r("batch")) = 0 Then
                    ' The new stock row starts with this line's quantity as its stock, so
                    ' inserting it is equivalent to adding the quantity to zero.
                    CLayer.exeUpdate("insert into item_stock values(?,?,?,?,?,?,?,?,?,?)", r("icode"), r("batch"), r("iname"), r("irate"), r("mrp"), r("trate"), r("cdisc"), r("qty"), r("edate"), r("mrate"))
                End If
            Next
            ' The account row stores the grand total and the amount paid, with fixed text for the
            ' remaining columns.
            CLayer.exeUpdate("insert into purch_acc values(?,?,?,?,?,'Bill Amount','Nil','Nil','1-Jan-1900','Nil')", bno, DtpBDate.Value.Date, TxtSCode.Text, Val(TxtGTot.Text), Val(TxtPaid.Text))
            ' The form is cleared only after a successful commit, so on an error the user's
            ' entries stay on screen.
            CLayer.commitTrans()
            spClearAll()
        Catch ex As OleDbException
            ' The code treats this error code as a duplicate bill number; any other OleDb error
            ' shows the driver's own message.
            If ex.ErrorCode = -2147467259 Then
                MsgBox("Already existing bill no.", MsgBoxStyle.Exclamation, "Save")
            Else
                MsgBox(ex.Message)
            End If
            ' Rolls back after the message, so a failure partway through leaves neither the header
            ' nor any lines or stock changes.
            CLayer.undoTrans()
        End Try
    End Sub

    Public Sub spEditBill()
        CLayer.beginTrans()
        MsgBox("Editting Purchase Bill")
        Dim r As DataRow
        Dim query As String
        Dim rd As OleDbDataReader
        ' Starts at rowCount, the number of lines spFindBill loaded, so only lines added since
        ' then are inserted and their stock added. For example, with 5 loaded lines and 2 new
        ' ones, i runs over 5 and 6 only.
        For i = rowCount To t.Rows.Count - 1
            r = t.Rows(i)
            query = "insert into purch_det values('" & SqlStr(Trim(TxtBillNo.Text)) & "'," & r("slno") & ",'" & SqlStr(r("icode")) & "','" & SqlStr(r("batch")) & "','" & SqlStr(r("iname")) & "'," & r("mrp") & "," & r("trate") & "," & r("irate") & "," & r("qty") & "," & r("cdisc") & "," & r("NValue") & "," & r("taxamt") & "," & r("total") & "," & r("gift") & ",'" & SqlStr(r("edate")) & "')"
            CLayer.exeUpdate(query)
            ' Here the batch's existence is tested with a select before deciding between update
            ' and insert, unlike spSaveBill, which relies on the update's affected-row count.
            query = "select * from item_stock where icode='" & SqlStr(r("icode")) & "' and ibatch='" & SqlStr(r("batch")) & "'"
            rd = CLayer.exeSelect(query)
            If rd.Read Then
                query = "update item_stock set cstock=cstock+" & Val(r("qty")) & " where icode='" & SqlStr(r("icode")) & "' and ibatch='" & SqlStr(r("batch")) & "'"
                CLayer.exeUpdate(query)
            Else
                query = "insert into item_stock values('" & SqlStr(r("icode")) & "','" & SqlStr(r("batch")) & "','" & SqlStr(r("iname")) & "'," & r("irate") & "," & r("mrp") & "," & r("trate") & "," & r("cdisc") & "," & r("qty") & ",'" & SqlStr(r("edate")) & "'," & r("mrate") & ")"
                CLayer.exeUpdate(query)
            End If
            ' The reader is closed on each pass, before the next line opens another one.
            rd.Close()
        Next
        ' Paid and grand total are written only to the bill's 'Bill Amount' account row. Paid is
        ' shown summed over all the bill's account rows, so this row takes it less the others.
        Dim other = CLayer.getValue("select sum(pamt) from purch_acc where billno=? and adesc<>'Bill Amount'", Trim(TxtBillNo.Text))
        ' With no other account rows the sum comes back as DBNull, so other becomes 0 and the
        ' bill's row takes the whole paid amount. For example, paid shown as 500 with other rows
        ' summing to 200 leaves 300 on this row.
        If IsDBNull(other) Then other = 0
        query = "update purch_acc set pamt=" & Val(TxtPaid.Text) - other & ",tamt=" & Val(TxtGTot.Text) & " where billno='" & SqlStr(Trim(TxtBillNo.Text)) & "' and adesc='Bill Amount'"
        CLayer.exeUpdate(query)

        ' Of the header, only the bill date is rewritten here.
        query = "update purch_mas set bdate='" & Format(DtpBDate.Value.Date, "dd-MMM-yyyy") & "' where billno='" & SqlStr(TxtBillNo.Text) & "'"
        CLayer.exeUpdate(query)
        ' The commit comes after the detail, stock, account and header writes, so they all take
        ' effect together.
        CLayer.commitTrans()
        spClearAll()
    End Sub

    ''' <summary>
    ''' Leaves the form ready for a new bill number: the item panel is disabled until a bill is
    ''' found or New is pressed, and the totals read "0" so later Val sums start from zero.
    ''' </summary>
    Public Sub spClearAll()
        TxtBillNo.Enabled = True
        Panel2.Enabled = False
        TxtBillNo.Text = ""
        TxtSCode.Text = ""
        TxtICode.Text = ""
        TxtIName.Text = ""
        TxtIRate.Text = ""
        TxtTaxP.Text = ""
        TxtQty.Text = ""
        TxtGross.Text = ""
        TxtNet.Text = ""
        TxtTotAmt.Text = ""
        TxtTaxAmt.Text = ""
        TxtBatch.Text = ""
        TxtSRate.Text = ""
        TxtGTot.Text = "0"
        TxtPaid.Text = "0"
        TxtTotQty.Text = "0"
        TxtGTot.Text = "0"
        TxtBillAmt.Text = "0"
        TxtTaxTot.Text = "0"
        ' With editmode False, the form is back to entering a new bill rather than editing a
        ' loaded one.
        editmode = False
        ' Empties the line table that the grid, the save and edit loops, and printing all read.
        t.Rows.Clear()
        TxtBillNo.Focus()
    End Sub


    Sub spFindBill(ByVal pBillNo As String)
        ' Starts from a cleared form, so nothing from an earlier bill is left in t or in the
        ' totals.
        spClearAll()
        Dim rd, rd1 As OleDbDataReader
        rd = CLayer.exeSelect("select * from purch_mas where billno='" & SqlStr(pBillNo) & "'")
        If rd.Read Then
            TxtBillNo.Text = pBillNo
            DtpBDate.Value = rd("bdate")
            TxtSCode.Text = rd("scode")
            ' The supplier name and tax number are looked up from supp_mas by code, not stored on
            ' the bill header.
            TxtSName.Text = CLayer.getValue("select sname from supp_mas where scode='" & SqlStr(TxtSCode.Text) & "'")
            TxtTinNo.Text = CLayer.getValue("select stinno from supp_mas where scode='" & SqlStr(TxtSCode.Text) & "'")
            If TxtSName.Text = "" Then
                MsgBox("Supplier not found for the purchase bill :" & pBillNo, MsgBoxStyle.Critical, "Error")
            End If
            ' Paid is the sum over all of the bill's account rows, which is the figure spEditBill
            ' later takes apart again.
            TxtPaid.Text = CLayer.getValue("select sum(pamt) from purch_acc where billno='" & SqlStr(TxtBillNo.Text) & "'")
            rd.Close()
            Dim r As DataRow
            t.Clear()
            TxtGTot.Text = 0
            rd = CLayer.exeSelect("select * from purch_det where billno='" & SqlStr(pBillNo) & "' order by slno")
            Do While rd.Read
                r = t.NewRow
                ' Columns are filled by position, so this order must match the column order of t.
                ' Note that detail fields such as iqty and totamt go into the positions that the
                ' save and print code reads by other names.
                r(0) = rd("slno")
                TxtSlno.Text = rd("slno") + 1
                r(1) = rd("icode")
                r(2) = rd("iname")
                r(3) = rd("taxp")
                r(4) = rd("irate")
                r(5) = rd("iqty")
                ' Gross is recomputed as rate times quantity rather than read back; for example,
                ' 12.50 × 4 gives 50.
                r(6) = Val(rd("irate")) * Val(rd("iqty"))
                r(7) = rd("cdisc")
                r(8) = rd("NValue")
                r(9) = rd("taxamt")
                r(10) = rd("totamt")
                r(11) = rd("discfree")
                r(12) = rd("ibatch")
                r(13) = rd("mrp")
                ' Expiry comes from the stock row for the same item and batch. If no stock row
                ' exists, position 14 stays empty.
                rd1 = CLayer.exeSelect("select edate from item_stock where icode='" & SqlStr(rd("icode")) & "' and ibatch='" & SqlStr(rd("ibatch")) & "'")
                If rd1.Read Then
                    r(14) = Format(rd1.Item(0), "dd-MMM-yyyy")
                End If
                rd1.Close()
                r(15) = CLayer.getValue("select mrate from item_stock where icode='" & SqlStr(rd("icode")) & "' and ibatch='" & SqlStr(rd("ibatch")) & "'")
                t.Rows.Add(r)
                ' The totals build up across the loop from their "0" starting values; the bill and
                ' tax totals are rounded to 2 places at each step.
                TxtGTot.Text = Val(TxtGTot.Text) + Val(rd("totamt"))
                TxtTotQty.Text = Val(TxtTotQty.Text) + Val(rd("iqty"))
                TxtBillAmt.Text = Math.Round(Val(TxtBillAmt.Text) + Val(rd("NValue")), 2)
                TxtTaxTot.Text = Math.Round(Val(TxtTaxTot.Text) + Val(rd("taxamt")), 2)
            Loop
            rd.Close()
            ' The grand total is rounded to a whole amount only after all lines are summed; for
            ' example, 1234.56 becomes 1235.
            TxtGTot.Text = Math.Round(Val(TxtGTot.Text), 0)
            editmode = True
            ' Marks where the loaded lines end, so spEditBill writes only the rows added after
            ' this point.
            rowCount = t.Rows.Count
            ' The bill number is locked while its bill is loaded; spClearAll unlocks it.
            TxtBillNo.Enabled = False
            TxtICode.Enabled = True
            Panel2.Enabled = True
            btnsave.Enabled = True
            TxtICode.Focus()
        Else
            ' When the bill is not found, the reader is closed and the item panel stays disabled,
            ' leaving the form ready for another bill number.
            rd.Close()
            MsgBox("Purchase bill not found...", MsgBoxStyle.Exclamation, "Find")
            Panel2.Enabled = False
            TxtSCode.Text = ""
            TxtICode.Text = ""
            TxtIName.Text = ""
            TxtIRate.Text = ""
            TxtTaxP.Text = ""
            TxtQty.Text = ""
            TxtGross.Text = ""
            TxtNet.Text = ""
            TxtTotAmt.Text = ""
            TxtTaxAmt.Text = ""
            TxtBatch.Text = ""
            TxtSRate.Text = ""
            TxtGTot.Text = "0"
            TxtPaid.Text = "0"
            editmode = False
            t.Rows.Clear()
        End If
    End Sub


    Private Sub PDoc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PDoc.PrintPage
        Dim G As Graphics = e.Graphics
        Dim p As New Pen(Color.Black)
        Dim r As Rectangle = e.PageBounds
        Dim x, y As Integer
        Dim f As Font
        Dim q As String

        ' Centres the title roughly by starting it 100 units left of the page's middle.
        x = (r.Width / 2) - 100
        y = 50

        f = New Font("Arial", 14, FontStyle.Bold)
        ' The title, bill number, date, supplier and tax number appear only on page 1; later pages
        ' open with a continuation note at y = 50.
        If pageNo = 1 Then
            G.DrawString("PURCHASE BILL", f, p.Brush, x, y)
            f = New Font("Arial", 12, FontStyle.Regular)
            G.DrawString("OFFICE COPY", f, p.Brush, x, y + 25)
            G.DrawLine(p, 40, 100, r.Width - 40, 100)

            y = 110
            f = New Font("Arial", 12, FontStyle.Regular)
            G.DrawString("Bill No :" & TxtBillNo.Text, f, p.Brush, 60, y)
            G.DrawString("Bill Date :" & Format(DtpBDate.Value, "dd-MMM-yyyy"), f, p.Brush, r.Width - 300, y)
            y += 25
            G.DrawString("Supplier Name :" & TxtSName.Text, f, p.Brush, 60, y)
            y += 25
            G.DrawString("TIN No :" & TxtTinNo.Text, f, p.Brush, 60, y)
        Else
            f = New Font("Microsoft Sans Serif", 8, FontStyle.Regular)
            G.DrawString("...Continued From :" & CStr(pageNo - 1), f, p.Brush, 50, y)
        End If
        ' From here on x is 0, so the column positions are absolute page offsets.
        x = 0
        G.DrawLine(p, x + 40, y + 20, r.Width - 40, y + 20)
        y += 30
        f = New Font("Arial", 8, FontStyle.Bold)
        G.DrawString("SlNo", f, p.Brush, x + 40, y)
        G.DrawString("Item", f, p.Brush, x + 80, y)
        G.DrawString("Tax", f, p.Brush, x + 240, y)
        G.DrawString("Unit Price", f, p.Brush, x + 280, y)
        G.DrawString("Qty.", f, p.Brush, x + 345, y)
        G.DrawString("Gross Amt.", f, p.Brush, x + 380, y)
        G.DrawString("Cash Disc.", f, p.Brush, x + 450, y)
        G.DrawString("Net Value", f, p.Brush, x + 530, y)
        G.DrawString("Tax Amt ", f, p.Brush, x + 610, y)
        G.DrawString("Total ", f, p.Brush, x + 710, y)
        G.DrawString("Free/Gift ", f, p.Brush, x + 750, y)
        G.DrawLine(p, x + 40, y + 20, r.Width - 40, y + 20)
        f = New Font("Courier New", 8, FontStyle.Regular)
        y += 30
        Dim c As Integer
        ' c is a local that restarts at 0 on each call, so each page prints at most three lines.
        ' For example, 7 lines print as 3, 3 and 1 over three pages.
        Do While c < 3
            G.DrawString(t.Rows(j)("slno").ToString, f, p.Brush, x + 40, y)
            G.DrawString(t.Rows(j)("iname").ToString, f, p.Brush, x + 60, y)
            G.DrawString(t.Rows(j)("trate").ToString, f, p.Brush, x + 250, y)
            q = Format(Val(t.Rows(j)("irate")), "#,###0.00")
            q = q.PadLeft(14, " ")
            G.DrawString(q, f, p.Brush, x + 230, y)
            q = t.Rows(j)("qty").ToString.PadLeft(6, " ")
            G.DrawString(q, f, p.Brush, x + 320, y)
            q = Format(Val(t.Rows(j)("GValue").ToString), "#,###0.00").PadLeft(12, " ")
            G.DrawString(q, f, p.Brush, 360, y)
            q = Format(Val(t.Rows(j)("CDisc").ToString), "#,###0.00").PadLeft(12, " ")
            G.DrawString(q, f, p.Brush, 415, y)
            ' Net, tax and grand totals build up in form fields, so they carry across pages until
            ' the last page prints them.
            nvtot += Val(t.Rows(j)("NValue").ToString)
            q = Format(Val(t.Rows(j)("NValue").ToString), "#,###0.00").PadLeft(12, " ")
            G.DrawString(q, f, p.Brush, 500, y)

            taxtot += Val(t.Rows(j)("TaxAmt").ToString)
            q = Format(Val(t.Rows(j)("TaxAmt").ToString), "#,###0.00").PadLeft(8, " ")
            G.DrawString(q, f, p.Brush, 605, y)

            gtot += Val(t.Rows(j)("total").ToString)
            q = Format(Val(t.Rows(j)("total").ToString), "#,###0.00").PadLeft(12, " ")
            G.DrawString(q, f, p.Brush, 660, y)

            q = Format(Val(t.Rows(j)("gift").ToString), "#,###0.00").PadLeft(12, " ")
            G.DrawString(q, f, p.Brush, 720, y)

            y += 20
            c += 1
            j += 1
            ' Stops as soon as the last line is drawn, even partway through a page.
            If j >= t.Rows.Count Then Exit Do
        Loop

        ' If lines remain, the page ends with its number and HasMorePages = True, which makes the
        ' print system call this handler again with pageNo increased. Otherwise the totals and END
        ' are printed.
        If j < t.Rows.Count Then
            G.DrawLine(p, x + 40, y, r.Width - 40, y)
            G.DrawString("Page No :" & pageNo.ToString, f, p.Brush, 80, y + 3)
            G.DrawString("Continued....", f, p.Brush, r.Width - 300, y + 3)
            e.HasMorePages = True
            pageNo += 1
        Else
            G.DrawLine(p, x + 40, y, r.Width - 40, y)

            f = New Font("Courier New", 8, FontStyle.Bold)
            q = Format(nvtot, "#,###0.00").PadLeft(12, " ")
            G.DrawString("Total :" & q, f, p.Brush, 452, y + 3)
            q = Format(taxtot, "#,###0.00").PadLeft(12, " ")
            G.DrawString(q, f, p.Brush, 578, y + 3)
            q = Format(gtot, "#,###0.00").PadLeft(12, " ")
            G.DrawString(q, f, p.Brush, 660, y + 3)

            G.DrawLine(p, x + 40, y + 20, r.Width - 40, y + 20)

            f = New Font("Arial", 8, FontStyle.Regular)
            G.DrawString("Page No :" & pageNo.ToString, f, p.Brush, 80, y + 23)
            G.DrawString("END", f, p.Brush, r.Width - 300, y + 23)
            e.HasMorePages = False
        End If
    End Sub

    Private Sub PDoc_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PDoc.BeginPrint
        j = 0
        pageNo = 1
        nvtot = 0
        taxtot = 0
        gtot = 0
    End Sub
    Private Sub TxtBillNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtBillNo.TextChanged

    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the search dialog modally over item_mas and copies its data1 result into the item code
    ''' box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fm As New FrmSearch
        fm.Text = "Search Product"
        fm.c1 = "icode"
        fm.c2 = "iname"
        fm.c3 = "abc"
        fm.i1 = "Item Code"
        fm.i2 = "Item Name"
        fm.i3 = "Method/Pack/MRP"
        fm.sql = ",imodel+'/'+ipack+'/Rs.'+CStr(mrp) as abc from item_mas"
        fm.Owner = Me
        fm.ShowDialog()
        TxtICode.Text = fm.data1
        TxtICode.Focus()
    End Sub

    ''' <summary>
    ''' The same kind of search over supp_mas, filling the supplier code; this dialog has no owner
    ''' set.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim fm As New FrmSearch
        fm.Text = "Search Supplier"
        fm.c1 = "scode"
        fm.c2 = "sname"
        fm.i1 = "Supplier Code"
        fm.i2 = "Supplier Name"
        fm.sql = " from supp_mas"
        fm.ShowDialog()
        TxtSCode.Text = fm.data1
        TxtSCode.Focus()
    End Sub

    ''' <summary>
    ''' F1 in the supplier code, item code or bill number box opens the search that matches that
    ''' box; all other keys pass through untouched.
    ''' </summary>
    Private Sub TxtICode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtICode.KeyDown, TxtSCode.KeyDown, TxtBillNo.KeyDown
        If e.KeyCode = Keys.F1 Then
            If sender Is TxtSCode Then
                Dim fm As New FrmSearch
                fm.Text = "Search Supplier"
                fm.c1 = "scode"
                fm.c2 = "sname"
                fm.i1 = "Supplier Code"
                fm.i2 = "Supplier Name"
                fm.sql = " from supp_mas"
                fm.ShowDialog()
                TxtSCode.Text = fm.data1
                TxtSCode.Focus()
            ElseIf sender Is TxtICode Then
                Dim fm As New FrmSearch
                fm.Text = "Search Product"
                fm.c1 = "icode"
                fm.c2 = "iname"
                fm.c3 = "abc"
                fm.i1 = "Item Code"
                fm.i2 = "Item Name"
                fm.i3 = "Method/Pack/MRP"
                fm.sql = ",imodel+'/'+ipack+'/Rs.'+CStr(mrp) as abc from item_mas"
                fm.Owner = Me
                fm.ShowDialog()
                TxtICode.Text = fm.data1
                TxtICode.Focus()
            ElseIf sender Is TxtBillNo Then
                Dim fm As New FrmSearch
                fm.Text = "Search Purchase Bill"
                fm.c1 = "billno"
                fm.c2 = "sname"
                fm.i1 = "Bill No"
                fm.i2 = "Supplier Name"
                fm.sql = ",bdate as Bill from purch_mas"
                fm.Owner = Me
                fm.ShowDialog()
                TxtBillNo.Text = fm.data1
                TxtBillNo.Focus()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bill search as F1 in the bill number box, but without the date column in its query
    ''' text.
    ''' </summary>
    Private Sub FindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem.Click
        Dim fm As New FrmSearch
        fm.Text = "Search Purchase Bill"
        fm.c1 = "billno"
        fm.c2 = "sname"
        fm.i1 = "Bill No"
        fm.i2 = "Supplier Name"
        fm.sql = " from purch_mas"
        fm.Owner = Me
        fm.ShowDialog()
        TxtBillNo.Text = fm.data1
        TxtBillNo.Focus()
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ' New only clears the form; the bill number box is unlocked and focused for the next
        ' entry.
        spClearAll()
    End Sub

End Class

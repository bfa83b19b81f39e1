Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Partial Public Class FrmPurch0
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is the only place t gets its columns, and spFindBill and BtnAdd_Click fill rows by
    ''' index 0 to 15, so this column order must stay in step with both.
    ''' </summary>
    Private Sub FrmPurch0_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        DtpBDate.Value = Date.Today
        DtpEDate.Value = Date.Today
        TxtIName.Text = ""
        ' spFindBill fills rows by index, and the grid style "purch" maps these names.
        For Each s As String In New String() {"slno", "icode", "iname", "trate", "irate", "qty", "GValue", "CDisc", "NValue", "TaxAmt", "total", "gift", "batch", "mrp", "edate", "mrate"}
            t.Columns.Add(s)
        Next
        Dim ds As New DataSet
        ds.Tables.Add(t)
        ds.Tables(0).TableName = "purch"
        ' Binding through DataSource and DataMember shows t directly, so rows added to or cleared
        ' from t appear in the grid without rebinding.
        dg.DataSource = ds
        dg.DataMember = "purch"
    End Sub

    Private Sub BtnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNew.Click
        ' Opens the item panel; the bill no, date and supplier typed so far stay.
        Panel2.Enabled = True
        ' Button2_Click clears the item fields and sets TxtSlno to the last row's slno plus 1, or
        ' to 1 when t is empty.
        Button2_Click(sender, e)
    End Sub

    Private Sub EnterKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtBillNo.KeyPress, TxtSCode.KeyPress, TxtICode.KeyPress, TxtBatch.KeyPress
        ' Only Enter, whose character code equals Keys.Enter (13), runs a lookup; other keys type
        ' as usual.
        If Asc(e.KeyChar) <> Keys.Enter Then Exit Sub
        Dim rd As OleDb.OleDbDataReader
        If sender Is TxtBillNo Then
            ' spFindBill clears the form first; if the bill is missing, editmode stays False, so a
            ' later Save inserts a new bill.
            spFindBill(TxtBillNo.Text)
        ElseIf sender Is TxtSCode Then
            rd = CLayer.exeSelect("select * from supp_mas where scode=?", TxtSCode.Text)
            If rd.Read Then
                TxtSName.Text = rd("sname")
                ' If no supplier matches, TxtSName stays blank because TxtSCode_TextChanged
                ' already cleared it, and spSave then refuses to save with "Select supplier".
                TxtTinNo.Text = rd("stinno")
            Else
                MsgBox("Supplier not found", MsgBoxStyle.Exclamation, "Find")
                TxtSCode.Focus()
            End If
        ElseIf sender Is TxtICode Then
            rd = CLayer.exeSelect("select * from item_mas where icode=?", TxtICode.Text)
            If rd.Read Then
                TxtIName.Text = rd("iname")
                TxtTaxP.Text = rd("taxp")
                TxtSRate.Text = rd("mrp")
                ' Every batch of the item is listed; typing a new one starts a new batch.
                rd = CLayer.exeSelect("select ibatch from item_stock where icode=? order by ibatch", TxtICode.Text)
                Do While rd.Read
                    TxtBatch.Items.Add(rd(0).ToString)
                Loop
                ' Add becomes usable only after a successful item lookup; TxtICode_TextChanged
                ' turns it off again.
                BtnAdd.Enabled = True
            Else
                MsgBox("Item not found", MsgBoxStyle.Exclamation, "Find")
                TxtICode.Focus()
            End If
        Else
            ' An existing batch brings its MRP and expiry date.
            rd = CLayer.exeSelect("select * from item_stock where icode=? and ibatch=?", TxtICode.Text, TxtBatch.Text)
            ' For a batch not yet in stock, the MRP from the item lookup and the current expiry
            ' date stay in place.
            If rd.Read Then
                TxtSRate.Text = rd("mrp")
                DtpEDate.Value = rd("edate")
            End If
            TxtSRate.Focus()
        End If
    End Sub

    Private Sub TxtSCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSCode.TextChanged
        ' The supplier name is valid only for the code most recently looked up with Enter.
        TxtSName.Text = ""
    End Sub

    Private Sub TxtICode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtICode.TextChanged
        ' Add waits until Enter finds the new code.
        TxtIName.Text = ""
        TxtTaxP.Text = ""
        TxtBatch.Items.Clear()
        BtnAdd.Enabled = False
    End Sub

    Private Sub TxtPaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPaid.TextChanged, TxtGTot.TextChanged
        ' This runs when either box changes, and Val reads blanks as 0; for example, a total of
        ' 500 and a paid amount of 200 give a balance of 300.
        TxtBal.Text = Val(TxtGTot.Text) - Val(TxtPaid.Text)
    End Sub

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If Not IsNumeric(TxtQty.Text) Then
            MsgBox("Item quantity not numeric or empty.", MsgBoxStyle.Exclamation, "Add")
            TxtQty.Focus()
            Exit Sub
        End If
        If Trim(TxtBatch.Text) = "" Then
            MsgBox("Batch is empty.", MsgBoxStyle.Exclamation, "Add")
            TxtBatch.Focus()
            Exit Sub
        End If
        Dim r As DataRow = t.NewRow
        ' TxtSlno comes from Button2_Click or spFindBill, so lines added in sequence number on
        ' from the last loaded row.
        r(0) = Val(TxtSlno.Text)
        r(1) = TxtICode.Text
        r(2) = TxtIName.Text
        r(3) = Val(TxtTaxP.Text)
        r(4) = Val(TxtIRate.Text)
        r(5) = Val(TxtQty.Text)
        r(6) = Val(TxtGross.Text)
        r(7) = Val(TxtDisc.Text)
        r(8) = Val(TxtNet.Text)
        r(9) = Val(TxtTaxAmt.Text)
        r(10) = Val(TxtTotAmt.Text)
        r(11) = Val(TxtFree.Text)
        r(12) = Trim(TxtBatch.Text)
        r(13) = Val(TxtSRate.Text)
        ' The expiry date is kept as dd-MMM-yyyy text, which spEditBill writes quoted into
        ' purch_det.
        r(14) = Format(DtpEDate.Value, "dd-MMM-yyyy")
        ' The margin (minimum selling) rate is the purchase rate.
        r(15) = Val(TxtIRate.Text)
        t.Rows.Add(r)
        TxtTotQty.Text = Val(TxtTotQty.Text) + Val(TxtQty.Text)
        TxtBillAmt.Text = Math.Round(Val(TxtBillAmt.Text) + Val(TxtNet.Text), 2)
        TxtTaxTot.Text = Math.Round(Val(TxtTaxTot.Text) + Val(TxtTaxAmt.Text), 2)
        ' The grand total grows by each line total; for example, 199.5 plus 50 gives 249.5. The
        ' change also refreshes the balance through TxtPaid_TextChanged.
        TxtGTot.Text = Math.Round(Val(TxtGTot.Text) + Val(TxtTotAmt.Text), 2)
        Button2_Click(sender, e)
    End Sub

End Class

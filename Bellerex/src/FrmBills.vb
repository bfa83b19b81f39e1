''' <summary>
''' Supplier payments or customer receipts. The party's bills are listed, and an amount paid is
''' added to pamt of the chosen bill's 'Bill Amount' account row.
''' </summary>
Public Class FrmBills
    Public frmType As PersonType
    Private txt, mas, acc, summ, code As String
    Private ds As DataSet

    ''' <summary>
    ''' Must run after frmType is set: it picks the tables and views of the party and the captions.
    ''' </summary>
    Public Sub personSetUp()
        Select Case frmType
            Case PersonType.Supplier
                txt = "Supplier"
                Me.Text = "Supplier Payments"
                mas = "supp_mas"
                acc = "purch_acc"
                summ = "purch_summ"
                code = "scode"
                Me.BackColor = Color.IndianRed
                Me.ForeColor = Color.Khaki
            Case PersonType.Customer
                txt = "Customer"
                Me.Text = "Customer Receipts"
                mas = "cust_mas"
                acc = "sales_acc"
                summ = "sales_summ"
                code = "ccode"
        End Select
        L1.Text = txt + " Code :"
        L2.Text = txt + " Name :"
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        Dim a As New FrmSearch
        a.Text = "Search " & txt
        a.c1 = "scode"
        a.c2 = "sname"
        a.i1 = txt & " Code"
        a.i2 = txt & " Name"
        a.sql = " from " & mas & " "
        a.Owner = Me
        a.ShowDialog()
        TxtSCode.Text = a.data1
        TxtSCode.Focus()
    End Sub

    Private Sub TxtSCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtSCode.KeyDown
        If e.KeyCode = Keys.F1 Then BtnSearch_Click(sender, e)
    End Sub

    Private Sub TxtSCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtSCode.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            TxtSName.Text = getValue("select sname from " & mas & " where scode=?", TxtSCode.Text)
            spShowBills()
            If TxtSName.Text = "" Then
                MsgBox(txt + " not found ", MsgBoxStyle.Exclamation, "Find")
                TxtSCode.Focus()
            Else
                TxtAmt.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' One row per bill of the party; balance is total less paid over the bill's account rows.
    ''' </summary>
    Private Sub spShowBills()
        ds = getDataSet("select billno,bdate,sum(tamt) as tamt,sum(pamt) as pamt,sum(tamt-pamt) as bamt from " & summ & " where " & code & "=? group by billno,bdate", TxtSCode.Text)
        ' The name must match DataGridTableStyle1.MappingName.
        ds.Tables(0).TableName = "bills"
        dg.SetDataBinding(ds, "bills")
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ds Is Nothing OrElse ds.Tables(0).Rows.Count = 0 Then
            MsgBox("Select the bill", MsgBoxStyle.Information, "Save")
            TxtSCode.Focus()
        ElseIf Not IsNumeric(TxtAmt.Text) Then
            MsgBox("Amount not numeric or empty.", MsgBoxStyle.Exclamation, "Save")
            TxtAmt.SelectAll()
            TxtAmt.Focus()
        Else
            ' The bill screens write the sum of the account rows back into this row, so the
            ' amount goes into it rather than into a row of its own.
            executeUpdate("update " & acc & " set pamt=pamt+? where billno=? and adesc='Bill Amount'", CDbl(TxtAmt.Text), dg.Item(dg.CurrentRowIndex, 0))
            TxtAmt.Text = ""
            spShowBills()
        End If
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Dispose()
    End Sub
End Class

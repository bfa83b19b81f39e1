''' <summary>
''' Sales > Delete Sales: finds a sales bill by number, lists its lines, and deletes the whole bill,
''' putting the stock of its lines back.
''' </summary>
Public Class FrmSalesModi
    ''' <summary>
    ''' Set to True only after spFindBill has loaded a bill, and back to False by spClearAll, so
    ''' BtnDelBill_Click deletes nothing until a bill has been found.
    ''' </summary>
    Dim editmode As Boolean
    Friend WithEvents t As New DataTable

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The column order must match the positional t.Rows.Add in spFindBill, and the column
        ' named batch, which holds sales_det's ibatch, is read by that name when stock is put
        ' back.
        For Each c As String In New String() {"slno", "icode", "iname", "batch", "mrp", "qty", "total"}
            t.Columns.Add(c)
        Next
        Dim vDs As New DataSet
        vDs.Tables.Add(t)
        vDs.Tables(0).TableName = "purch"
        dg.DataSource = vDs
        dg.DataMember = "purch"
    End Sub

    Private Sub EnterKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtBillNo.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ' Val turns text that isn't a number into 0, so such input searches for bill 0.
            spFindBill(TxtBillNo.Text)
        End If
    End Sub

    Public Sub spClearAll()
        TxtBillNo.Text = ""
        DtpBDate.Text = ""
        TxtSCode.Text = ""
        TxtSName.Text = ""
        TxtGTot.Text = "0"
        editmode = False
        t.Rows.Clear()
        TxtBillNo.Focus()
    End Sub

    Public Sub spFindBill(ByVal pBillNo As String)
        ' Clearing first means a failed search leaves the form empty with editmode False.
        spClearAll()
        Dim dr As OleDb.OleDbDataReader = CLayer.exeSelect("select * from sales_mas where billno=?", Val(pBillNo))
        If dr.Read() Then
            TxtBillNo.Text = pBillNo
            DtpBDate.Text = Format(dr("bdate"), "dd-MMM-yyyy")
            TxtSCode.Text = dr("ccode")
            TxtSName.Text = dr("cname")
            dr = CLayer.exeSelect("select * from sales_det where billno=? order by slno", Val(pBillNo))
            While dr.Read
                t.Rows.Add(dr("slno"), dr("icode"), dr("iname"), dr("ibatch"), dr("mrp"), dr("qty"), dr("totamt"))
                ' This keeps a running total as text, e.g. lines of 120.5 and 79.5 take the box
                ' from 0 to 120.5 to 200.
                TxtGTot.Text = Val(TxtGTot.Text) + Val(dr("totamt"))
            End While
            editmode = True
        Else
            MsgBox("Sales bill not found...", MsgBoxStyle.Exclamation, "Find")
        End If
    End Sub

    Private Sub BtnDelBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelB.Click
        If editmode AndAlso MsgBox("Are you sure to delete the bill ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete") = MsgBoxResult.Yes Then
            Dim bno As Double = Val(TxtBillNo.Text)
            ' Stock is restored from the grid rows loaded by spFindBill, with each line adding its
            ' qty back to the item_stock row of the same icode and batch, inside the same
            ' transaction as the deletes.
            CLayer.beginTrans()
            For Each dr As DataRow In t.Rows
                CLayer.exeUpdate("update item_stock set cstock=cstock+? where icode=? and ibatch=?", Val(dr("qty")), dr("icode"), dr("batch"))
            Next
            CLayer.exeUpdate("delete from sales_det where billno=?", bno)
            CLayer.exeUpdate("delete from sales_acc where billno=?", bno)
            CLayer.exeUpdate("delete from sales_mas where billno=?", bno)
            CLayer.commitTrans()
            spClearAll()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim f As New FrmSearch
        f.Text = "Search Sales Bill"
        f.c1 = "billno"
        f.c2 = "cname"
        f.i1 = "Bill No"
        f.i2 = "Customer Name"
        f.sql = ",bdate as Bill from sales_mas"
        f.Owner = Me
        f.ShowDialog()
        ' If the search closes without a pick, data1 is still Nothing and the box is left empty,
        ' and a picked bill loads only when Enter is pressed.
        TxtBillNo.Text = f.data1
        TxtBillNo.Focus()
    End Sub

    Private Sub TxtBillNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBillNo.KeyDown
        If e.KeyCode = Keys.F1 Then Button2_Click(sender, e)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Dispose()
    End Sub
End Class

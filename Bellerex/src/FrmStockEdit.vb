''' <summary>
''' Lists item_stock rows in a grid, filters them by a prefix of code, name or batch, copies the
''' chosen row into edit boxes and writes edited stock, rate, tax and expiry back. Loading the form
''' and each filter change replace the shared table t and bind the grid to it under the member name
''' "stockedit". Because of this, the selection handler and the Enter key read the same rows the
''' grid shows. Saving checks the three number boxes, updates by code and batch, then runs the
''' filter again.
''' </summary>
Public Class FrmStockEdit
    ''' <summary>
    ''' Replaced on every load or filter, so it always holds the table the grid is currently bound
    ''' to.
    ''' </summary>
    Private t As DataTable
    Private Sub FrmStockEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim s As String = "select * from item_stock order by iname"
        Dim ds As DataSet = CLayer.getDataSet(s)
        ' The name must match the DataMember, because the binding lookup in dg_CurrentCellChanged
        ' uses the same source and member pair.
        ds.Tables(0).TableName = "stockedit"
        t = ds.Tables(0)
        dg.DataSource = ds
        dg.DataMember = "stockedit"
    End Sub

    ''' <summary>
    ''' Reads the row of t that the grid's current row shows, also when the grid has been sorted.
    ''' </summary>
    Private Sub dg_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dg.CurrentCellChanged
        Dim r As Integer = dg.CurrentRowIndex
        ' Guards against an empty grid, where the index is -1, before the bound row is looked up.
        If r >= 0 AndAlso r < t.Rows.Count() Then
            r = t.Rows.IndexOf(CType(dg.BindingContext(dg.DataSource, dg.DataMember).Current, DataRowView).Row)
            TxtICode.Text = t.Rows(r).Item("icode").ToString()
            TxtBatch.Text = t.Rows(r).Item("ibatch").ToString()
            TxtIName.Text = t.Rows(r).Item("iname").ToString()
            TxtSRate.Text = t.Rows(r).Item("mrp").ToString()
            TxtQty.Text = t.Rows(r).Item("cstock").ToString()
            ' The date goes through its string form, so it is parsed with the machine's date
            ' format.
            DtpEDate.Value = CDate(t.Rows(r).Item("edate").ToString())
            TxtTaxP.Text = t.Rows(r).Item("taxp").ToString()
        End If
    End Sub

    Private Sub Txt1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt1.TextChanged
        ' Stays the query when CmbSearch has no selection (-1), so the full list is shown.
        Dim s As String = "select * from item_stock order by iname"
        TxtICode.Text = ""
        TxtBatch.Text = ""
        TxtIName.Text = ""
        TxtSRate.Text = ""
        TxtQty.Text = ""
        TxtTaxP.Text = ""

        ' Doubling single quotes keeps the typed text inside the SQL literal, so O'Neil becomes
        ' O''Neil.
        Dim searchText As String = Replace(Txt1.Text, "'", "''")
        Select Case CmbSearch.SelectedIndex
            Case 0 'icode
                ' Prefix match: typing AB finds AB12 but not XAB.
                s = "select * from item_stock where icode like '" + searchText + "%'  order by icode"
            Case 1 'iname
                s = "select * from item_stock where iname like '" + searchText + "%'  order by iname"
            Case 2 'ibatch
                s = "select * from item_stock where ibatch like '" + searchText + "%'  order by ibatch"

        End Select
        Dim ds As DataSet = CLayer.getDataSet(s)
        ds.Tables(0).TableName = "stockedit"
        t = ds.Tables(0)
        ' Sets source and member in one call, so the grid never binds to a half-set pair.
        dg.SetDataBinding(ds, "stockedit")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
    End Sub

    Private Sub Txt1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt1.KeyPress
        ' Enter takes row 0 of t, which is the first row in the query's order, not necessarily the
        ' first row the grid shows after a sort.
        If Asc(e.KeyChar) = Keys.Enter Then
            If t.Rows.Count > 0 Then
                TxtICode.Text = t.Rows(0).Item("icode").ToString()
                TxtBatch.Text = t.Rows(0).Item("ibatch").ToString()
                TxtIName.Text = t.Rows(0).Item("iname").ToString()
                TxtSRate.Text = t.Rows(0).Item("mrp").ToString()
                TxtQty.Text = t.Rows(0).Item("cstock").ToString()
                DtpEDate.Value = CDate(t.Rows(0).Item("edate").ToString())
                TxtTaxP.Text = t.Rows(0).Item("taxp").ToString()

                dg.Focus()
            Else
                ' With no match the boxes are cleared, but DtpEDate keeps its last value.
                TxtICode.Text = ""
                TxtBatch.Text = ""
                TxtIName.Text = ""
                TxtSRate.Text = ""
                TxtQty.Text = ""
                TxtTaxP.Text = ""

            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The boxes are checked in the order rate, stock, tax. Only the first failing box gets
        ' focus, with its text selected for retyping.
        If Not IsNumeric(TxtSRate.Text) Then
            MsgBox("Selling rate not numeric or empty.", MsgBoxStyle.Exclamation, "Save")
            TxtSRate.SelectAll()
            TxtSRate.Focus()
        ElseIf Not IsNumeric(TxtQty.Text) Then
            MsgBox("Item stock not numeric or empty.", MsgBoxStyle.Exclamation, "Save")
            TxtQty.SelectAll()
            TxtQty.Focus()
        ElseIf Not IsNumeric(TxtTaxP.Text) Then
            MsgBox("Tax percentage not numeric or empty.", MsgBoxStyle.Exclamation, "Save")
            TxtTaxP.SelectAll()
            TxtTaxP.Focus()
        Else
            If MessageBox.Show("Do you want to save ?", "Save Purchase", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' Every row with this icode and ibatch pair gets the same new values.
                ' The numbers are read as IsNumeric checked them, with the machine's separators.
                Dim s As String = "update item_stock set cstock=?,mrp=?,taxp=?,edate=? where icode=? and ibatch=?"
                ' The values are bound by position to the ? markers: stock, rate, tax, date, code,
                ' batch. Only the date part of the picker is sent.
                CLayer.executeUpdate(s, CDbl(TxtQty.Text), CDbl(TxtSRate.Text), CDbl(TxtTaxP.Text), DtpEDate.Value.Date, TxtICode.Text, TxtBatch.Text)
                ' Loads the list again, so the grid shows the saved values.
                Txt1_TextChanged(sender, e)
                TxtICode.Text = ""
                TxtBatch.Text = ""
                TxtIName.Text = ""
                TxtSRate.Text = ""
                TxtQty.Text = ""
                TxtTaxP.Text = ""
            End If
        End If
    End Sub

    Private Sub dg_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles dg.Navigate

    End Sub
End Class

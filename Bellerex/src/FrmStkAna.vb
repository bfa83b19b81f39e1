Imports System.Data.OleDb
Public Class FrmStkAna
    Public type As String
    ''' <summary>
    ''' Search columns, picked by CmbSearch.SelectedIndex, so their order must match that combo's
    ''' items.
    ''' </summary>
    Private cnames() As String = {"icode", "iname"}
    ''' <summary>
    ''' Filter columns, picked by CmbFilter.SelectedIndex both to fill CmbItem and in Button4's
    ''' where clause, so their order must match CmbFilter's items.
    ''' </summary>
    Private cnamef() As String = {"imanu", "imodel", "icateg", "ipack", "psupp", "locn", "taxp"}
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Dispose()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim sql As String
        Dim ds As DataSet
        ' Lists every stock_view row with edate strictly before the chosen date and ignores the
        ' filter and search boxes; the date is wrapped in # as a date literal.
        sql = "select * from stock_view where edate<#" + Format(DtpEDate.Value.Date, "dd-MMM-yyyy") + "#"
        ds = CLayer.getDataSet(sql)
        ' Renaming the table lets SetDataBinding find it by the member name "stkana".
        ds.Tables(0).TableName = "stkana"
        dg.SetDataBinding(ds, "stkana")
    End Sub

    Private Sub CmbFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbFilter.SelectedIndexChanged
        Dim dr As OleDbDataReader = CLayer.exeSelect("select distinct " + cnamef(CmbFilter.SelectedIndex) + " from item_mas order by " + cnamef(CmbFilter.SelectedIndex))
        CmbItem.Items.Clear()
        While dr.Read
            CmbItem.Items.Add(dr(0))
            ' After the loop the first value stays selected; if the query returns nothing, CmbItem
            ' is left empty with no selection.
            CmbItem.SelectedIndex = 0
        End While
        dr.Close()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim sql As String
        Dim ds As DataSet
        ' Any value of type other than "stock" merges rows per item and sums cstock, so two rows
        ' for one icode with 5 and 3 become one row with 8.
        If type = "stock" Then
            ' Quotes are doubled; CmbItem must match exactly, while the search text gets a
            ' trailing %, so "ab" matches any value starting with ab.
            sql = "select * from stock_view where " + cnamef(CmbFilter.SelectedIndex) + " like '" + CmbItem.Text.Replace("'", "''") + "' and " + cnames(CmbSearch.SelectedIndex) + " like '" + TxtSearch.Text.Replace("'", "''") + "%' order by icode"
        Else
            sql = "select icode,iname,imodel,ipack,mrp,imanu,icateg,sum(cstock) as cstock from stock_view where " + cnamef(CmbFilter.SelectedIndex) + " like '" + CmbItem.Text.Replace("'", "''") + "' and " + cnames(CmbSearch.SelectedIndex) + " like '" + TxtSearch.Text.Replace("'", "''") + "%' group by icode,iname,imodel,ipack,mrp,imanu,icateg order by icode"
        End If
        ds = CLayer.getDataSet(sql)
        ds.Tables(0).TableName = "stkana"
        dg.SetDataBinding(ds, "stkana")
    End Sub

    Private Sub FrmStkAna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting this raises CmbFilter_SelectedIndexChanged, which fills CmbItem before any
        ' search runs.
        CmbFilter.SelectedIndex = 0
        CmbSearch.SelectedIndex = 0
    End Sub
End Class

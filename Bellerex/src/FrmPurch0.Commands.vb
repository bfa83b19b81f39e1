' Runs the purchase bill form's commands: saving, previewing, closing, loading a bill through a
' search dialog, clearing the item entry fields and recalculating item amounts. Saving goes
' through spSave, which checks the bill number, supplier, paid amount and that table t has rows.
' It then calls spSaveBill or spEditBill depending on editmode. Print preview works only while
' editmode is set.
Partial Public Class FrmPurch0
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both the menu item and BtnSave come here, so TrialCheck runs with the current month and year
    ''' before every save attempt.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click, BtnSave.Click
        TrialCheck(Today.Month, Today.Year)
        spSave()
    End Sub

    Sub spSave()
        ' Each check stops at the first failure and moves focus to the field to correct; a missing
        ' supplier name focuses the code box instead.
        If Trim(TxtBillNo.Text) = "" Then
            MessageBox.Show("Enter the purchase bill no", "Save Purchase", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtBillNo.Focus()
            Exit Sub
        End If
        If Trim(TxtSName.Text) = "" Then
            MessageBox.Show("Select supplier", "Save Purchase", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtSCode.Focus()
            Exit Sub
        End If
        ' IsNumeric fails on empty text, so a zero payment must be typed.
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

        If Not editmode Then
            spSaveBill()
        Else
            spEditBill()
        End If

    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        If editmode Then
            PDoc.PrinterSettings = PDlg.PrinterSettings
            PPv.Document = PDoc
            PPv.Refresh()
            PPv.Text = "Purchase Bill"
            PPv.ShowDialog()
        End If
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Dispose()
    End Sub

    Private Sub BtnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoad.Click
        Dim F As New FrmSearch
        F.Text = "Search Purchase Bill"
        F.c1 = "billno"
        F.c2 = "sname"
        F.i1 = "Bill No"
        F.i2 = "Supplier Name"
        F.sql = ",bdate as Bill from purch_mas"
        F.Owner = Me
        F.ShowDialog()
        TxtBillNo.Text = F.data1
        F.Dispose()
        TxtBillNo.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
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
        TxtDisc.Text = ""
        TxtFree.Text = ""
        Try
            ' The next serial is the last row's slno plus one, so a last slno of 4 gives 5; when t
            ' is empty, index -1 throws and the catch starts at 1.
            TxtSlno.Text = t.Rows(t.Rows.Count - 1).Item("slno") + 1
        Catch ex As Exception
            TxtSlno.Text = 1
        End Try
        TxtICode.Focus()
    End Sub

    Private Sub TxtIRate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtIRate.TextChanged, TxtQty.TextChanged, TxtDisc.TextChanged, TxtTaxP.TextChanged
        ' Val reads non-numeric text as 0. Rate 50, qty 3, discount 10, tax 5 give gross 150, net
        ' 140, tax 7, total 147.
        TxtGross.Text = Val(TxtIRate.Text) * Val(TxtQty.Text)
        TxtNet.Text = Val(TxtGross.Text) - Val(TxtDisc.Text)
        TxtTaxAmt.Text = Math.Round(Val(TxtNet.Text) * Val(TxtTaxP.Text) / 100, 2)
        TxtTotAmt.Text = Val(TxtNet.Text) + Val(TxtTaxAmt.Text)
    End Sub
End Class

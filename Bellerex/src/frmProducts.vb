' Lets the user add or edit one product row in item_mas. Load fills the combo boxes with existing
' distinct values, and Find loads a row by its code. Button1_Click validates the fields and builds
' an insert or update from the form's Tag. It runs the statement through CLayer and builds a
' ListViewItem, which is appended to parent1's list in add mode; in edit mode the form closes
' instead. showWindow1 shows the form modally and, once it closes, returns a list item built from
' whatever the controls then hold.
Option Explicit On 

Imports CtrlLib
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmProducts
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds the row built by the last successful save. Load resets it to Nothing, so after the
    ''' dialog closes a caller can tell whether anything was saved.
    ''' </summary>
    Public LVI As System.Windows.Forms.ListViewItem

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Enter steps focus through manufacturer, model, category and location, then tax percent. The
    ''' pack and supplier boxes are outside this chain.
    ''' </summary>
    Private Sub EnterKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CmbIManu.KeyPress, CmbIModel.KeyPress, CmbCateg.KeyPress, CmbLoc.KeyPress
        If Microsoft.VisualBasic.Asc(e.KeyChar) = Keys.Enter Then
            If sender Is CmbIManu Then
                CmbIModel.Focus()
            ElseIf sender Is CmbIModel Then
                CmbCateg.Focus()
            ElseIf sender Is CmbCateg Then
                CmbLoc.Focus()
            ElseIf sender Is CmbLoc Then
                TxtTaxP.Focus()
            End If
        End If
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close() ' Mono: a modal dialog disposed without Close leaves its owner disabled
        Me.Dispose(True)
    End Sub

    ''' <summary>
    ''' Read only by an add-mode save, which appends to its v1 list, so it must be assigned before
    ''' the user saves a new item.
    ''' </summary>
    Public parent1 As frmProductManager

    Private Sub frmProducts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rd As OleDbDataReader
        ' Cleared here so a dialog closed without saving leaves LVI as Nothing.
        Me.LVI = Nothing
        ' Distinct values in sorted order give one suggestion per existing value. Typed values are
        ' still accepted and are added to these lists after a save.
        rd = CLayer.exeSelect("select distinct imanu from item_mas order by imanu")
        CmbIManu.Items.Clear()
        While rd.Read
            CmbIManu.Items.Add(rd(0))
        End While
        rd = CLayer.exeSelect("select distinct imodel from item_mas order by imodel")
        CmbIModel.Items.Clear()
        While rd.Read
            CmbIModel.Items.Add(rd(0))
        End While
        rd = CLayer.exeSelect("select distinct locn from item_mas order by locn")
        CmbLoc.Items.Clear()
        While rd.Read
            CmbLoc.Items.Add(rd(0))
        End While
        rd = CLayer.exeSelect("select distinct icateg from item_mas order by icateg")
        CmbCateg.Items.Clear()
        While rd.Read
            CmbCateg.Items.Add(rd(0))
        End While
        rd = CLayer.exeSelect("select distinct ipack from item_mas order by ipack")
        CmbPack.Items.Clear()
        While rd.Read
            CmbPack.Items.Add(rd(0))
        End While
        ' Suppliers come from supp_mas, not from item_mas. Unlike the other boxes, this list is
        ' not extended with typed values after a save.
        rd = CLayer.exeSelect("select scode from supp_mas order by scode")
        CmbSupp.Items.Clear()
        While rd.Read
            CmbSupp.Items.Add(rd(0))
        End While
    End Sub
    Public Sub Find(ByVal x As String)
        Dim rd As OleDbDataReader
        ' Quotes are doubled before the code is embedded, so O'Neil becomes 'O''Neil' in the SQL
        ' text.
        rd = CLayer.exeSelect("select * from item_mas where icode='" & Replace(x, "'", "''") & "'")
        If rd.Read Then
            ' The code box takes the argument as passed, not the stored value.
            TxtICode.Text = x
            CmbLoc.Text = rd("locn")
            CmbIManu.Text = rd("imanu")
            CmbIModel.Text = rd("imodel")
            TxtTaxP.Text = rd("taxp")
            TxtMStock.Text = rd("mstock")
            TxtMrp.Text = rd("mrp")
            CmbCateg.Text = rd("icateg")
            CmbPack.Text = rd("ipack")
            CmbSupp.Text = rd("psupp")
            TxtIDesc.Text = rd("iname")
            ' Only the caption changes here; the save handler chooses insert or update from
            ' Me.Tag.
            BtnSave.Text = "Edit"
        Else
            MsgBox("Item not found ", MsgBoxStyle.Exclamation, "Find")
        End If
    End Sub

    ''' <summary>
    ''' Resets the code, description and numeric boxes. The combo selections are left alone, so the
    ''' next entry can reuse them.
    ''' </summary>
    Public Sub Clear()
        BtnSave.Text = "Add"
        TxtICode.Text = ""
        TxtIDesc.Text = ""
        TxtMrp.Text = ""
        TxtMStock.Text = ""
        TxtTaxP.Text = ""
        TxtICode.Focus()
    End Sub

    ''' <summary>
    ''' Saves the product. Code, description, model, manufacturer, category and pack are required
    ''' and are checked in that order; the first empty one gets focus. Minimum stock, location and
    ''' supplier may be skipped after a confirmation.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim s1 As String, s2 As String
        If Trim(TxtICode.Text) = "" Then
            MsgBox("Enter the Item code", MsgBoxStyle.Information, "Save")
            TxtICode.Focus()
            Return
        End If
        If Trim(TxtIDesc.Text) = "" Then
            MsgBox("Enter the Item Description", MsgBoxStyle.Information, "Save")
            TxtIDesc.Focus()
            Return
        End If
        If Trim(CmbIModel.Text) = "" Then
            MsgBox("Select the Item Method", MsgBoxStyle.Information, "Save")
            CmbIModel.Focus()
            Return
        End If
        If Trim(CmbIManu.Text) = "" Then
            MsgBox("Select the Item manufacturer", MsgBoxStyle.Information, "Save")
            CmbIManu.Focus()
            Return
        End If
        If Trim(CmbCateg.Text) = "" Then
            MsgBox("Select or enter the Item category", MsgBoxStyle.Information, "Save")
            CmbCateg.Focus()
            Return
        End If
        If Trim(CmbPack.Text) = "" Then
            MsgBox("Select or enter the Item Pack Details", MsgBoxStyle.Information, "Save")
            CmbPack.Focus()
            Return
        End If
        If Trim(TxtMStock.Text) = "" Then
            If MsgBox("Continue with out minimum stock", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Save") = MsgBoxResult.Yes Then
                ' Skipping minimum stock stores 0, and skipping location or supplier stores "Nil".
                TxtMStock.Text = 0
            Else
                TxtMStock.Focus()
                Return
            End If
        End If
        If Trim(CmbLoc.Text) = "" Then
            If MsgBox("Continue with out item location", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Save") = MsgBoxResult.Yes Then
                CmbLoc.Text = "Nil"
            Else
                CmbLoc.Focus()
                Return
            End If
        End If
        If Trim(CmbSupp.Text) = "" Then
            If MsgBox("Continue with a supplier for this product ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Save") = MsgBoxResult.Yes Then
                CmbSupp.Text = "Nil"
            Else
                CmbSupp.Focus()
                Return
            End If
        End If
        ' Me.Tag, not the button caption, picks the statement; any other Tag value returns without
        ' saving.
        If Me.Tag = "Add" Then
            s1 = "Do you want to add new item ?"
            ' Values are positional, so their order must match the table's columns: code, name,
            ' model, manufacturer, min stock, tax, MRP, location, pack, category, supplier. Val
            ' turns "12abc" into 12 and blank text into 0. The location is stored upper-cased.
            s2 = "insert into item_mas values('" & Replace(Trim(TxtICode.Text), "'", "''") & "','" & Replace(TxtIDesc.Text, "'", "''") & "','" & Replace(CmbIModel.Text, "'", "''") & "','" & Replace(CmbIManu.Text, "'", "''") & "'," & Val(TxtMStock.Text) & "," & Val(TxtTaxP.Text) & "," & Val(TxtMrp.Text) & ",'" & Replace(UCase(CmbLoc.Text), "'", "''") & "','" & Replace(Trim(CmbPack.Text), "'", "''") & "','" & Replace(Trim(CmbCateg.Text), "'", "''") & "','" & Replace(Trim(CmbSupp.Text), "'", "''") & "')"
        ElseIf Me.Tag = "Edit" Then
            s1 = "Do you want to save changes ?"
            ' The code is used only in the where clause and is never changed by an edit.
            s2 = "update item_mas set iname='" & Replace(Trim(TxtIDesc.Text), "'", "''") & "',imodel='" & Replace(Trim(CmbIModel.Text), "'", "''") & "',imanu='" & Replace(Trim(CmbIManu.Text), "'", "''") & "',mstock=" & Val(TxtMStock.Text) & ",taxp=" & Val(TxtTaxP.Text) & ",mrp=" & Val(TxtMrp.Text) & ",locn='" & Replace(UCase(CmbLoc.Text), "'", "''") & "',ipack='" & Replace(Trim(CmbPack.Text), "'", "''") & "',icateg='" & Replace(Trim(CmbCateg.Text), "'", "''") & "',psupp='" & Replace(Trim(CmbSupp.Text), "'", "''") & "' where icode='" & Replace(TxtICode.Text, "'", "''") & "'"
        Else
            Return
        End If
        Try
            If MsgBox(s1, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Save") = MsgBoxResult.Yes Then
                CLayer.executeUpdate(s2)
                ' Newly typed values join their drop-downs so later entries in this session offer
                ' them.
                If CmbIModel.Items.Contains(CmbIModel.Text) = False Then
                    CmbIModel.Items.Add(CmbIModel.Text)
                End If
                If CmbIManu.Items.Contains(CmbIManu.Text) = False Then
                    CmbIManu.Items.Add(CmbIManu.Text)
                End If
                If CmbLoc.Items.Contains(CmbLoc.Text) = False Then
                    CmbLoc.Items.Add(CmbLoc.Text)
                End If
                If CmbCateg.Items.Contains(CmbCateg.Text) = False Then
                    CmbCateg.Items.Add(CmbCateg.Text)
                End If
                If CmbPack.Items.Contains(CmbPack.Text) = False Then
                    CmbPack.Items.Add(CmbPack.Text)
                End If
                ' The column order is the parent list's: code, description, method, pack, MRP,
                ' category, manufacturer, supplier, tax, min stock, location.
                Me.LVI = New System.Windows.Forms.ListViewItem(TxtICode.Text)
                Me.LVI.SubItems.Add(TxtIDesc.Text)
                Me.LVI.SubItems.Add(CmbIModel.Text)
                Me.LVI.SubItems.Add(CmbPack.Text)
                ' The MRP is shown formatted, for example 1234.5 becomes "1,234.50".
                Me.LVI.SubItems.Add(Format(Val(TxtMrp.Text), "##,###.00"))
                Me.LVI.SubItems.Add(CmbCateg.Text)
                Me.LVI.SubItems.Add(CmbIManu.Text)
                Me.LVI.SubItems.Add(CmbSupp.Text)
                Me.LVI.SubItems.Add(TxtTaxP.Text)
                Me.LVI.SubItems.Add(TxtMStock.Text)
                Me.LVI.SubItems.Add(CmbLoc.Text)
                TxtICode.Focus()
                ' After an edit the form closes and the caller reads LVI. After an add the form
                ' stays open with its fields filled, and the row goes straight into the parent
                ' list.
                If Me.Tag = "Edit" Then
                    Close()
                    Dispose(True)
                Else
                    Me.parent1.v1.Items.Add(Me.LVI)
                End If
            End If
        Catch ex As OleDb.OleDbException
            ' This error code is reported as a duplicate item code and focus returns to the code
            ' box. Any other OleDb error just shows its numeric code.
            Select Case ex.ErrorCode
                Case -2147467259
                    MsgBox("Already existing item code.", MsgBoxStyle.Exclamation, "Save")
                    TxtICode.Focus()
                Case Else
                    MsgBox(ex.ErrorCode)
            End Select
        End Try
    End Sub

    ''' <summary>
    ''' Blocks until the form closes, then builds an item from the current control values even if
    ''' nothing was saved. Its column order differs from LVI's: it has no pack column and an
    ''' unformatted MRP. The form is disposed before the item is returned.
    ''' </summary>
    Public Function showWindow1() As ListViewItem
        Me.ShowDialog()
        Dim x As ListViewItem
        x = New System.Windows.Forms.ListViewItem(TxtICode.Text)
        x.SubItems.Add(TxtIDesc.Text)
        x.SubItems.Add(CmbCateg.Text)
        x.SubItems.Add(CmbIManu.Text)
        x.SubItems.Add(CmbIModel.Text)
        x.SubItems.Add(CmbSupp.Text)
        x.SubItems.Add(TxtMrp.Text)
        x.SubItems.Add(TxtTaxP.Text)
        x.SubItems.Add(TxtMStock.Text)
        x.SubItems.Add(CmbLoc.Text)
        Me.Dispose()
        Return x
    End Function
End Class

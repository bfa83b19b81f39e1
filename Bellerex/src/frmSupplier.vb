' Maintains supplier and customer master records in one form, switching between the supp_mas and
' cust_mas tables on frmType. personSetUp sets txt, which every caption and message concatenates,
' and fills the Place and Category lists from the chosen table. A record is looked up by code:
' Enter in the code box, F1, the search button, or find. That lookup fills the fields, and the
' Enter path switches the save mode to Edit, while any change to the code box switches it back to
' Add. Two save paths build the same INSERT or UPDATE text through SqlText and run it with
' CLayer.executeUpdate: BtnSave_Click reads the button caption, and Button1_Click reads Me.Tag and
' also builds a list row.
Imports System.Data.OleDb

Public Class FrmSupplier

    ''' <summary>
    ''' Configures the form for frmType. For Supplier or Customer it reloads both combo lists with
    ''' the sorted distinct splace and scateg values from that type's table, so places and
    ''' categories used before can be picked again. Any other value leaves the lists as they were
    ''' and sets txt to an empty string, so the captions read just " Register" and " Code :".
    ''' </summary>
    Sub personSetUp()
        Select Case frmType
            Case PersonType.Supplier
                txt = "Supplier"
                Label6.Text = "Supplier Category"

                ' Each reader is read to the end and closed before x is reused for the next query.
                Dim x As OleDbDataReader = CLayer. _
                        exeSelect("select distinct splace from supp_mas order by splace")
                CmbPlace.Items.Clear()
                While x.Read

                    CmbPlace.Items.Add(x(0))
                End While
                x.Close()

                x = CLayer. _
                        exeSelect("select distinct scateg from supp_mas order by scateg")
                CmbCateg.Items.Clear()
                While x.Read

                    CmbCateg.Items.Add(x(0))
                End While
                x.Close()

                ' Only supplier mode recolours the group box and the form; customer mode keeps the
                ' existing colours.
                Me.GroupBox1.BackColor = Color.IndianRed
                Me.GroupBox1.ForeColor = Color.Khaki
                Me.BackColor = Color.IndianRed

            Case PersonType.Customer
                Dim x As OleDbDataReader = CLayer. _
                        exeSelect("select distinct splace from cust_mas order by splace")
                CmbPlace.Items.Clear()
                While x.Read

                    CmbPlace.Items.Add(x(0))
                End While
                x.Close()

                x = CLayer. _
                        exeSelect("select distinct scateg from cust_mas order by scateg")
                CmbCateg.Items.Clear()
                While x.Read

                    CmbCateg.Items.Add(x(0))
                End While
                x.Close()

                txt = "Customer"
                ' The save validation builds its category prompt from Label6.Text, so in customer
                ' mode the prompt asks for the executive name.
                Label6.Text = "Executive Name"
            Case Else
                txt = ""
        End Select
        ' Captions are set after the Select so that every branch, including the fallback, gets
        ' labels built from txt.
        Me.Text = txt + " Register"
        L1.Text = txt + " Code :"
        L2.Text = txt + " Name :"
        L3.Text = "Address :"
        L4.Text = "Phone :"
        L5.Text = "E-Mail :"
        L6.Text = "TIN :"

    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal; for example it's
    ''' becomes it''s, which the engine reads back as it's. Every user-entered value placed in SQL
    ''' in this form passes through here.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Sub CmbSCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = Keys.Enter Then TxtSName.Focus()
    End Sub

    ''' <summary>
    ''' Checks the fields in form order and stops at the first blank one, focusing it. E-mail is the
    ''' only field that may be left empty. The button caption, which the lookup and TextChanged
    ''' handlers set, chooses between an INSERT (Add) and an UPDATE keyed on scode (Edit). After a
    ''' confirmed save every field is cleared, and a new place or category is kept in its combo
    ''' list.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Dim str, msg As String
        ' Because of Trim, a value made only of spaces counts as blank. The stored values are not
        ' trimmed, except the place on insert.
        If Trim(TxtSCode.Text) = "" Then
            MsgBox("Enter the " + txt + " code", vbInformation, "Save")
            TxtSCode.Focus()
        ElseIf Trim(TxtSName.Text) = "" Then
            MsgBox("Enter the " & txt & " Name", vbInformation, "Save")
            TxtSName.Focus()
        ElseIf Trim(TxtSAddr.Text) = "" Then
            MsgBox("Enter the " + txt + " address", vbInformation, "Save")
            TxtSAddr.Focus()
        ElseIf Trim(CmbPlace.Text) = "" Then
            MsgBox("Enter the Place", vbInformation, "Save")
            CmbPlace.Focus()
        ElseIf Trim(TxtSPhone.Text) = "" Then
            MsgBox("Enter the phone number", vbInformation, "Save")
            TxtSPhone.Focus()
        ElseIf Trim(TxtTinNo.Text) = "" Then
            MsgBox("Enter the Tax Identification Number(TIN)", vbInformation, "Save")
            TxtTinNo.Focus()
        ElseIf Trim(TxtPName.Text) = "" Then
            MsgBox("Enter the Contact Person's Name", vbInformation, "Save")
            TxtPName.Focus()
        ElseIf Trim(TxtPDesig.Text) = "" Then
            MsgBox("Enter the Contact Person's Designation", vbInformation, "Save")
            TxtPDesig.Focus()
        ElseIf Trim(TxtPAddr.Text) = "" Then
            MsgBox("Enter the Contact Person's Address", vbInformation, "Save")
            TxtPAddr.Focus()
        ElseIf Trim(TxtPPhone.Text) = "" Then
            MsgBox("Enter the Contact Person's Phone Number", vbInformation, "Save")
            TxtPPhone.Focus()
        ElseIf Trim(CmbCateg.Text) = "" Then
            MsgBox("Enter the " + Label6.Text, vbInformation, "Save")
            CmbCateg.Focus()
        Else
            If Trim(TxtSEMail.Text) = "" Then
                ' Yes writes Nil into the box itself, so Nil is saved and shown again on lookup.
                ' No returns with focus on the e-mail box and saves nothing.
                If MsgBox("Continue with out E-mail id ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Save") = MsgBoxResult.Yes Then
                    TxtSEMail.Text = "Nil"
                Else

                    TxtSEMail.Focus()
                    Exit Sub

                End If
            End If
            ' The mode is read from the caption text, so any caption other than exactly Add or
            ' Edit falls through to the final error branch without saving.
            If BtnSave.Text = "Add" Then

                If frmType = PersonType.Supplier Then
                    ' There is no column list, so the twelve values must match the column order of
                    ' supp_mas. That order is code, name, address, place, phone, e-mail, TIN,
                    ' contact name, designation, contact address, contact phone and category.
                    str = "insert into supp_mas values('" & SqlText(TxtSCode.Text) & "','" & SqlText(TxtSName.Text) & "','" _
            & SqlText(TxtSAddr.Text) & "','" & SqlText(Trim(CmbPlace.Text)) & "','" & SqlText(TxtSPhone.Text) & "','" _
            & SqlText(TxtSEMail.Text) & "','" & SqlText(TxtTinNo.Text) & "','" & SqlText(TxtPName.Text) _
            & "','" & SqlText(TxtPDesig.Text) & "','" & SqlText(TxtPAddr.Text) & "','" _
            & SqlText(TxtPPhone.Text) & "','" & SqlText(CmbCateg.Text) & "')"

                    msg = "Do you want to add new " & txt & " ?"

                ElseIf frmType = PersonType.Customer Then
                    ' Same value order as the supplier insert, so cust_mas must have the same
                    ' column layout.
                    str = "insert into cust_mas values('" & SqlText(TxtSCode.Text) & "','" & SqlText(TxtSName.Text) & "','" _
            & SqlText(TxtSAddr.Text) & "','" & SqlText(Trim(CmbPlace.Text)) & "','" & SqlText(TxtSPhone.Text) & "','" _
            & SqlText(TxtSEMail.Text) & "','" & SqlText(TxtTinNo.Text) & "','" & SqlText(TxtPName.Text) _
            & "','" & SqlText(TxtPDesig.Text) & "','" & SqlText(TxtPAddr.Text) & "','" _
            & SqlText(TxtPPhone.Text) & "','" & SqlText(CmbCateg.Text) & "')"

                    msg = "Do you want to add new " & txt & " ?"

                Else
                    MsgBox("Error 1sql0msg0")
                    Exit Sub
                End If
            ElseIf BtnSave.Text = "Edit" Then


                If frmType = PersonType.Supplier Then
                    ' The code appears only in the WHERE clause, so an edit can change every field
                    ' except the code itself.
                    str = "update supp_mas set sname='" & SqlText(TxtSName.Text) & "',saddr='" _
            & SqlText(TxtSAddr.Text) & "',splace='" & SqlText(CmbPlace.Text) & "',sphone='" & SqlText(TxtSPhone.Text) & "',semail='" _
            & SqlText(TxtSEMail.Text) & "',stinno='" & SqlText(TxtTinNo.Text) & "',pname='" & SqlText(TxtPName.Text) _
            & "',pdesig='" & SqlText(TxtPDesig.Text) & "',paddr='" & SqlText(TxtPAddr.Text) & "',pphone='" _
            & SqlText(TxtPPhone.Text) & "',scateg='" & SqlText(CmbCateg.Text) & "'" & " where scode='" & SqlText(TxtSCode.Text) & "'"

                    msg = "Do you want to edit " & txt & " details ?"

                ElseIf frmType = PersonType.Customer Then

                    str = "update cust_mas set sname='" & SqlText(TxtSName.Text) & "',saddr='" _
            & SqlText(TxtSAddr.Text) & "',splace='" & SqlText(CmbPlace.Text) & "',sphone='" & SqlText(TxtSPhone.Text) & "',semail='" _
            & SqlText(TxtSEMail.Text) & "',stinno='" & SqlText(TxtTinNo.Text) & "',pname='" & SqlText(TxtPName.Text) _
            & "',pdesig='" & SqlText(TxtPDesig.Text) & "',paddr='" & SqlText(TxtPAddr.Text) & "',pphone='" _
            & SqlText(TxtPPhone.Text) & "',scateg='" & SqlText(CmbCateg.Text) & "'" & " where scode='" & SqlText(TxtSCode.Text) & "'"

                    msg = "Do you want to edit " & txt & " details ?"

                Else
                    MsgBox("Error 2sql0msg0")
                    Exit Sub
                End If
            Else
                MsgBox("Error 3sql0msg0")
                Exit Sub
            End If
            ' Fields are cleared only if the user confirms and executeUpdate returns without
            ' throwing, so the typed values survive a declined or failed save.
            Try
                If MsgBox(msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Save") = MsgBoxResult.Yes Then

                    CLayer.executeUpdate(str)

                    TxtSCode.Text = ""
                    TxtSName.Text = ""
                    TxtSAddr.Text = ""
                    TxtSPhone.Text = ""
                    TxtSEMail.Text = ""
                    TxtTinNo.Text = ""
                    TxtPName.Text = ""
                    TxtPAddr.Text = ""
                    TxtPPhone.Text = ""
                    TxtPDesig.Text = ""

                    ' This check runs before the combo text is cleared, so a newly typed place
                    ' stays available as a list item for the next entries. Contains keeps the list
                    ' free of duplicates.
                    If (CmbPlace.Items.Contains(CmbPlace.Text) = False) Then
                        CmbPlace.Items.Add(CmbPlace.Text)
                    End If
                    CmbPlace.Text = ""
                    If (CmbCateg.Items.Contains(CmbCateg.Text) = False) Then
                        CmbCateg.Items.Add(CmbCateg.Text)
                    End If
                    CmbCateg.Text = ""
                    TxtSCode.Focus()
                End If
            Catch ex As OleDbException
                Dim errCode As Integer = ex.ErrorCode
                ' Only this ErrorCode value is reported as an existing code. Any other OleDb error
                ' shows just its numeric code.
                If errCode = -2147467259 Then
                    MsgBox("Already existing " & txt & " code.", MsgBoxStyle.Exclamation, "Save")
                    TxtSCode.Focus()
                Else
                    MsgBox(ex.ErrorCode)
                End If
            End Try
        End If
    End Sub

    Private Sub FrmSupplier_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Opens FrmSearch modally over the scode and sname columns of the current table and copies its
    ''' data1 into the code box. Changing that text raises TextChanged, so the mode returns to Add
    ''' until Enter loads the record.
    ''' </summary>
    Private Sub BtnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        Dim a As New FrmSearch
        a.c1 = "scode"
        a.c2 = "sname"
        If frmType = PersonType.Supplier Then
            a.Text = "Search Supplier"
            a.i1 = "Supplier Code"
            a.i2 = "Supplier Name"
            ' Only the FROM fragment is passed, with spaces on both sides.
            a.sql = " from supp_mas "
        Else
            a.Text = "Search Customer"
            a.i1 = "Customer Code"
            a.i2 = "Customer Name"
            a.sql = " from cust_mas "
        End If
        a.Owner = Me
        a.ShowDialog()
        TxtSCode.Text = a.data1
        TxtSCode.Focus()

    End Sub

    ''' <summary>
    ''' F1 opens the same search dialog as the search button. Enter looks up the typed code and
    ''' either fills the form and switches to Edit, or reports that the code was not found and stays
    ''' in Add.
    ''' </summary>
    Private Sub TxtSCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtSCode.KeyDown
        If e.KeyCode = Keys.F1 Then
            Dim a As New FrmSearch
            a.c1 = "scode"
            a.c2 = "sname"
            If frmType = PersonType.Supplier Then
                a.Text = "Search Supplier"
                a.i1 = "Supplier Code"
                a.i2 = "Supplier Name"
                a.sql = " from supp_mas "
            Else
                a.Text = "Search Customer"
                a.i1 = "Customer Code"
                a.i2 = "Customer Name"
                a.sql = " from cust_mas "
            End If
            a.Owner = Me
            a.ShowDialog()
            TxtSCode.Text = a.data1
            TxtSCode.Focus()
        ElseIf e.KeyCode = Keys. _
        Enter Then
            Dim x As System.Data.OleDb.OleDbDataReader = Nothing
            If frmType = PersonType.Supplier Then
                x = CLayer.exeSelect("select * from supp_mas where scode='" & SqlText(TxtSCode.Text) & "'")
            ElseIf frmType = PersonType.Customer Then
                x = CLayer.exeSelect("select * from cust_mas where scode='" & SqlText(TxtSCode.Text) & "'")
            End If

            ' Only the first matching row is read. Columns are fetched by name, so their order in
            ' the table does not matter here.
            If x.Read Then
                TxtSName.Text = x.Item("sname")
                TxtSAddr.Text = x.Item("saddr")
                CmbPlace.Text = x.Item("splace")
                CmbCateg.Text = x.Item("scateg")
                TxtSPhone.Text = x.Item("sphone")
                TxtSEMail.Text = x.Item("semail")
                TxtTinNo.Text = x.Item("stinno")
                TxtPName.Text = x.Item("pname")
                TxtPAddr.Text = x.Item("paddr")
                TxtPPhone.Text = x.Item("pphone")
                TxtPDesig.Text = x.Item("pdesig")
                ' Set after the fields are loaded, so the next save updates this record. Any later
                ' change to the code box resets the mode to Add through TextChanged.
                BtnSave.Text = "Edit"
                TxtSName.Focus()
            Else
                MsgBox(txt + " not found ", MsgBoxStyle.Exclamation, "Find")
                BtnSave.Text = "Add"
                TxtSCode.Focus()
            End If
            x.Close()
        End If

    End Sub

    Private Sub BtnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClose.Click

        Me.Close() ' Mono: a modal dialog disposed without Close leaves its owner disabled
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Any change to the code, typed or assigned, returns the form to Add mode, so Edit only
    ''' follows a fresh Enter lookup.
    ''' </summary>
    Private Sub TxtSCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSCode.TextChanged
        BtnSave.Text = "Add"
    End Sub


    ''' <summary>
    ''' Empties every entry box and both combo texts, leaves the combo item lists untouched, and
    ''' forces Add mode.
    ''' </summary>
    Private Sub BtnNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnNew.Click
        TxtSCode.Text = ""
        TxtSName.Text = ""
        TxtSAddr.Text = ""
        TxtSPhone.Text = ""
        TxtSEMail.Text = ""
        TxtTinNo.Text = ""
        TxtPName.Text = ""
        TxtPAddr.Text = ""
        TxtPPhone.Text = ""
        TxtPDesig.Text = ""
        CmbPlace.Text = ""
        CmbCateg.Text = ""
        BtnSave.Text = "Add"
        TxtSCode.Focus()
    End Sub
    ''' <summary>
    ''' Empties the entry boxes and combo texts but not the combo item lists or the save mode.
    ''' Button1_Click calls it after a save.
    ''' </summary>
    Sub Clear()
        TxtSCode.Text = ""
        TxtSName.Text = ""
        TxtSAddr.Text = ""
        TxtSPhone.Text = ""
        TxtSEMail.Text = ""
        TxtTinNo.Text = ""
        TxtPName.Text = ""
        TxtPAddr.Text = ""
        TxtPPhone.Text = ""
        TxtPDesig.Text = ""
        CmbPlace.Text = ""
        CmbCateg.Text = ""

    End Sub

    ''' <summary>
    ''' Loads the record with code x into the form, including TxtSCode itself, since the code
    ''' arrives as a parameter rather than from the box. It does not touch Me.Tag, which
    ''' Button1_Click reads. Assigning TxtSCode still raises TextChanged, which sets the BtnSave
    ''' caption to Add.
    ''' </summary>
    Sub find(ByVal x As String)
        Dim dr As OleDbDataReader = Nothing
        If frmType = PersonType.Supplier Then
            dr = CLayer.exeSelect("select * from supp_mas where scode='" & SqlText(x) & "'")
        ElseIf frmType = PersonType.Customer Then
            dr = CLayer.exeSelect("select * from cust_mas where scode='" & SqlText(x) & "'")
        End If
        If dr.Read Then
            TxtSCode.Text = dr.Item("scode")
            TxtSName.Text = dr.Item("sname")
            TxtSAddr.Text = dr.Item("saddr")
            CmbPlace.Text = dr.Item("splace")
            CmbCateg.Text = dr.Item("scateg")
            TxtSPhone.Text = dr.Item("sphone")
            TxtSEMail.Text = dr.Item("semail")
            TxtTinNo.Text = dr.Item("stinno")
            TxtPName.Text = dr.Item("pname")
            TxtPAddr.Text = dr.Item("paddr")
            TxtPPhone.Text = dr.Item("pphone")
            TxtPDesig.Text = dr.Item("pdesig")
            TxtSName.Focus()
        Else
            MsgBox(txt + " not found ", MsgBoxStyle.Exclamation, "Find")
        End If
        dr.Close()
    End Sub

    ''' <summary>
    ''' Runs the same validation and SQL as BtnSave_Click, but takes the mode from Me.Tag. After a
    ''' confirmed save it builds a ListViewItem and clears the fields. In Edit mode it then closes
    ''' and disposes the form; otherwise it appends the item to parent1.v1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim str, msg As String
        If Trim(TxtSCode.Text) = "" Then
            MsgBox("Enter the " + txt + " code", vbInformation, "Save")
            TxtSCode.Focus()
        ElseIf Trim(TxtSName.Text) = "" Then
            MsgBox("Enter the " & txt & " Name", vbInformation, "Save")
            TxtSName.Focus()
        ElseIf Trim(TxtSAddr.Text) = "" Then
            MsgBox("Enter the " & txt & " address", vbInformation, "Save")
            TxtSAddr.Focus()
        ElseIf Trim(CmbPlace.Text) = "" Then
            MsgBox("Enter the Place", vbInformation, "Save")
            CmbPlace.Focus()
        ElseIf Trim(TxtSPhone.Text) = "" Then
            MsgBox("Enter the phone number", vbInformation, "Save")
            TxtSPhone.Focus()
        ElseIf Trim(TxtTinNo.Text) = "" Then
            MsgBox("Enter the Tax Identification Number(TIN)", vbInformation, "Save")
            TxtTinNo.Focus()
        ElseIf Trim(TxtPName.Text) = "" Then
            MsgBox("Enter the Contact Person's Name", vbInformation, "Save")
            TxtPName.Focus()
        ElseIf Trim(TxtPDesig.Text) = "" Then
            MsgBox("Enter the Contact Person's Designation", vbInformation, "Save")
            TxtPDesig.Focus()
        ElseIf Trim(TxtPAddr.Text) = "" Then
            MsgBox("Enter the Contact Person's Address", vbInformation, "Save")
            TxtPAddr.Focus()
        ElseIf Trim(TxtPPhone.Text) = "" Then
            MsgBox("Enter the Contact Person's Phone Number", vbInformation, "Save")
            TxtPPhone.Focus()
        ElseIf Trim(CmbCateg.Text) = "" Then
            MsgBox("Enter the " + Label6.Text, vbInformation, "Save")
            CmbCateg.Focus()
        Else
            If Trim(TxtSEMail.Text) = "" Then
                If MsgBox("Continue with out E-mail id ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Save") = MsgBoxResult.Yes Then
                    TxtSEMail.Text = "Nil"
                Else

                    TxtSEMail.Focus()
                    Exit Sub

                End If
            End If

            ' Me.Tag must be exactly Add or Edit before a save; any other value ends in the final
            ' error branch and nothing is saved.
            If Me.Tag = "Add" Then

                If frmType = PersonType.Supplier Then
                    str = "insert into supp_mas values('" & SqlText(TxtSCode.Text) & "','" & SqlText(TxtSName.Text) & "','" _
            & SqlText(TxtSAddr.Text) & "','" & SqlText(Trim(CmbPlace.Text)) & "','" & SqlText(TxtSPhone.Text) & "','" _
            & SqlText(TxtSEMail.Text) & "','" & SqlText(TxtTinNo.Text) & "','" & SqlText(TxtPName.Text) _
            & "','" & SqlText(TxtPDesig.Text) & "','" & SqlText(TxtPAddr.Text) & "','" _
            & SqlText(TxtPPhone.Text) & "','" & SqlText(CmbCateg.Text) & "')"

                    msg = "Do you want to add new " & txt & " ?"

                ElseIf frmType = PersonType.Customer Then
                    str = "insert into cust_mas values('" & SqlText(TxtSCode.Text) & "','" & SqlText(TxtSName.Text) & "','" _
            & SqlText(TxtSAddr.Text) & "','" & SqlText(Trim(CmbPlace.Text)) & "','" & SqlText(TxtSPhone.Text) & "','" _
            & SqlText(TxtSEMail.Text) & "','" & SqlText(TxtTinNo.Text) & "','" & SqlText(TxtPName.Text) _
            & "','" & SqlText(TxtPDesig.Text) & "','" & SqlText(TxtPAddr.Text) & "','" _
            & SqlText(TxtPPhone.Text) & "','" & SqlText(CmbCateg.Text) & "')"

                    msg = "Do you want to add new " & txt & " ?"

                Else
                    MsgBox("Error 1sql0msg0")
                    Exit Sub
                End If
            ElseIf Me.Tag = "Edit" Then


                If frmType = PersonType.Supplier Then
                    str = "update supp_mas set sname='" & SqlText(TxtSName.Text) & "',saddr='" _
            & SqlText(TxtSAddr.Text) & "',splace='" & SqlText(CmbPlace.Text) & "',sphone='" & SqlText(TxtSPhone.Text) & "',semail='" _
            & SqlText(TxtSEMail.Text) & "',stinno='" & SqlText(TxtTinNo.Text) & "',pname='" & SqlText(TxtPName.Text) _
            & "',pdesig='" & SqlText(TxtPDesig.Text) & "',paddr='" & SqlText(TxtPAddr.Text) & "',pphone='" _
            & SqlText(TxtPPhone.Text) & "',scateg='" & SqlText(CmbCateg.Text) & "'" & " where scode='" & SqlText(TxtSCode.Text) & "'"

                    msg = "Do you want to edit " & txt & " details ?"

                ElseIf frmType = PersonType.Customer Then

                    str = "update cust_mas set sname='" & SqlText(TxtSName.Text) & "',saddr='" _
            & SqlText(TxtSAddr.Text) & "',splace='" & SqlText(CmbPlace.Text) & "',sphone='" & SqlText(TxtSPhone.Text) & "',semail='" _
            & SqlText(TxtSEMail.Text) & "',stinno='" & SqlText(TxtTinNo.Text) & "',pname='" & SqlText(TxtPName.Text) _
            & "',pdesig='" & SqlText(TxtPDesig.Text) & "',paddr='" & SqlText(TxtPAddr.Text) & "',pphone='" _
            & SqlText(TxtPPhone.Text) & "',scateg='" & SqlText(CmbCateg.Text) & "'" & " where scode='" & SqlText(TxtSCode.Text) & "'"

                    msg = "Do you want to edit " & txt & " details ?"

                Else
                    MsgBox("Error 2sql0msg0")
                    Exit Sub
                End If
            Else
                MsgBox("Error 3sql0msg0")
                Exit Sub
            End If
            Try
                If MsgBox(msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Save") = MsgBoxResult.Yes Then

                    CLayer.executeUpdate(str)


                    If (CmbPlace.Items.Contains(CmbPlace.Text) = False) Then
                        CmbPlace.Items.Add(CmbPlace.Text)
                    End If
                    If (CmbCateg.Items.Contains(CmbCateg.Text) = False) Then
                        CmbCateg.Items.Add(CmbCateg.Text)
                    End If
                    ' The row is built from the boxes before Clear empties them. Its six columns
                    ' are code, name, place, phone, contact name and contact phone.
                    LVI = New ListViewItem(TxtSCode.Text)


                    LVI.SubItems.Add(TxtSName.Text)
                    LVI.SubItems.Add(CmbPlace.Text)
                    LVI.SubItems.Add(TxtSPhone.Text)


                    LVI.SubItems.Add(TxtPName.Text)
                    LVI.SubItems.Add(TxtPPhone.Text)

                    Clear()
                    TxtSCode.Focus()
                    ' In Edit mode the built row is not added anywhere; the form closes instead.
                    If Me.Tag = "Edit" Then

                        Me.Close()
                        Me.Dispose(True)
                    Else
                        parent1.v1.Items.Add(LVI)
                    End If

                End If
            Catch ex As OleDbException
                Dim errCode As Integer = ex.ErrorCode
                ' As in BtnSave_Click, only this ErrorCode value is shown as a duplicate code, and
                ' the fields stay filled so the code can be corrected.
                If errCode = -2147467259 Then
                    MsgBox("Already existing " & txt & " code.", MsgBoxStyle.Exclamation, "Save")
                    TxtSCode.Focus()
                Else
                    MsgBox(ex.ErrorCode)
                End If
            End Try
        End If
    End Sub
End Class

' Declares the fields, controls and disposal logic of a Windows Forms entry form. It holds a
' DataGrid with text-box column styles, CtrlLib numeric inputs, labels that show computed values,
' a menu, buttons, and print preview, print dialog and PrintDocument components. The constructor
' builds the controls through InitializeComponent, and Dispose releases the component container.
' Because the class is Partial, these members belong to every other declaration of FrmPurch0
' compiled into the same class.
Imports System.io
Imports System.drawing.printing
Imports System.Data.SqlClient
Partial Public Class FrmPurch0
    Inherits Form
    ''' <summary>
    ''' The New initializer runs during construction, right after MyBase.New and before
    ''' InitializeComponent. The table therefore exists before any control does, and WithEvents lets
    ''' Handles clauses attach to its events.
    ''' </summary>
    Friend WithEvents t As New DataTable
    ''' <summary>
    ''' As a Boolean field it starts False until some code assigns it.
    ''' </summary>
    Dim editmode As Boolean
    ''' <summary>
    ''' These integer fields all start at 0 when the form is created.
    ''' </summary>
    Dim rowCount As Integer
    Dim j As Integer
    Dim pageNo As Integer
    ''' <summary>
    ''' One Dim gives all three the type Single, which keeps only about seven significant digits.
    ''' For example, 123456.78 is stored as 123456.78125, because near that size adjacent Single
    ''' values are 0.0078125 apart, so large running sums can drift in the cents.
    ''' </summary>
    Dim taxtot, nvtot, gtot As Single
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents PurchaseEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents dgcsMRate As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TxtTaxP As CtrlLib.NumText
    ''' <summary>
    ''' Although named like a text box, this is a Label, so its value is set by code rather than
    ''' typed by the user.
    ''' </summary>
    Friend WithEvents TxtBillAmt As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TxtTaxTot As System.Windows.Forms.Label
    Friend WithEvents TxtTotQty As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' InitializeComponent must run before any code touches the controls, because until then every
    ''' control field declared without New is still Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True. When the call comes from
        ' finalization, other managed objects may already be finalized and must not be touched.
        If disposing Then
            ' The container can be Nothing if no component that needs it was ever created, so the
            ' check avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, so the form's window handle and child controls are
        ' released whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dg As System.Windows.Forms.DataGrid


    ''' <summary>
    ''' A DataGridTableStyle applies its column styles only when its MappingName matches the name of
    ''' the table bound to the grid. Otherwise the grid falls back to default columns.
    ''' </summary>
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle

    ''' <summary>
    ''' Each DataGridTextBoxColumn shows the table column whose name equals its MappingName.
    ''' Renaming a column in the table therefore needs the matching style changed too.
    ''' </summary>
    Friend WithEvents dgcsSlno As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsICode As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsIName As System.Windows.Forms.DataGridTextBoxColumn

    Friend WithEvents dgcsTRate As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsIRate As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsQty As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsGValue As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsCDisc As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsNValue As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsTaxAmt As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsTotal As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgcsGift As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
#End Region

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TxtICode As CtrlLib.NumText
    Friend WithEvents TxtIName As System.Windows.Forms.Label
    Friend WithEvents TxtGross As System.Windows.Forms.Label
    Friend WithEvents TxtQty As CtrlLib.NumText
    Friend WithEvents TxtIRate As CtrlLib.NumText
    Friend WithEvents TxtFree As CtrlLib.NumText
    Friend WithEvents TxtTotAmt As System.Windows.Forms.Label
    Friend WithEvents TxtNet As System.Windows.Forms.Label
    Friend WithEvents TxtTaxAmt As System.Windows.Forms.Label
    Friend WithEvents TxtDisc As CtrlLib.NumText
    Friend WithEvents TxtPaid As CtrlLib.NumText
    Friend WithEvents TxtGTot As System.Windows.Forms.Label
    Friend WithEvents aa As System.Windows.Forms.Label
    Friend WithEvents TxtBal As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dgcsbatchid As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtSRate As CtrlLib.NumText
    Friend WithEvents dgcsmrp As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DtpEDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dgcsedate As System.Windows.Forms.DataGridTextBoxColumn
    ''' <summary>
    ''' The preview and print dialogs both work on a PrintDocument through their Document property.
    ''' Each preview or print raises the document's page events again from the first page.
    ''' </summary>
    Friend WithEvents PPv As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents PDlg As System.Windows.Forms.PrintDialog
    Friend WithEvents BtnNew As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents BtnLoad As System.Windows.Forms.Button
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents BtnAdd As System.Windows.Forms.Button
    Friend WithEvents TxtTinNo As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtSName As System.Windows.Forms.Label
    Friend WithEvents TxtSCode As CtrlLib.NumText
    Friend WithEvents TxtBillNo As CtrlLib.NumText
    Friend WithEvents DtpBDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtSlno As CtrlLib.NumText
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite the Txt prefix, this is a ComboBox, so code reads its selection or text rather than
    ''' a NumText value.
    ''' </summary>
    Friend WithEvents TxtBatch As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button

End Class

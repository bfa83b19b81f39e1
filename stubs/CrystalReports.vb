' Stand-in for Crystal Reports for .NET (the CrystalDecisions assemblies), a Windows-only report
' renderer that can't be had here. Only the types and members that Bellerex uses. There is no
' .rpt layout: a report holds the rows given to SetDataSource and the text objects the code asks
' for by name, and the viewer shows both.
Imports System.Collections.Generic
Imports System.Windows.Forms

Namespace Global.CrystalDecisions.Shared
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class
End Namespace

Namespace Global.CrystalDecisions.ReportSource
    Public Interface ICachedReport
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
        Property IsCacheable() As Boolean
        Property ShareDBLogonInfo() As Boolean
        Property CacheTimeOut() As TimeSpan
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class
End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine
    Public Class ReportObject
        Public Name As String
    End Class

    Public Class TextObject
        Inherits ReportObject
        Public Text As String = ""
    End Class

    Public Class Section
        Public ReadOnly Objects As New Dictionary(Of String, ReportObject)

        ' With no layout, a text object is made the first time its name is asked for.
        Public ReadOnly Property ReportObjects(ByVal name As String) As ReportObject
            Get
                If Not Objects.ContainsKey(name) Then
                    Dim t As New TextObject
                    t.Name = name
                    Objects(name) = t
                End If
                Return Objects(name)
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Public ReadOnly SectionList As New List(Of Section)

        ' With no layout, the sections up to the one asked for are made on first use.
        Public ReadOnly Property Sections(ByVal index As Integer) As Section
            Get
                While SectionList.Count <= index
                    SectionList.Add(New Section)
                End While
                Return SectionList(index)
            End Get
        End Property
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component
        Public ReadOnly ReportDefinition As New ReportDefinition
        Public DataSource As DataTable
        Private resName As String

        Public Overridable Property ResourceName() As String
            Get
                Return resName
            End Get
            Set(ByVal value As String)
                resName = value
            End Set
        End Property

        Public Sub SetDataSource(ByVal table As DataTable)
            DataSource = table
        End Sub

        ' The texts of every text object, section by section.
        Public Function Texts() As List(Of String)
            Dim l As New List(Of String)
            For Each s As Section In ReportDefinition.SectionList
                For Each o As ReportObject In s.Objects.Values
                    If TypeOf o Is TextObject Then l.Add(CType(o, TextObject).Text)
                Next
            Next
            Return l
        End Function
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class
End Namespace

Namespace Global.CrystalDecisions.Windows.Forms
    ''' <summary>
    ''' Shows the report's rows in a grid and the texts of its text objects below it.
    ''' </summary>
    Public Class CrystalReportViewer
        Inherits UserControl
        Public ActiveViewIndex As Integer
        Public DisplayGroupTree As Boolean
        Public SelectionFormula As String
        Public ViewTimeSelectionFormula As String
        Public ReadOnly Grid As New DataGridView
        Public ReadOnly TextBox As New TextBox
        Private src As Object

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            Grid.ReadOnly = True
            TextBox.Dock = DockStyle.Bottom
            TextBox.Multiline = True
            TextBox.ReadOnly = True
            TextBox.Height = 60
            Controls.Add(Grid)
            Controls.Add(TextBox)
        End Sub

        Public Property ReportSource() As Object
            Get
                Return src
            End Get
            Set(ByVal value As Object)
                src = value
                Dim r As CrystalDecisions.CrystalReports.Engine.ReportDocument = value
                Grid.DataSource = r.DataSource
                TextBox.Text = String.Join(vbCrLf, r.Texts().ToArray())
            End Set
        End Property
    End Class
End Namespace

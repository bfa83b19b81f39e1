' Ties a Crystal Reports report class to the report definition named RptSBill.rpt and exposes its
' seven sections as named properties. The report engine locates the layout through ResourceName,
' and each section property then indexes ReportDefinition.Sections by a fixed position, so the
' names only match if the report definition keeps its sections in this order. The section
' properties are hidden from property browsers and from designer serialization, so designers do
' not persist them into generated code.
Imports System.ComponentModel

Public Class RptSBill
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass


#Region "Clase Repotr "
    ''' <summary>
    ''' The setter ignores any assigned value, so the resource name always stays RptSBill.rpt.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "RptSBill.rpt"
        End Get
        Set(ByVal value As String)
            ' do nothing
        End Set
    End Property
#End Region

#Region "Sections"

    ''' <summary>
    ''' Section positions are zero-based, so Section1 reads index 0 and the following properties run
    ''' through index 6.
    ''' </summary>
    <Browsable(False), _
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    ''' <summary>
    ''' The group header at position 2 sits between Section2 and Section3, and its matching footer
    ''' is at position 4.
    ''' </summary>
    <Browsable(False), _
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), _
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    ''' <summary>
    ''' Section5 at position 6 is the last section this class names.
    ''' </summary>
    <Browsable(False), _
    DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

#End Region

End Class

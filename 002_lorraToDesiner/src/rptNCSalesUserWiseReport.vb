' Typed Crystal Reports document whose layout comes from the embedded resource named by
' ResourceName. Every other property is a read-only shortcut that looks up a report object by
' fixed position. Sections come from ReportDefinition.Sections at indexes 0 through 7. Parameter
' fields come from DataDefinition.ParameterFields at indexes 0 through 45. The class keeps no
' state of its own, and each getter reads the base report's collection again on every call. The
' names are therefore only correct while the order inside the .rpt file matches these indexes.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.ComponentModel

Public Class rptNCSalesUserWiseReport
    Inherits ReportClass
    ''' <summary>
    ''' Only runs the base constructor. The base ReportClass finds the embedded layout through
    ''' ResourceName, so no other setup happens here.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Overrides the name the base class uses to find the embedded .rpt. The setter ignores
    ''' assignments, so the name is fixed at run time. If the resource is renamed without changing
    ''' this string, the layout cannot be found.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' Return the name of the report that is being stored in the EXE or DLL
            Return "rptNCSalesUserWiseReport.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing, this property is read only.
        End Set
    End Property
'The following properties are used in sections in your report to retrieve objects.
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeader() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 0 is the first section of the definition. The Browsable(False) and
            ' DesignerSerializationVisibility.Hidden attributes on this and every later shortcut
            ' keep them out of the property grid. They also keep them out of designer-generated
            ' code.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeader() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 1. The lookup is positional, so inserting a section before this one in the
            ' .rpt changes which section this returns.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 2. Adding another group in the report designer would shift this index and
            ' every section index after it.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Details() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 3. The returned Section gives callers access to its report objects and
            ' formatting before the report is rendered.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 4 follows the details section at index 3.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooter() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 5. The next getter, at index 6, returns the section that directly follows this
            ' one.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 6, between ReportFooter at 5 and PageFooter at 7.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooter() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 7 is the highest section index used, so the definition must hold at least
            ' eight sections. The class does not check the count.
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter lookups start at index 0. In this first run the index is always one less
            ' than the number in the name: Parameter_col1 reads 0 and Parameter_col9 reads 8.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col2() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 1. Parameters are fetched by position, not by name, so reordering parameters
            ' in the .rpt makes this return a different field.
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col3() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col4() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 3, following the same rule: col4 minus one.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col5() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col6() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 5. No range check is made here; a bad index is handled by the collection's own
            ' indexer.
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col7() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col8() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 7, the eighth parameter field of the definition.
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col9() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col10() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 9, for col10.
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col11() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col12() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 11. From here the names use Col instead of col. Visual Basic identifiers are
            ' case-insensitive, so callers see no difference.
            Return Me.DataDefinition.ParameterFields(11)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col13() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(12)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col14() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 13, for Col14.
            Return Me.DataDefinition.ParameterFields(13)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col15() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(14)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col16() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 15, for Col16.
            Return Me.DataDefinition.ParameterFields(15)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col17() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(16)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col18() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 17, for Col18.
            Return Me.DataDefinition.ParameterFields(17)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col19() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(18)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col20() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 19 ends the first run of twenty parameters, Parameter_col1 through
            ' Parameter_Col20 at indexes 0 to 19.
            Return Me.DataDefinition.ParameterFields(19)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col1_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            ' A second run of six _sub1 properties starts here at index 20. The index is the
            ' column number plus 19; for example, col4_sub1 reads 4 + 19 = 23.
            Return Me.DataDefinition.ParameterFields(20)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col2_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(21)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col3_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 22 = 3 + 19.
            Return Me.DataDefinition.ParameterFields(22)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col4_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(23)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col5_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 24 = 5 + 19.
            Return Me.DataDefinition.ParameterFields(24)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col6_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 25 ends the _sub1 run, which covers indexes 20 to 25.
            Return Me.DataDefinition.ParameterFields(25)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col1() As CrystalDecisions.Shared.IParameterField
        Get
            ' The third run, with the rptNCSubReportSummrpt prefix, starts at 26, right after the
            ' 20 + 6 parameters before it. Its index is the column number plus 25, so _col1 reads
            ' 26.
            Return Me.DataDefinition.ParameterFields(26)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(27)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col3() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 28 = 3 + 25.
            Return Me.DataDefinition.ParameterFields(28)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col4() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(29)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col5() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 30 = 5 + 25.
            Return Me.DataDefinition.ParameterFields(30)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col6() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(31)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col7() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 32 = 7 + 25.
            Return Me.DataDefinition.ParameterFields(32)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col8() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(33)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col9() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 34 = 9 + 25.
            Return Me.DataDefinition.ParameterFields(34)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col10() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(35)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col11() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 36 = 11 + 25. The next property switches to Col, which again changes nothing
            ' for callers.
            Return Me.DataDefinition.ParameterFields(36)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col12() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(37)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col13() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 38 = 13 + 25.
            Return Me.DataDefinition.ParameterFields(38)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col14() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(39)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col15() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 40 = 15 + 25.
            Return Me.DataDefinition.ParameterFields(40)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col16() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(41)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col17() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 42 = 17 + 25.
            Return Me.DataDefinition.ParameterFields(42)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col18() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(43)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col19() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 44 = 19 + 25.
            Return Me.DataDefinition.ParameterFields(44)
        End Get
    End Property
<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col20() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 45 = 20 + 25 is the highest parameter index used. The report must define at
            ' least 46 parameter fields for every getter to work, and no count is checked here.
            Return Me.DataDefinition.ParameterFields(45)
        End Get
    End Property

End Class

Imports System.ComponentModel

'''<summary>
'''The report document for rptNCSalesReport.rpt.
'''</summary>
Public Class rptNCSalesReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    
    '''<summary>
    '''Gets the report document's name.
    '''</summary>
    Public Overrides Property ResourceName() As String
    Get
        ' The name is fixed and any value assigned is dropped, so this class always refers to the
        ' same report file.
        Return "rptNCSalesReport.rpt"
    End Get
    Set
        'Do nothing
    End Set
    End Property
    
    '''<summary>
    '''Gets the report document's ReportHeaderSection1 section.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeader() As CrystalDecisions.CrystalReports.Engine.Section
    Get
        ' Sections are fetched by position, not by name, so changing their order in the report
        ' file changes what each property returns.
        Return Me.ReportDefinition.Sections(0)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's PageHeaderSection1 section.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageHeader() As CrystalDecisions.CrystalReports.Engine.Section
    Get
        Return Me.ReportDefinition.Sections(1)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's DetailSection1 section.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Details() As CrystalDecisions.CrystalReports.Engine.Section
    Get
        Return Me.ReportDefinition.Sections(2)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's ReportFooterSection1 section.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
        ' The report footer sits at index 3, before the page footer at index 4, so this order does
        ' not match the order in which the sections print.
        Return Me.ReportDefinition.Sections(3)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's PageFooterSection1 section.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageFooter() As CrystalDecisions.CrystalReports.Engine.Section
    Get
        Return Me.ReportDefinition.Sections(4)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's col1 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col1() As CrystalDecisions.Shared.IParameterField
    Get
        ' Parameters are also fetched by position: colN is at index N-1, so col1 is 0 and Col20 is
        ' 19. The report must define all twenty in this order. If it has fewer, the higher
        ' accessors fail when read. If one is inserted or removed, every later accessor returns
        ' the wrong parameter.
        Return Me.DataDefinition.ParameterFields(0)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's col2 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col2() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(1)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's col3 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col3() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(2)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's col4 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col4() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(3)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's col5 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col5() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(4)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's col6 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col6() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(5)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's col7 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col7() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(6)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's col8 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col8() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(7)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's col9 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col9() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(8)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's col10 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col10() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(9)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's col11 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col11() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(10)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's Col12 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col12() As CrystalDecisions.Shared.IParameterField
    Get
        ' From here the names start with a capital C. The index rule colN at N-1 still holds, so
        ' Col12 is at index 11.
        Return Me.DataDefinition.ParameterFields(11)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's Col13 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col13() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(12)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's Col14 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col14() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(13)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's Col15 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col15() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(14)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's Col16 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col16() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(15)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's Col17 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col17() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(16)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's Col18 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col18() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(17)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's Col19 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col19() As CrystalDecisions.Shared.IParameterField
    Get
        Return Me.DataDefinition.ParameterFields(18)
    End Get
    End Property
    
    '''<summary>
    '''Gets the report document's Col20 parameter field.
    '''</summary>
    <Browsable(false)>  _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Col20() As CrystalDecisions.Shared.IParameterField
    Get
        ' This is the last of the twenty accessors, at index 19.
        Return Me.DataDefinition.ParameterFields(19)
    End Get
    End Property
    
End Class

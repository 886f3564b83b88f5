' Gives typed, named access to the sections and parameter fields of one embedded Crystal Reports
' layout. ResourceName tells the base ReportClass which embedded .rpt to load, and every other
' property reads straight from the ReportDefinition or DataDefinition built from that layout.
' Lookup is by position only: section properties map to slots 0 to 4 and parameter properties
' Parameter_col1 to Parameter_col13 map to slots 0 to 12, each parameter's number being one above
' its index.
Option Strict On
Option Explicit On

''' <summary>
''' Holds nothing of its own; every member either returns a constant or reads from objects owned by
''' the inherited ReportClass.
''' </summary>
Public Class rptDailySalesSummaryBottomSecondPart
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    
    ''' <summary>
    ''' The returned name must stay in step with the embedded resource for the layout to load;
    ''' assignments are accepted but ignored by the empty setter, so the getter keeps returning this
    ''' fixed value.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rptDailySalesSummaryBottomSecondPart.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from the Properties window and from designer code serialization, as with every
    ''' accessor here, since the section only exists after the report definition is loaded.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeader() As  _
            CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 0 is simply the first section in the layout's collection; reordering or
            ' deleting sections in the .rpt shifts what each of these five properties returns.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageHeader() As  _
            CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Details() As  _
            CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Slot 2 holds the details section only while nothing sits ahead of it in the layout;
            ' a section inserted earlier in the collection would move it to a later slot.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportFooter() As  _
            CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Slot 3 is the report footer and slot 4 the page footer, in collection order rather
            ' than the order they print, so the indexes should not be swapped.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageFooter() As  _
            CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    ''' <summary>
    ''' Parameter fields are read by position: Parameter_col1 takes index 0, and each later property
    ''' adds one.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col1() As  _
            CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col2() As  _
            CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col3() As  _
            CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col4() As  _
            CrystalDecisions.Shared.IParameterField
        Get
            ' Worked mapping: Parameter_col4 gives 4 - 1 = 3; the index reflects the order of
            ' parameters in the .rpt, so changing that order changes which parameter this property
            ' returns.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col5() As  _
            CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col6() As  _
            CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col7() As  _
            CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col8() As  _
            CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col9() As  _
            CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col10() As  _
            CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter_col10 reads index 9, keeping the number-minus-one rule for two-digit
            ' names.
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col11() As  _
            CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col12() As  _
            CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(11)
        End Get
    End Property
    
    ''' <summary>
    ''' Index 12 is the highest read here, so thirteen parameter fields are assumed; any beyond that
    ''' have no typed accessor and must be taken from DataDefinition.ParameterFields.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false)>  _
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col13() As  _
            CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(12)
        End Get
    End Property
End Class

'''<summary>
'''The  ReportClass object defines a report. 
'''</summary>
''' <remarks>
''' You select one report in the report library from Visual Studio 
''' each time yoe add a report to your project. Make sure this report, 
''' corresponds to the report you want to preview or print. 
''' </remarks>
Public Class rptCityLedgerDetail
   Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

   ''' <summary>
   ''' Fixed name of the embedded layout used to load this report. The setter is empty, so
   ''' assignments leave the loaded layout unchanged.
   ''' </summary>
   Public Overrides Property ResourceName() As String
      Get
         ' This string must match the resource name of the layout exactly, including the .rpt
         ' extension.
         Return "rptCityLedgerDetail.rpt"
      End Get
      Set(ByVal value As String)
         ' Do nothing
      End Set
   End Property


   ''' <summary>
   ''' Sections are fetched by position in ReportDefinition.Sections. The Hidden and
   ''' Browsable(False) attributes keep these read-only accessors out of designer-generated code and
   ''' out of the property grid.
   ''' </summary>
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         ' Index 0 is the first section of the layout. The generic names Section1 to Section5 give
         ' no hint of each section's role, so the index is the only link to the layout.
         Return Me.ReportDefinition.Sections(0)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         ' Index 1 is the second of the two sections that come before the group header.
         Return Me.ReportDefinition.Sections(1)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         ' This layout has one group. Its header sits at index 2, directly after the two leading
         ' sections, and its footer at index 4.
         Return Me.ReportDefinition.Sections(2)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         ' Section3 at index 3 lies between the group header and the group footer. In Crystal's
         ' section order, that is the band printed for each record inside a group.
         Return Me.ReportDefinition.Sections(3)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         ' The group footer is at index 4. Adding a second group to the layout would insert more
         ' sections and shift this index and every later one.
         Return Me.ReportDefinition.Sections(4)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         Return Me.ReportDefinition.Sections(5)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         ' Index 6 is the last of seven sections. A layout with fewer sections makes this accessor
         ' fail with an out-of-range index.
         Return Me.ReportDefinition.Sections(6)
      End Get
   End Property

   ''' <summary>
   ''' Parameter_ColN returns the field at position N minus 1 of DataDefinition.ParameterFields.
   ''' These names use Col with a capital C, unlike the audit trail reports' col, which matters for
   ''' code written against both.
   ''' </summary>
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col1() As CrystalDecisions.Shared.IParameterField
      Get
         ' For example, Parameter_Col1 maps to index 0 and Parameter_Col15 to index 14, so the
         ' layout must define at least 15 parameters in matching order.
         Return Me.DataDefinition.ParameterFields(0)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col2() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(1)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col3() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(2)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col4() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(3)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col5() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(4)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col6() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(5)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col7() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(6)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col8() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(7)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col9() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(8)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col10() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(9)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col11() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(10)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col12() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(11)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col13() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(12)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col14() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(13)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_Col15() As CrystalDecisions.Shared.IParameterField
      Get
         ' The last accessor stops at index 14, so this report exposes fifteen parameter
         ' properties, one fewer than the audit trail receipt reports. Code that loops over the
         ' typed properties of both must not assume a sixteenth.
         Return Me.DataDefinition.ParameterFields(14)
      End Get
   End Property
End Class

' Gives typed access to one Crystal Reports layout by extending the engine's ReportClass.
' ResourceName fixes which embedded .rpt the base class works with, and every other property is a
' read-only getter that indexes the base class's ReportDefinition.Sections or
' DataDefinition.ParameterFields at a hard-coded position. The class declares no fields, so each
' getter goes back to the base class on every call and holds no state of its own. Five getters
' cover section positions 0 to 4. The parameter getters cover positions 0 to 100 in fixed blocks:
' main col1 to col13, then the sub1 block, then main col14 to col20, then sub2 to sub4, then four
' prefixed blocks of thirteen. The Imports line lets Browsable be written without its namespace,
' while the serialization attribute is spelled out in full anyway.
Imports System.ComponentModel

'''<summary>
'''The report document, which holds a report that can be exported or printed.
'''</summary>
Public Class rptDailySalesSummary
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
        
    
    ''' <summary>
    ''' The layout is looked up by this name, so it has to match the name the .rpt file is embedded
    ''' under. Renaming or moving the file means this string must change with it. The setter throws
    ''' away every value assigned to it, so the property always returns the literal below.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' This name is a plain literal, so it stays the same for every instance and every
            ' call.
            Return "rptDailySalesSummary.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Browsable(false) keeps the property out of the Properties window.
    ''' DesignerSerializationVisibility.Hidden stops the designer from writing its value into
    ''' generated code. Both matter because every getter here reads the loaded report definition.
    ''' Every section and parameter property below carries the same pair.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeader() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are read by position in the report definition, not by name. If a section is
            ' added, removed or reordered in the designer, these indexes shift and the properties
            ' return a different section.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    ''' <summary>
    ''' PageHeader hands back the Section object stored at index 1. The getter checks neither the
    ''' kind nor the name of that section, so whatever the designer places second in the definition
    ''' is returned under this property without any error.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageHeader() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' PageHeader is position 1, right after ReportHeader at 0. Both header indexes depend
            ' only on what comes before them in the definition.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    ''' <summary>
    ''' Details reads index 2 and, like the other section getters, checks nothing about what it gets
    ''' back. A section moved into the third slot in the designer would be returned under this name.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Details() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Details is position 2, between the page header and the report footer. A new section
            ' inserted before it in the designer moves its index too.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    ''' <summary>
    ''' Reading index 3 needs at least four sections in the definition. With exactly four,
    ''' ReportFooter still has a section to return while PageFooter at index 4 has none.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportFooter() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' ReportFooter is position 3 and PageFooter is position 4, so the footers are not in
            ' the same order as the headers (ReportHeader 0, PageHeader 1). The index follows the
            ' definition's section collection, not the property names, so don't swap the two to
            ' mirror the headers.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    ''' <summary>
    ''' A section added after the last one in the designer would land at index 5 and leave all five
    ''' section getters unchanged, because none of them reads past index 4.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageFooter() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' This is the last of the five sections, so this getter needs at least five entries in
            ' Sections.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    ''' <summary>
    ''' In the main run col1 to col13 the index is the col number minus 1, so col1 is 1 - 1 = 0, the
    ''' first field in the whole collection and the only one no insertion elsewhere can move except
    ''' one made at the very front.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Every parameter property reads DataDefinition.ParameterFields by position. Positions
            ' run from 0 to 100, 101 fields in all. A property's index comes from where its field
            ' sits in the collection, and the number in the property name does not give it. If a
            ' parameter is added, removed or reordered in the report or in one of its sub-reports,
            ' the positions shift and the affected properties return a different field.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    
    ''' <summary>
    ''' col2 is 2 - 1 = 1. If a field were inserted at position 0, this property would return the
    ''' field that col1 returns today, and col1 would return the new one.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col2() As CrystalDecisions.Shared.IParameterField
        Get
            ' Each call reads the collection again and caches nothing, so the field returned
            ' always reflects the definition as it is at the time of the call.
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
    
    ''' <summary>
    ''' col3 is 3 - 1 = 2. The getter returns the IParameterField interface from
    ''' CrystalDecisions.Shared, so callers work with the field only through that interface type.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col3() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
    
    ''' <summary>
    ''' col4 is 4 - 1 = 3. Only the literal index ties this property to its field, so an edit that
    ''' copies a getter and keeps the old number leaves two properties returning the same field.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col4() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
    
    ''' <summary>
    ''' col5 is 5 - 1 = 4. Reordering the fields at positions 0 to 3 changes what this property
    ''' returns even when the col5 field itself is not touched.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col5() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property
    
    ''' <summary>
    ''' col6 is 6 - 1 = 5, the middle of the thirteen-field main run at 0 to 12.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col6() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property
    
    ''' <summary>
    ''' col7 is 7 - 1 = 6. Nothing here looks the field up by name, so renaming the parameter in the
    ''' report leaves the index, and therefore the returned field, exactly as it was.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col7() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property
    
    ''' <summary>
    ''' col8 is 8 - 1 = 7. The whole run 0 to 12 keeps these values only while no field is inserted
    ''' ahead of it.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col8() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property
    
    ''' <summary>
    ''' col9 is 9 - 1 = 8.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col9() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property
    
    ''' <summary>
    ''' col10 is 10 - 1 = 9. Two-digit names follow the same offset as the single-digit ones in this
    ''' run.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col10() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property
    
    ''' <summary>
    ''' col11 is 11 - 1 = 10.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col11() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property
    
    ''' <summary>
    ''' col12 is 12 - 1 = 11, one before the end of the main run at 12.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col12() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(11)
        End Get
    End Property
    
    ''' <summary>
    ''' The col minus 1 rule ends here with 13 - 1 = 12. Applying it to col14 would give 13, which
    ''' is where col1_sub1 sits, so the rule must not be carried past this property.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col13() As CrystalDecisions.Shared.IParameterField
        Get
            ' col13 at 12 is the last main-report field before the sub1 block. The main run does
            ' not go on to col14 at 13.
            Return Me.DataDefinition.ParameterFields(12)
        End Get
    End Property
    
    ''' <summary>
    ''' Any field added to or removed from the main run col1 to col13 shifts this property and every
    ''' parameter property after it by one position, because the sub1 block starts right where that
    ''' run ends.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col1_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Positions 13 to 32 hold the twenty sub1 fields. They sit between the main report's
            ' col13 and col14. For col1_sub1 to col12_sub1 the index is 12 plus the col number, so
            ' col1_sub1 is 13.
            Return Me.DataDefinition.ParameterFields(13)
        End Get
    End Property
    
    ''' <summary>
    ''' col2_sub1 is 12 + 2 = 14.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col2_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            ' col2_sub1 at 14 and main col2 at 1 share the number 2 in their names but sit 13
            ' apart, which is the length of the main run that comes before the sub1 block.
            Return Me.DataDefinition.ParameterFields(14)
        End Get
    End Property
    
    ''' <summary>
    ''' col3_sub1 is 12 + 3 = 15.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col3_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(15)
        End Get
    End Property
    
    ''' <summary>
    ''' col4_sub1 is 12 + 4 = 16.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col4_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(16)
        End Get
    End Property
    
    ''' <summary>
    ''' col5_sub1 is 12 + 5 = 17.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col5_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(17)
        End Get
    End Property
    
    ''' <summary>
    ''' col6_sub1 is 12 + 6 = 18.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col6_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(18)
        End Get
    End Property
    
    ''' <summary>
    ''' col7_sub1 is 12 + 7 = 19.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col7_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(19)
        End Get
    End Property
    
    ''' <summary>
    ''' col8_sub1 is 12 + 8 = 20.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col8_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(20)
        End Get
    End Property
    
    ''' <summary>
    ''' col9_sub1 is 12 + 9 = 21.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col9_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(21)
        End Get
    End Property
    
    ''' <summary>
    ''' col10_sub1 is 12 + 10 = 22.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col10_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(22)
        End Get
    End Property
    
    ''' <summary>
    ''' col11_sub1 is 12 + 11 = 23.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col11_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(23)
        End Get
    End Property
    
    ''' <summary>
    ''' col12_sub1 is 12 + 12 = 24, the last sub1 field before the col14_sub1 and col13_sub1 pair
    ''' breaks the numeric sequence.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col12_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(24)
        End Get
    End Property
    
    ''' <summary>
    ''' The 12 plus col rule would put col14_sub1 at 12 + 14 = 26, but this property reads 25
    ''' instead.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col14_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Position 25 holds col14_sub1 and position 26 holds col13_sub1, so this pair is
            ' swapped against its own numbering. If the properties are sorted by name and the
            ' indexes renumbered in sequence, these two properties return each other's parameter.
            Return Me.DataDefinition.ParameterFields(25)
        End Get
    End Property
    
    ''' <summary>
    ''' The 12 plus col rule would give 12 + 13 = 25 for col13_sub1, but this property reads 26, one
    ''' past it.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col13_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            ' col13_sub1 comes after col14_sub1 at 25. From col15_sub1 at 27 onward the sub1 block
            ' is back in numeric order.
            Return Me.DataDefinition.ParameterFields(26)
        End Get
    End Property
    
    ''' <summary>
    ''' The swapped pair fills exactly positions 25 and 26 between them, so the sub1 block has no
    ''' gap and col15_sub1 lands where the plain rule puts it.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col15_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            ' From here the sub1 block follows the same rule again, 12 plus the col number, so
            ' col15_sub1 is 12 + 15 = 27.
            Return Me.DataDefinition.ParameterFields(27)
        End Get
    End Property
    
    ''' <summary>
    ''' col16_sub1 is 12 + 16 = 28.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col16_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(28)
        End Get
    End Property
    
    ''' <summary>
    ''' col17_sub1 is 12 + 17 = 29.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col17_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(29)
        End Get
    End Property
    
    ''' <summary>
    ''' col18_sub1 is 12 + 18 = 30.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col18_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(30)
        End Get
    End Property
    
    ''' <summary>
    ''' col19_sub1 is 12 + 19 = 31.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col19_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(31)
        End Get
    End Property
    
    ''' <summary>
    ''' col20_sub1 is 12 + 20 = 32 by the same rule that holds for every sub1 field outside the
    ''' swapped pair.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col20_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            ' col20_sub1 at 32 closes the sub1 block: 13 + 20 - 1 = 32. The next position, 33,
            ' goes back to the main report's col14.
            Return Me.DataDefinition.ParameterFields(32)
        End Get
    End Property
    
    ''' <summary>
    ''' Inserting a field into the sub1 block would shift this property and every property after it
    ''' by one, while col1 to col13 at 0 to 12 would keep their positions. col14 at 33 and col13 at
    ''' 12 are 21 apart, the twenty sub1 fields plus one.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col14() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter_col14 is at position 33, not 13. The main report's col1 to col13 fill
            ' positions 0 to 12, the twenty sub1 fields take 13 to 32, and col14 to col20 carry on
            ' at 33 to 39. An index worked out from the number in the name would land on a sub1
            ' field here.
            Return Me.DataDefinition.ParameterFields(33)
        End Get
    End Property
    
    ''' <summary>
    ''' col15 is 15 + 19 = 34.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col15() As CrystalDecisions.Shared.IParameterField
        Get
            ' col15 to col20 follow col14 in order at 34 to 39, so the index here is col number
            ' plus 19.
            Return Me.DataDefinition.ParameterFields(34)
        End Get
    End Property
    
    ''' <summary>
    ''' col16 is 16 + 19 = 35.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col16() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(35)
        End Get
    End Property
    
    ''' <summary>
    ''' col17 is 17 + 19 = 36.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col17() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(36)
        End Get
    End Property
    
    ''' <summary>
    ''' col18 is 18 + 19 = 37.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col18() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(37)
        End Get
    End Property
    
    ''' <summary>
    ''' col19 is 19 + 19 = 38.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col19() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(38)
        End Get
    End Property
    
    ''' <summary>
    ''' col20 is 20 + 19 = 39. The main report's twenty fields therefore sit in two runs, 0 to 12
    ''' and 33 to 39, not in one.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col20() As CrystalDecisions.Shared.IParameterField
        Get
            ' col20 at 39 ends the main report's fields. sub2 starts at the very next position,
            ' 40.
            Return Me.DataDefinition.ParameterFields(39)
        End Get
    End Property
    
    ''' <summary>
    ''' col1_sub2 is 40 + 3 * 0 + 0 = 40 under the sub2 to sub4 formula. The three blocks together
    ''' take nine positions, 40 to 48.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col1_sub2() As CrystalDecisions.Shared.IParameterField
        Get
            ' Positions 40 to 48 hold three fields each for sub2, sub3 and sub4, with col1 to col3
            ' in order. The index is 40 + 3 * (sub - 2) + (col - 1). For example col3_sub4 is 40 +
            ' 6 + 2 = 48.
            Return Me.DataDefinition.ParameterFields(40)
        End Get
    End Property
    
    ''' <summary>
    ''' col2_sub2 is 40 + 3 * 0 + 1 = 41.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col2_sub2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(41)
        End Get
    End Property
    
    ''' <summary>
    ''' col3_sub2 is 40 + 3 * 0 + 2 = 42, the last of the sub2 block.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col3_sub2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(42)
        End Get
    End Property
    
    ''' <summary>
    ''' col1_sub3 is 40 + 3 * 1 + 0 = 43. Adding a field to the sub2 block would move this property
    ''' and everything after it by one.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col1_sub3() As CrystalDecisions.Shared.IParameterField
        Get
            ' The sub3 block starts at 43, right after col3_sub2 at 42.
            Return Me.DataDefinition.ParameterFields(43)
        End Get
    End Property
    
    ''' <summary>
    ''' col2_sub3 is 40 + 3 + 1 = 44.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col2_sub3() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(44)
        End Get
    End Property
    
    ''' <summary>
    ''' col3_sub3 is 40 + 3 + 2 = 45.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col3_sub3() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(45)
        End Get
    End Property
    
    ''' <summary>
    ''' col1_sub4 is 40 + 3 * 2 + 0 = 46.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col1_sub4() As CrystalDecisions.Shared.IParameterField
        Get
            ' The sub4 block starts at 46 and ends with col3_sub4 at 48. The next position begins
            ' the prefixed blocks.
            Return Me.DataDefinition.ParameterFields(46)
        End Get
    End Property
    
    ''' <summary>
    ''' col2_sub4 is 40 + 6 + 1 = 47.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col2_sub4() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(47)
        End Get
    End Property
    
    ''' <summary>
    ''' col3_sub4 is 40 + 6 + 2 = 48. Each of the sub2, sub3 and sub4 blocks stops at col3, so the
    ''' formula's col term only runs from 0 to 2.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_col3_sub4() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(48)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomFirstPart col1 is 49 + 1 - 1 = 49, the first position after the sub4 block ends at 48.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomFirstPartrpt_col1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Positions 49 to 100 hold four blocks of thirteen fields, one block for each prefixed
            ' name. rptDailySalesSummaryBottomFirstPartrpt is 49 to 61,
            ' rptDailySalesSummaryBottomSecondPartrpt is 62 to 74,
            ' rptDailySalesSummaryBottomThirdPartrpt is 75 to 87 and
            ' rptDailySalesSummaryMidPartrpt is 88 to 100. Inside a block the index is the block
            ' start plus col minus 1, so BottomSecondPart col5 is 62 + 4 = 66.
            Return Me.DataDefinition.ParameterFields(49)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomFirstPart col2 is 49 + 2 - 1 = 50.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomFirstPartrpt_col2() As CrystalDecisions.Shared.IParameterField
        Get
            ' Within the prefixed blocks the col number alone does not pick a field:
            ' BottomFirstPart col2 at 50 and MidPart col2 at 89 differ by 3 * 13 = 39, three whole
            ' blocks.
            Return Me.DataDefinition.ParameterFields(50)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomFirstPart col3 is 49 + 3 - 1 = 51.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomFirstPartrpt_col3() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(51)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomFirstPart col4 is 49 + 4 - 1 = 52.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomFirstPartrpt_col4() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(52)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomFirstPart col5 is 49 + 5 - 1 = 53.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomFirstPartrpt_col5() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(53)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomFirstPart col6 is 49 + 6 - 1 = 54.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomFirstPartrpt_col6() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(54)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomFirstPart col7 is 49 + 7 - 1 = 55.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomFirstPartrpt_col7() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(55)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomFirstPart col8 is 49 + 8 - 1 = 56.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomFirstPartrpt_col8() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(56)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomFirstPart col9 is 49 + 9 - 1 = 57.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomFirstPartrpt_col9() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(57)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomFirstPart col10 is 49 + 10 - 1 = 58.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomFirstPartrpt_col10() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(58)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomFirstPart col11 is 49 + 11 - 1 = 59.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomFirstPartrpt_col11() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(59)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomFirstPart col12 is 49 + 12 - 1 = 60.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomFirstPartrpt_col12() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(60)
        End Get
    End Property
    
    ''' <summary>
    ''' Removing a field from this block would pull BottomSecondPart, BottomThirdPart and MidPart
    ''' back by one, while positions 0 to 48 would stay as they are.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomFirstPartrpt_col13() As CrystalDecisions.Shared.IParameterField
        Get
            ' col13 at 61 ends the BottomFirstPart block: 49 + 12 = 61.
            Return Me.DataDefinition.ParameterFields(61)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomSecondPart col1 is 62 + 1 - 1 = 62. Each prefixed block starts 13 after the one before
    ''' it.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomSecondPartrpt_col1() As CrystalDecisions.Shared.IParameterField
        Get
            ' The BottomSecondPart block starts at 49 + 13 = 62. Its thirteen fields are in col
            ' order.
            Return Me.DataDefinition.ParameterFields(62)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomSecondPart col2 is 62 + 2 - 1 = 63.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomSecondPartrpt_col2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(63)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomSecondPart col3 is 62 + 3 - 1 = 64.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomSecondPartrpt_col3() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(64)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomSecondPart col4 is 62 + 4 - 1 = 65.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomSecondPartrpt_col4() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(65)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomSecondPart col5 is 62 + 5 - 1 = 66, thirteen after BottomFirstPart col5 at 53.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomSecondPartrpt_col5() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(66)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomSecondPart col6 is 62 + 6 - 1 = 67.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomSecondPartrpt_col6() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(67)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomSecondPart col7 is 62 + 7 - 1 = 68.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomSecondPartrpt_col7() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(68)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomSecondPart col8 is 62 + 8 - 1 = 69.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomSecondPartrpt_col8() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(69)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomSecondPart col9 is 62 + 9 - 1 = 70.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomSecondPartrpt_col9() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(70)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomSecondPart col10 is 62 + 10 - 1 = 71.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomSecondPartrpt_col10() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(71)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomSecondPart col11 is 62 + 11 - 1 = 72.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomSecondPartrpt_col11() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(72)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomSecondPart col12 is 62 + 12 - 1 = 73.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomSecondPartrpt_col12() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(73)
        End Get
    End Property
    
    ''' <summary>
    ''' BottomSecondPart col13 is 62 + 12 = 74, the end of this block; position 75 opens
    ''' BottomThirdPart.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomSecondPartrpt_col13() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(74)
        End Get
    End Property
    
    ''' <summary>
    ''' Two full blocks of thirteen after 49 give 49 + 2 * 13 = 75 for BottomThirdPart col1.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomThirdPartrpt_col1() As CrystalDecisions.Shared.IParameterField
        Get
            ' The BottomThirdPart block starts at 62 + 13 = 75. For example col13 here is 75 + 12
            ' = 87.
            Return Me.DataDefinition.ParameterFields(75)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomThirdPartrpt_col2() As CrystalDecisions.Shared.IParameterField
        Get
            ' BottomThirdPart col2 is 75 + 2 - 1 = 76.
            Return Me.DataDefinition.ParameterFields(76)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomThirdPartrpt_col3() As CrystalDecisions.Shared.IParameterField
        Get
            ' BottomThirdPart col3 is 75 + 3 - 1 = 77.
            Return Me.DataDefinition.ParameterFields(77)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomThirdPartrpt_col4() As CrystalDecisions.Shared.IParameterField
        Get
            ' BottomThirdPart col4 is 75 + 4 - 1 = 78.
            Return Me.DataDefinition.ParameterFields(78)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomThirdPartrpt_col5() As CrystalDecisions.Shared.IParameterField
        Get
            ' BottomThirdPart col5 is 75 + 5 - 1 = 79.
            Return Me.DataDefinition.ParameterFields(79)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomThirdPartrpt_col6() As CrystalDecisions.Shared.IParameterField
        Get
            ' BottomThirdPart col6 is 75 + 6 - 1 = 80.
            Return Me.DataDefinition.ParameterFields(80)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomThirdPartrpt_col7() As CrystalDecisions.Shared.IParameterField
        Get
            ' BottomThirdPart col7 is 75 + 7 - 1 = 81.
            Return Me.DataDefinition.ParameterFields(81)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomThirdPartrpt_col8() As CrystalDecisions.Shared.IParameterField
        Get
            ' BottomThirdPart col8 is 75 + 8 - 1 = 82.
            Return Me.DataDefinition.ParameterFields(82)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomThirdPartrpt_col9() As CrystalDecisions.Shared.IParameterField
        Get
            ' BottomThirdPart col9 is 75 + 9 - 1 = 83.
            Return Me.DataDefinition.ParameterFields(83)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomThirdPartrpt_col10() As CrystalDecisions.Shared.IParameterField
        Get
            ' BottomThirdPart col10 is 75 + 10 - 1 = 84.
            Return Me.DataDefinition.ParameterFields(84)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomThirdPartrpt_col11() As CrystalDecisions.Shared.IParameterField
        Get
            ' BottomThirdPart col11 is 75 + 11 - 1 = 85.
            Return Me.DataDefinition.ParameterFields(85)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomThirdPartrpt_col12() As CrystalDecisions.Shared.IParameterField
        Get
            ' BottomThirdPart col12 is 75 + 12 - 1 = 86.
            Return Me.DataDefinition.ParameterFields(86)
        End Get
    End Property
    
    ''' <summary>
    ''' col13 at 87 closes BottomThirdPart, and MidPart follows at 88 with no gap.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryBottomThirdPartrpt_col13() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(87)
        End Get
    End Property
    
    ''' <summary>
    ''' Three full blocks of thirteen after 49 give 49 + 3 * 13 = 88 for MidPart col1.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryMidPartrpt_col1() As CrystalDecisions.Shared.IParameterField
        Get
            ' The MidPart block starts at 75 + 13 = 88. It comes after the three Bottom blocks in
            ' the collection, so its index cannot be worked out from the order of the names.
            Return Me.DataDefinition.ParameterFields(88)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryMidPartrpt_col2() As CrystalDecisions.Shared.IParameterField
        Get
            ' MidPart col2 is 88 + 2 - 1 = 89.
            Return Me.DataDefinition.ParameterFields(89)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryMidPartrpt_col3() As CrystalDecisions.Shared.IParameterField
        Get
            ' MidPart col3 is 88 + 3 - 1 = 90.
            Return Me.DataDefinition.ParameterFields(90)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryMidPartrpt_col4() As CrystalDecisions.Shared.IParameterField
        Get
            ' MidPart col4 is 88 + 4 - 1 = 91.
            Return Me.DataDefinition.ParameterFields(91)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryMidPartrpt_col5() As CrystalDecisions.Shared.IParameterField
        Get
            ' MidPart col5 is 88 + 5 - 1 = 92, thirteen after BottomThirdPart col5 at 79.
            Return Me.DataDefinition.ParameterFields(92)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryMidPartrpt_col6() As CrystalDecisions.Shared.IParameterField
        Get
            ' MidPart col6 is 88 + 6 - 1 = 93.
            Return Me.DataDefinition.ParameterFields(93)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryMidPartrpt_col7() As CrystalDecisions.Shared.IParameterField
        Get
            ' MidPart col7 is 88 + 7 - 1 = 94.
            Return Me.DataDefinition.ParameterFields(94)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryMidPartrpt_col8() As CrystalDecisions.Shared.IParameterField
        Get
            ' MidPart col8 is 88 + 8 - 1 = 95.
            Return Me.DataDefinition.ParameterFields(95)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryMidPartrpt_col9() As CrystalDecisions.Shared.IParameterField
        Get
            ' MidPart col9 is 88 + 9 - 1 = 96.
            Return Me.DataDefinition.ParameterFields(96)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryMidPartrpt_col10() As CrystalDecisions.Shared.IParameterField
        Get
            ' MidPart col10 is 88 + 10 - 1 = 97.
            Return Me.DataDefinition.ParameterFields(97)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryMidPartrpt_col11() As CrystalDecisions.Shared.IParameterField
        Get
            ' MidPart col11 is 88 + 11 - 1 = 98.
            Return Me.DataDefinition.ParameterFields(98)
        End Get
    End Property
    
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryMidPartrpt_col12() As CrystalDecisions.Shared.IParameterField
        Get
            ' MidPart col12 is 88 + 12 - 1 = 99.
            Return Me.DataDefinition.ParameterFields(99)
        End Get
    End Property
    
    ''' <summary>
    ''' MidPart col13 is 88 + 12 = 100. A field appended after it would sit at 101 and leave every
    ''' index in this class pointing at the same field as before.
    ''' </summary>
    <Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_rptDailySalesSummaryMidPartrpt_col13() As CrystalDecisions.Shared.IParameterField
        Get
            ' Position 100 is the highest index read anywhere here. For every property to resolve,
            ' the collection must hold at least 101 fields.
            Return Me.DataDefinition.ParameterFields(100)
        End Get
    End Property
End Class

''' <summary>
''' Typed access to the embedded report rptNCSalesDateWiseReport.rpt. The ReportClass base loads the
''' definition named by ResourceName, and each other property is a read-only shortcut that returns
''' one entry of ReportDefinition.Sections or DataDefinition.ParameterFields at a fixed literal
''' position. Those positions follow the order stored inside the .rpt file, and the class keeps no
''' state of its own. Any section or parameter added, removed or reordered in the report definition
''' therefore has to be matched by renumbering here. All shortcuts are hidden from property grids
''' and from designer code serialization, so they are visible only to code.
''' </summary>
Public Class rptNCSalesDateWiseReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' The ReportClass base finds the embedded report by this name, so renaming the
            ' resource without changing this string makes the base look for a resource that is not
            ' there; the setter ignores assignments, so the name cannot be redirected at run time.
            Return "rptNCSalesDateWiseReport.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property


#Region "Section Properties"

    ''' <summary>
    ''' Browsable(False) keeps the section out of property grids, and Hidden stops the designer from
    ''' writing it into generated code; every shortcut below repeats this pair of attributes.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeader() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Position 0 of the stored section list; the getter indexes the collection on every
            ' read rather than keeping a reference.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeader() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Position 1; the section indexes go up by one in the order the sections are stored in
            ' the .rpt.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Position 2 is the only group header exposed here; if sections are added before
            ' Details in the definition, positions 3 and later no longer match these names.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Details() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Position 3. Any code that formats or suppresses detail rows through this shortcut
            ' depends on that position staying fixed.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Position 4 closes the group opened at position 2.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooter() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' ReportFooter takes position 5 and PageFooter takes position 6; swapping the two
            ' literals would give each caller the other footer.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooter() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Last of the seven sections, so the indexes used run from 0 to 6; a shortcut with
            ' index 7 would fail when read unless the .rpt gains another section.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

#End Region

#Region "Parameter Fields"

    ''' <summary>
    ''' The parameters fill 46 consecutive positions, 0 to 45, in three runs: col1 to Col20 at 0 to
    ''' 19, col1_sub1 to col6_sub1 at 20 to 25, and the twenty rptNCSubReportSummrpt_ names at 26 to
    ''' 45. Each run has its own formula that turns the number in a name into its index.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_col1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter_col1 reads position 0. In this first run the index is always the number in
            ' the name minus one.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_col2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_col3() As CrystalDecisions.Shared.IParameterField
        Get
            ' Worked example of that rule: col3 gives 3 - 1 = 2, the literal passed to
            ' ParameterFields here.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_col4() As CrystalDecisions.Shared.IParameterField
        Get
            ' col4 reads 3. The getter returns the IParameterField from the collection as is, so a
            ' caller sets or inspects values on that returned field.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_col5() As CrystalDecisions.Shared.IParameterField
        Get
            ' col5 maps to 4. Nothing is cached in this class, so each read goes back to
            ' DataDefinition.ParameterFields.
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_col6() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_col7() As CrystalDecisions.Shared.IParameterField
        Get
            ' col7 is the seventh stored parameter, position 6. If a parameter is inserted ahead
            ' of it in the .rpt, this shortcut returns a different field without any error.
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_col8() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_col9() As CrystalDecisions.Shared.IParameterField
        Get
            ' Reads position 8. The index is a literal, so nothing checks that the field stored at
            ' 8 really is the one called col9.
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_col10() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
       Public ReadOnly Property Parameter_col11() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter_col11 reads 10. From Col12 on the names use a capital C, which Visual
            ' Basic treats as the same spelling, so callers may write either case.
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col12() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(11)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col13() As CrystalDecisions.Shared.IParameterField
        Get
            ' Col13 reads 12, which is 13 - 1.
            Return Me.DataDefinition.ParameterFields(12)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col14() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(13)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
      <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_Col15() As CrystalDecisions.Shared.IParameterField
        Get
            ' Col15 reads 15 - 1 = 14, worked the same way as col3.
            Return Me.DataDefinition.ParameterFields(14)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
      <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_Col16() As CrystalDecisions.Shared.IParameterField
        Get
            ' Col16 reads 15.
            Return Me.DataDefinition.ParameterFields(15)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
      <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_Col17() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(16)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
      <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_Col18() As CrystalDecisions.Shared.IParameterField
        Get
            ' Col18 reads 17, two places before the end of the first run.
            Return Me.DataDefinition.ParameterFields(17)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col19() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(18)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Col20() As CrystalDecisions.Shared.IParameterField
        Get
            ' Col20 reads 19, the last index of the first run. The next property starts a new run
            ' at 20 and does not continue the column numbering.
            Return Me.DataDefinition.ParameterFields(19)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
       <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
       Public ReadOnly Property Parameter_col1_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            ' col1_sub1 reads 20. In this run the index is 19 plus the number before _sub1, so
            ' col1_sub1 gives 19 + 1 = 20.
            Return Me.DataDefinition.ParameterFields(20)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
       Public ReadOnly Property Parameter_col2_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(21)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
      <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_col3_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Applying that rule, col3_sub1 gives 19 + 3 = 22.
            Return Me.DataDefinition.ParameterFields(22)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
      <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property Parameter_col4_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            ' col4_sub1 gives 19 + 4 = 23.
            Return Me.DataDefinition.ParameterFields(23)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        Public ReadOnly Property Parameter_col5_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(24)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_col6_sub1() As CrystalDecisions.Shared.IParameterField
        Get
            ' col6_sub1 reads 25 and closes the six-entry run at positions 20 to 25.
            Return Me.DataDefinition.ParameterFields(25)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col1() As CrystalDecisions.Shared.IParameterField
        Get
            ' First of the rptNCSubReportSummrpt_ names, at position 26. From here the index is 25
            ' plus the number at the end of the name, so col1 gives 25 + 1 = 26.
            Return Me.DataDefinition.ParameterFields(26)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(27)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col3() As CrystalDecisions.Shared.IParameterField
        Get
            ' col3 in this run reads 28, not 2 as Parameter_col3 does, so two properties with the
            ' same column number return different fields.
            Return Me.DataDefinition.ParameterFields(28)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col4() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(29)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col5() As CrystalDecisions.Shared.IParameterField
        Get
            ' col5 here gives 25 + 5 = 30.
            Return Me.DataDefinition.ParameterFields(30)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col6() As CrystalDecisions.Shared.IParameterField
        Get
            ' col6 reads 31, exactly 26 places after Parameter_col6 at 5.
            Return Me.DataDefinition.ParameterFields(31)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col7() As CrystalDecisions.Shared.IParameterField
        Get
            ' col7 reads 32, so the collection must hold at least 33 entries for this getter to
            ' succeed.
            Return Me.DataDefinition.ParameterFields(32)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col8() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(33)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col9() As CrystalDecisions.Shared.IParameterField
        Get
            ' col9 reads 34, which is 25 + 9.
            Return Me.DataDefinition.ParameterFields(34)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col10() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(35)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_col11() As CrystalDecisions.Shared.IParameterField
        Get
            ' col11 reads 36, which is Parameter_col11's index 10 plus 26. That offset of 26 from
            ' the first run holds for every column in this run.
            Return Me.DataDefinition.ParameterFields(36)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col12() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(37)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col13() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(38)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col14() As CrystalDecisions.Shared.IParameterField
        Get
            ' Col14 reads 39, which is the first run's Col14 index 13 shifted by 26.
            Return Me.DataDefinition.ParameterFields(39)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col15() As CrystalDecisions.Shared.IParameterField
        Get
            ' Col15 reads 40.
            Return Me.DataDefinition.ParameterFields(40)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col16() As CrystalDecisions.Shared.IParameterField
        Get
            ' Col16 reads 41, and positions 41 to 45 exist only if the report defines all 46
            ' parameters.
            Return Me.DataDefinition.ParameterFields(41)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col17() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(42)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col18() As CrystalDecisions.Shared.IParameterField
        Get
            ' Col18 reads 43, two positions from the end.
            Return Me.DataDefinition.ParameterFields(43)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col19() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(44)
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_rptNCSubReportSummrpt_Col20() As CrystalDecisions.Shared.IParameterField
        Get
            ' Col20 reads 45, the highest index used, so the collection needs at least 46
            ' parameter fields. Any further parameter added to the .rpt has no shortcut here and
            ' must be reached through DataDefinition.ParameterFields directly.
            Return Me.DataDefinition.ParameterFields(45)
        End Get
    End Property
#End Region

End Class

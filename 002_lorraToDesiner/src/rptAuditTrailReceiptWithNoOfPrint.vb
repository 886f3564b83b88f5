'''<summary>
'''The  ReportClass object defines a report. 
'''</summary>
''' <remarks>
''' You select one report in the report library from Visual Studio 
''' each time yoe add a report to your project. Make sure this report, 
''' corresponds to the report you want to preview or print. 
''' </remarks>
Public Class rptAuditTrailReceiptWithNoOfPrint
   Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

   ''' <summary>
   ''' The getter returns a fixed name and the setter discards whatever is assigned, so callers
   ''' cannot point this class at a different layout. The report engine loads the embedded layout
   ''' stored under this name, so renaming the .rpt file or its resource without changing this
   ''' string breaks loading.
   ''' </summary>
   Public Overrides Property ResourceName() As String
      Get
         Return "rptAuditTrailReceiptWithNoOfPrint.rpt"
      End Get
      Set(ByVal value As String)
         ' Do nothing
      End Set
   End Property


   ''' <summary>
   ''' Both attributes keep the designer from writing this property into generated code and hide it
   ''' from the property grid, since the value is read from the loaded report and has no setter.
   ''' </summary>
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property ReportHeader() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         ' Sections are looked up by position, not by name, so index 0 must be the report header
         ' in the layout. Adding, removing or reordering sections in the .rpt shifts every index
         ' below, and these properties then return the wrong section or fail with an out-of-range
         ' index.
         Return Me.ReportDefinition.Sections(0)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property PageHeader() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         ' Index 1 is the page header, which follows the report header at 0.
         Return Me.ReportDefinition.Sections(1)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Details() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         ' The details section at index 2 is the band repeated for each record.
         Return Me.ReportDefinition.Sections(2)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property ReportFooter() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         ' The report footer comes before the page footer in this collection, at index 3 then 4.
         ' The order here follows the layout's section order rather than where each band prints.
         Return Me.ReportDefinition.Sections(3)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property PageFooter() As CrystalDecisions.CrystalReports.Engine.Section
      Get
         Return Me.ReportDefinition.Sections(4)
      End Get
   End Property

   ''' <summary>
   ''' Each Parameter_colN property returns the parameter at position N minus 1 of the report's
   ''' parameter collection. It therefore depends on the parameter order defined in the layout, not
   ''' on parameter names.
   ''' </summary>
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col1() As CrystalDecisions.Shared.IParameterField
      Get
         ' For example, Parameter_col1 reads index 0 and Parameter_col16 reads index 15, so the
         ' layout needs at least 16 parameter fields for every accessor to work.
         Return Me.DataDefinition.ParameterFields(0)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col2() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(1)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col3() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(2)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col4() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(3)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col5() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(4)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col6() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(5)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col7() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(6)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col8() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(7)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col9() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(8)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col10() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(9)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col11() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(10)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col12() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(11)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col13() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(12)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col14() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(13)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col15() As CrystalDecisions.Shared.IParameterField
      Get
         Return Me.DataDefinition.ParameterFields(14)
      End Get
   End Property
   <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), System.ComponentModel.Browsable(false)> _
   Public ReadOnly Property Parameter_col16() As CrystalDecisions.Shared.IParameterField
      Get
         ' This last accessor reads index 15, the sixteenth parameter. A parameter added to the
         ' layout beyond it has no typed property here and must be reached through
         ' DataDefinition.ParameterFields directly.
         Return Me.DataDefinition.ParameterFields(15)
      End Get
   End Property
End Class


''' <summary>
''' Wraps the report as a component that a cache-aware report source can ask for instances. The
''' toolbox bitmap attribute takes the icon named report.bmp from the assembly of the ExportOptions
''' type.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptAuditTrailReceiptWithNoOfPrint
Inherits System.ComponentModel.Component
Implements CrystalDecisions.ReportSource.ICachedReport


   ''' <summary>
   ''' Indicates if the report can be cached
   ''' </summary>
   Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
      Get
         ' Always returns True. The empty setter means caching cannot be switched off by
         ' assignment; only an override can change it.
         Return True
      End Get
      Set(ByVal Value As Boolean)
      End Set
   End Property

   ''' <summary>
   ''' This boolean specifies if the report should encache by passing the database 
   ''' logon information.
   ''' </summary>
   ''' <remarks>
   ''' If your report contains sub reports and you are using crystal Report page level caching
   ''' To improve performance, please set this value to "False"
   ''' </remarks>
   Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
      Get
         ' Always returns False, so cached copies of this report are not tied to database logon
         ' details. As with the other properties here, assignments are ignored.
         Return False
      End Get
      Set(ByVal Value As Boolean)
      End Set
   End Property

   ''' <summary>
   ''' Specifies the time a report can be cached -- use a timespan of 0 if a specific 
   ''' cache duration is not required
   ''' </summary>
   Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
      Get
         ' Returns the library's default cache timeout constant rather than a value of its own,
         ' and assigned values are dropped.
         Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
      End Get
      Set(ByVal Value As TimeSpan)
      End Set
   End Property

   ''' <summary>
   ''' Builds a fresh report object on every call. The object is of the typed report class, so after
   ''' a cast its section and parameter accessors are available.
   ''' </summary>
   Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
      Dim rpt As rptAuditTrailReceiptWithNoOfPrint = New rptAuditTrailReceiptWithNoOfPrint()
      ' Passes this component's Site to the report so it joins the same hosting container as the
      ' component. Site is Nothing when the component has not been sited, and the report then has
      ' no site either.
      rpt.Site = Site
      Return rpt
   End Function

   ''' <summary>
   ''' If the IsCacheable property is True, then use this method to specify the cache key. Caching 
   ''' works like a Hashtable where an object is inserted with a user defined key.
   ''' </summary>
   ''' <param name="request">An instance of RequestContext is passed in so that you can take its values 
   ''' (such as URL parameters) into account when choosing the key.</param>
   ''' <remarks>The string returned should be unique so that further requests can be matched to the cached object</remarks>
   Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
      ' The request argument is never read and the key is always Nothing, so no key is derived
      ' from the request. Distinct keys per request would need an override of this method that
      ' returns a different string for each case.
      Dim key As String = Nothing
      Return key
   End Function


End Class

' Checks the generated report classes of both assemblies against their layouts and checks the
' cached report components. The first test requires each typed Section or IParameterField property
' to return the layout entry of the matching name. It also requires the number of such properties
' to equal the layout's totals. The second test sites every cached component in one Container. It
' then checks that CreateReport builds a fresh report of the matching type on the same site, and
' that the cache settings ignore whatever is assigned to them.
Imports System.ComponentModel
Imports System.Reflection
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Xunit

Public Class ReportTests

    Private Shared ReadOnly Part001 As Assembly = GetType(solsaLin.Desiner.rptNightAudit).Assembly
    Private Shared ReadOnly Part002 As Assembly = GetType(lorraTo.Desiner.dsReport).Assembly

    <Fact>
    Public Sub EveryTypedSectionAndParameterFieldReturnsTheLayoutEntryOfItsName()
        Dim reports As Type() = Part001.GetTypes().Concat(Part002.GetTypes()).
            Where(Function(t) GetType(ReportClass).IsAssignableFrom(t)).ToArray()
        ' This fixed count fails as soon as a report class is added or removed.
        Assert.Equal(77, reports.Length)
        For Each reportType As Type In reports
            Dim report As ReportClass = DirectCast(Activator.CreateInstance(reportType), ReportClass)
            Dim sections As Integer = 0
            Dim parameters As Integer = 0
            For Each p As PropertyInfo In reportType.GetProperties()
                If p.PropertyType Is GetType(Section) Then
                    ' The report name prefix makes a failure name the report. For example,
                    ' property Section2 of rptX must return a section named "Section2".
                    Assert.Equal(reportType.Name & "." & p.Name, reportType.Name & "." & DirectCast(p.GetValue(report), Section).Name)
                    sections += 1
                ElseIf p.PropertyType Is GetType(IParameterField) Then
                    ' A property named Parameter_Foo must return the field named "Foo".
                    Assert.Equal(reportType.Name & "." & p.Name, reportType.Name & ".Parameter_" & DirectCast(p.GetValue(report), IParameterField).Name)
                    parameters += 1
                End If
            Next
            ' Equal counts also catch layout entries that no typed property exposes.
            Assert.Equal(sections, report.ReportDefinition.Sections.Count)
            Assert.Equal(parameters, report.DataDefinition.ParameterFields.Count)
        Next
    End Sub

    <Fact>
    Public Sub EveryCachedComponentBuildsANewSitedReportOfItsOwnTypeAndKeepsItsSettings()
        Dim components As Type() = Part002.GetTypes().Where(Function(t) GetType(ICachedReport).IsAssignableFrom(t)).ToArray()
        Assert.Equal(76, components.Length)
        Using container As New Container()
            For Each componentType As Type In components
                Dim cached As ICachedReport = DirectCast(Activator.CreateInstance(componentType), ICachedReport)
                ' The component has to be added before CreateReport, because the reports are
                ' expected to share its Site. Without a site, second.Site.Container below would
                ' fail.
                container.Add(DirectCast(cached, IComponent), componentType.Name)
                Dim first As ReportDocument = cached.CreateReport()
                Dim second As ReportDocument = cached.CreateReport()
                ' For example, CachedrptNightAudit must build an rptNightAudit.
                Assert.Equal("Cached" & first.GetType().Name, componentType.Name)
                Assert.IsType(first.GetType(), second)
                Assert.NotSame(first, second)
                Assert.Same(DirectCast(cached, IComponent).Site, first.Site)
                Assert.Same(container, second.Site.Container)

                ' Each setting is assigned the opposite of its expected value. The asserts then
                ' show the getters ignore the setters: IsCacheable stays True, ShareDBLogonInfo
                ' stays False, and the timeout stays at DEFAULT_TIMEOUT.
                cached.IsCacheable = False
                cached.ShareDBLogonInfo = True
                cached.CacheTimeOut = TimeSpan.FromSeconds(1)
                Assert.True(cached.IsCacheable)
                Assert.False(cached.ShareDBLogonInfo)
                Assert.Equal(CachedReportConstants.DEFAULT_TIMEOUT, cached.CacheTimeOut)
                Assert.Null(cached.GetCustomizedCacheKey(New RequestContext()))
            Next
        End Using
    End Sub

End Class

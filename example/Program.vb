' Lists the sections and parameters of each report named on the command line, then turns
' comma-separated lines from standard input into dsReport XML. Type lookup runs over two report
' assemblies. A matching "Cached" component is preferred to the bare report class. All reports are
' built inside one Container, which is disposed before any input is read. Reading the layout can
' throw if a report's resource is missing, which ends the run.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports lorraTo.Desiner

''' <summary>
''' Does a report host's part: builds each report named on the command line as a report server
''' would, prints its layout, then fills a dsReport from standard input and prints its XML.
''' </summary>
Module Program

    Sub Main(args As String())
        ' Both assemblies are searched, and names are matched against simple type names only. If
        ' two types share a name, the one from the first assembly wins.
        Dim types As Type() = GetType(solsaLin.Desiner.rptNightAudit).Assembly.GetTypes().
            Concat(GetType(dsReport).Assembly.GetTypes()).ToArray()
        Using container As New Container()
            For Each name As String In args
                ' The match is exact and case-sensitive: the argument rptNightAudit matches the
                ' type CachedrptNightAudit.
                Dim cachedType As Type = types.FirstOrDefault(Function(t) t.Name = "Cached" & name AndAlso GetType(ICachedReport).IsAssignableFrom(t))
                Dim reportType As Type = types.FirstOrDefault(Function(t) t.Name = name AndAlso GetType(ReportClass).IsAssignableFrom(t))
                Dim report As ReportClass
                If cachedType IsNot Nothing Then
                    Dim cached As ICachedReport = DirectCast(Activator.CreateInstance(cachedType), ICachedReport)
                    ' The component is sited under its type name before CreateReport is called;
                    ' ReportTests expects the created report to share this site.
                    container.Add(DirectCast(cached, IComponent), cachedType.Name)
                    Console.WriteLine("{0} through {1}: IsCacheable {2}, CacheTimeOut {3}, cache key {4}", name, cachedType.Name,
                        cached.IsCacheable, cached.CacheTimeOut, If(cached.GetCustomizedCacheKey(New RequestContext()), "(default)"))
                    report = DirectCast(cached.CreateReport(), ReportClass)
                ElseIf reportType IsNot Nothing Then
                    Console.WriteLine("{0}, with New", name)
                    report = DirectCast(Activator.CreateInstance(reportType), ReportClass)
                Else
                    Console.WriteLine("{0}: no such report", name)
                    Continue For
                End If
                ' The first access to ReportDefinition or DataDefinition loads the layout.
                For Each section As Section In report.ReportDefinition.Sections
                    Console.WriteLine("  Section {0}", section.Name)
                Next
                For Each field As IParameterField In report.DataDefinition.ParameterFields
                    Console.WriteLine("  Parameter {0}", field.Name)
                Next
            Next
        End Using

        ' By this point the container's Using block has disposed every component added to it.
        Dim data As New dsReport()
        Dim line As String = Console.ReadLine()
        Do While line IsNot Nothing
            Dim row As dsReport.brireNexTableRow = data.brireNexTable.NeweZeeTableRow()
            ' The first field goes to the first column and so on. A line with more fields than the
            ' table has columns makes the ItemArray setter throw. Commas inside a value cannot be
            ' escaped.
            row.ItemArray = line.Split(","c)
            data.brireNexTable.AddeZeeTableRow(row)
            line = Console.ReadLine()
        Loop
        ' No XmlWriteMode is passed, so this writes the data without the schema.
        data.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub

End Module

' Stand-in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine): a report class loads
' the plain text layout embedded beside it, one "Section NAME" or "Parameter NAME" line per entry, and
' renders nothing.
Imports System.Collections.ObjectModel
Imports System.IO
Imports CrystalDecisions.Shared

Namespace CrystalReports.Engine

    ''' <summary>
    ''' Empty in this stub; the real ReportDocument also loads, exports and prints reports.
    ''' </summary>
    Public Class ReportDocument
        Inherits System.ComponentModel.Component
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Private _reportDefinition As ReportDefinition
        Private _dataDefinition As DataDefinition

        Public Overridable Property ResourceName As String

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Load()
                Return _reportDefinition
            End Get
        End Property

        Public ReadOnly Property DataDefinition As DataDefinition
            Get
                Load()
                Return _dataDefinition
            End Get
        End Property

        ''' <summary>
        ''' Reads the layout, once, from the manifest resource "namespace.ResourceName" of the report
        ''' class's own assembly.
        ''' </summary>
        Private Sub Load()
            If _reportDefinition IsNot Nothing Then Return
            Dim name As String = Me.GetType().Namespace & "." & ResourceName
            Dim stream As Stream = Me.GetType().Assembly.GetManifestResourceStream(name)
            If stream Is Nothing Then Throw New FileNotFoundException("No report layout resource " & name, name)
            Dim sections As New List(Of Section)
            Dim parameters As New List(Of IParameterField)
            Using reader As New StreamReader(stream)
                Dim line As String = reader.ReadLine()
                Do While line IsNot Nothing
                    Dim parts As String() = line.Split(New Char() {" "c}, 2)
                    If parts(0) = "Section" Then sections.Add(New Section(parts(1)))
                    If parts(0) = "Parameter" Then parameters.Add(New ParameterField(parts(1)))
                    line = reader.ReadLine()
                Loop
            End Using
            _dataDefinition = New DataDefinition(parameters.AsReadOnly())
            _reportDefinition = New ReportDefinition(sections.AsReadOnly())
        End Sub
    End Class

    ''' <summary>
    ''' The real ReportDefinition also exposes areas and report objects, and its Sections is a
    ''' Sections collection, not a ReadOnlyCollection.
    ''' </summary>
    Public Class ReportDefinition
        Friend Sub New(sections As ReadOnlyCollection(Of Section))
            Me.Sections = sections
        End Sub

        Public ReadOnly Property Sections As ReadOnlyCollection(Of Section)
    End Class

    Public Class DataDefinition
        Friend Sub New(parameterFields As ReadOnlyCollection(Of IParameterField))
            Me.ParameterFields = parameterFields
        End Sub

        Public ReadOnly Property ParameterFields As ReadOnlyCollection(Of IParameterField)
    End Class

    Public Class Section
        Friend Sub New(name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String
    End Class

    Friend Class ParameterField
        Implements IParameterField

        Friend Sub New(name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String Implements IParameterField.Name
    End Class

End Namespace

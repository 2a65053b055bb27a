' Stand-in for the Crystal Reports runtime (a report renderer that no registry serves): only the
' members that the program calls. A typed report loads its layout from the embedded resource that
' ResourceName names and fails when there is none; its definition has the five sections of a
' report. It renders nothing: there is no printer, and PrintToPrinter prints nothing.
Imports System.ComponentModel

Namespace CrystalDecisions.Shared
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class LoadSaveReportException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class Section
        Private ReadOnly sectionName As String

        Friend Sub New(ByVal name As String)
            sectionName = name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return sectionName
            End Get
        End Property
    End Class

    Public Class Sections
        Inherits ObjectModel.ReadOnlyCollection(Of Section)

        Friend Sub New(ByVal list As Collections.Generic.IList(Of Section))
            MyBase.New(list)
        End Sub
    End Class

    Public Class ReportDefinition
        ' Report header, page header, details, report footer and page footer.
        Private ReadOnly reportSections As New Sections(New Section() {New Section("Section1"), New Section("Section2"), New Section("Section3"), New Section("Section4"), New Section("Section5")})

        Public ReadOnly Property Sections() As Sections
            Get
                Return reportSections
            End Get
        End Property
    End Class

    Public Class ReportDocument
        Inherits Component

        Private definition As ReportDefinition
        Private source As Object

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                If definition Is Nothing Then definition = LoadDefinition()
                Return definition
            End Get
        End Property

        Protected Overridable Function LoadDefinition() As ReportDefinition
            Return New ReportDefinition
        End Function

        Public Sub SetDataSource(ByVal dataSet As Object)
            source = dataSet
        End Sub

        ' There is no printer: the layout is loaded, as for printing, and nothing is printed.
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim layout As ReportDefinition = Me.ReportDefinition
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String

        Protected Overrides Function LoadDefinition() As ReportDefinition
            Using layout As IO.Stream = Me.GetType().Assembly.GetManifestResourceStream(ResourceName)
                If layout Is Nothing Then Throw New LoadSaveReportException("No embedded report " & ResourceName & ".")
            End Using
            Return MyBase.LoadDefinition()
        End Function
    End Class
End Namespace

Namespace CrystalDecisions.ReportSource
    Public Interface ICachedReport
        Property IsCacheable() As Boolean
        Property ShareDBLogonInfo() As Boolean
        Property CacheTimeOut() As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(1)
    End Class
End Namespace

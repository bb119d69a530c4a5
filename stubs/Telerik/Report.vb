' Stand-in for Telerik Reporting: the report, its sections and groups, data sources and report sources.
Imports System.Data.SqlClient
Imports Telerik.Reporting.Drawing

Namespace Telerik.Reporting

    Public Interface IReportDocument
    End Interface

    Public Class Report
        Inherits ReportItemBase
        Implements IReportDocument, ISupportInitialize

        Public Property DataSource As Object
        Public Property Width As Unit = Unit.Inch(6.5)
        Public Property Culture As Globalization.CultureInfo
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property StyleSheet As New StyleSheet
        Public ReadOnly Property Groups As New GroupCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public MustInherit Class ReportSectionBase
        Inherits ReportItemBase
        Public Property Height As Unit
        Public Property KeepTogether As Boolean = True
    End Class

    Public MustInherit Class ReportSection
        Inherits ReportSectionBase
    End Class

    Public Class PageHeaderSection
        Inherits ReportSection
    End Class

    Public Class PageFooterSection
        Inherits ReportSection
    End Class

    Public Class ReportHeaderSection
        Inherits ReportSection
    End Class

    Public Class ReportFooterSection
        Inherits ReportSection
    End Class

    Public Class DetailSection
        Inherits ReportSection
    End Class

    Public Class GroupHeaderSection
        Inherits ReportSection
        Public Property PrintOnEveryPage As Boolean
    End Class

    Public Class GroupFooterSection
        Inherits ReportSection
    End Class

    Public Enum GroupKeepTogether
        None
        FirstDetail
    End Enum

    ''' <summary>Rows with the same values of the Groupings form one group; no Groupings = all rows.</summary>
    Public Class Group
        Public Property Name As String = ""
        Public Property GroupHeader As GroupHeaderSection
        Public Property GroupFooter As GroupFooterSection
        Public Property GroupKeepTogether As GroupKeepTogether
        Public ReadOnly Property Groupings As New GroupingCollection
    End Class

    Public Class GroupCollection
        Inherits List(Of Group)
    End Class

    Public Class Grouping
        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub
        Public Property Expression As String
    End Class

    Public Class GroupingCollection
        Inherits List(Of Grouping)
    End Class

    ''' <summary>Runs SelectCommand through SqlClient with its parameters when the report is processed.</summary>
    Public Class SqlDataSource
        Public Property Name As String = ""
        Public Property ConnectionString As String = ""
        Public Property ProviderName As String = ""
        Public Property SelectCommand As String = ""
        Public ReadOnly Property Parameters As New SqlDataSourceParameterCollection

        Friend Function Fill() As DataTable
            ' A name from the program's connectionStrings stands for its connection string.
            Dim named = Configuration.ConfigurationManager.ConnectionStrings(ConnectionString)
            Dim cs = If(named IsNot Nothing, named.ConnectionString, ConnectionString)
            If Not cs.Contains("=") Then Throw New InvalidOperationException("Connection string '" & cs & "' is not defined in the configuration file.")
            Dim dt As New DataTable
            ' ProviderName is never read: this stub always connects through SqlClient, unlike
            ' Telerik's SqlDataSource, which picks its data provider by ProviderName.
            Using cn As New SqlConnection(cs), cmd As New SqlCommand(SelectCommand, cn)
                For Each p In Parameters
                    Dim sp = cmd.CreateParameter()
                    sp.ParameterName = If(p.Name.StartsWith("@"), p.Name, "@" & p.Name)
                    sp.DbType = p.DbType
                    sp.Value = If(p.Value, DBNull.Value)
                    cmd.Parameters.Add(sp)
                Next
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
            End Using
            Return dt
        End Function
    End Class

    Public Class SqlDataSourceParameter
        Public Sub New(name As String, dbType As DbType, value As Object)
            Me.Name = name
            Me.DbType = dbType
            Me.Value = value
        End Sub
        Public Property Name As String
        Public Property DbType As DbType
        Public Property Value As Object
    End Class

    Public Class SqlDataSourceParameterCollection
        Inherits List(Of SqlDataSourceParameter)
        Public Overloads Function Add(name As String, dbType As DbType, value As Object) As SqlDataSourceParameter
            Dim p As New SqlDataSourceParameter(name, dbType, value)
            Add(p)
            Return p
        End Function
    End Class

    Public MustInherit Class ReportSource
    End Class

    Public Class InstanceReportSource
        Inherits ReportSource
        Public Property ReportDocument As IReportDocument
    End Class

    ''' <summary>Several reports shown and printed one after another.</summary>
    Public Class ReportBook
        Implements IReportDocument
        Public Sub New()
            Reports = New ReportCollection(ReportSources)
        End Sub
        Public ReadOnly Property ReportSources As New ReportSourceCollection
        ''' <summary>The older view of the book: each report added here is added to ReportSources.</summary>
        Public ReadOnly Property Reports As ReportCollection
    End Class

    Public Class ReportSourceCollection
        Inherits List(Of ReportSource)
    End Class

    Public Class ReportCollection
        Inherits ObjectModel.Collection(Of Report)
        Private ReadOnly _sources As ReportSourceCollection
        Friend Sub New(sources As ReportSourceCollection)
            _sources = sources
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Report)
            MyBase.InsertItem(index, item)
            _sources.Add(New InstanceReportSource With {.ReportDocument = item})
        End Sub
    End Class

End Namespace

' Stand-in for Crystal Reports' report engine (CrystalDecisions.CrystalReports.Engine).
' Holds only the members the project's code names. Printing writes the report as plain text:
' the report name, the printer name, then each table of the data source with its column names
' and rows, appended to "<report name>.txt" in the folder named by the environment variable
' REPORT_PRINT_DIR, else in the system temp folder. Each print job is appended, so a report
' printed page by page leaves every page in the file.
Imports System.ComponentModel
Imports System.IO
Imports System.Text

Namespace CrystalReports.Engine

    ''' <summary>A report with a data source that prints as text.</summary>
    Public Class ReportDocument
        Inherits Component

        Private m_DataSource As Object
        Private ReadOnly m_PrintOptions As New PrintOptions
        Private ReadOnly m_ReportDefinition As New ReportDefinition

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            m_DataSource = dataSet
        End Sub

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            m_DataSource = dataTable
        End Sub

        Public ReadOnly Property PrintOptions() As PrintOptions
            Get
                Return m_PrintOptions
            End Get
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return m_ReportDefinition
            End Get
        End Property

        ''' <summary>Appends the report text once per copy; collation and page bounds are not used.</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim folder As String = Environment.GetEnvironmentVariable("REPORT_PRINT_DIR")
            If String.IsNullOrEmpty(folder) Then folder = Path.GetTempPath()
            Dim filePath As String = Path.Combine(folder, Me.GetType().Name & ".txt")
            For i As Integer = 1 To nCopies
                File.AppendAllText(filePath, ToText(), New UTF8Encoding(False))
            Next
        End Sub

        ''' <summary>The report as text, as printed and as shown by the viewer.</summary>
        Friend Function ToText() As String
            Dim sb As New StringBuilder
            sb.AppendLine("Report: " & Me.GetType().Name)
            sb.AppendLine("Printer: " & m_PrintOptions.PrinterName)
            Dim tables As New List(Of DataTable)
            If TypeOf m_DataSource Is DataSet Then
                For Each t As DataTable In DirectCast(m_DataSource, DataSet).Tables
                    tables.Add(t)
                Next
            ElseIf TypeOf m_DataSource Is DataTable Then
                tables.Add(DirectCast(m_DataSource, DataTable))
            End If
            For Each t As DataTable In tables
                sb.AppendLine("[" & t.TableName & "]")
                Dim names As New List(Of String)
                For Each c As DataColumn In t.Columns
                    names.Add(c.ColumnName)
                Next
                sb.AppendLine(String.Join(vbTab, names))
                For Each r As DataRow In t.Rows
                    Dim cells As New List(Of String)
                    For Each v As Object In r.ItemArray
                        cells.Add(Convert.ToString(v))
                    Next
                    sb.AppendLine(String.Join(vbTab, cells))
                Next
            Next
            sb.AppendLine()
            Return sb.ToString()
        End Function
    End Class

    ''' <summary>Base of the generated report classes.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Sub New()
            MyBase.New()
        End Sub

        Public Overridable Property ResourceName() As String
        Public Overridable Property NewGenerator() As Boolean
        Public Overridable Property FullResourceName() As String
    End Class

    Public Class PrintOptions
        Public Property PrinterName() As String = ""
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections(ByVal index As Integer) As Section
            Get
                Return New Section
            End Get
        End Property
    End Class

    Public Class Section
    End Class

End Namespace

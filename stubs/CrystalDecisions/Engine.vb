' Stands in for SAP Crystal Reports (CrystalDecisions.CrystalReports.Engine): a plain report
' renderer. A report is a list of sections holding named report objects placed in twips; text
' objects print their Text, field objects print a column of the bound data rows, blob fields
' print an image column. Export writes a PDF of the laid-out pages.
Imports System.Data

Namespace CrystalDecisions.CrystalReports.Engine

    Public Enum AreaSectionKind
        ReportHeader = 1
        PageHeader = 2
        Detail = 4
        ReportFooter = 7
        PageFooter = 8
    End Enum

    Public MustInherit Class ReportObject
        Public Property Name As String
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Width As Integer
        Public Property Height As Integer
        ''' <summary>Border drawn around the object.</summary>
        Public Property Border As Boolean
    End Class

    Public Class TextObject
        Inherits ReportObject
        Public Property Text As String = ""
        Public Property Font As Font = New Font("Arial", 8.0F)
        Public Property Color As Color = Color.Black
    End Class

    ''' <summary>A database field, DataSource written as "{Table.Column}".</summary>
    Public Class FieldObject
        Inherits ReportObject
        Public Property DataSource As String = ""
        Public Property Font As Font = New Font("Arial", 7.0F)
    End Class

    ''' <summary>An image field read from a Byte() column, DataSource "{Table.Column}".</summary>
    Public Class BlobFieldObject
        Inherits ReportObject
        Public Property DataSource As String = ""
    End Class

    Public Class ReportObjects
        Inherits System.Collections.ObjectModel.Collection(Of ReportObject)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ReportObject
            Get
                For Each o As ReportObject In Me
                    If String.Equals(o.Name, name, StringComparison.OrdinalIgnoreCase) Then Return o
                Next
                Throw New IndexOutOfRangeException("Invalid index: report object '" & name & "' not found.")
            End Get
        End Property
    End Class

    Public Class SectionFormat
        Public Property EnableSuppress As Boolean
    End Class

    Public Class Section
        Public Sub New(ByVal name As String, ByVal kind As AreaSectionKind)
            Me.Name = name
            Me.Kind = kind
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property Kind As AreaSectionKind
        Public Property Height As Integer
        Public ReadOnly Property SectionFormat As New SectionFormat
        Public ReadOnly Property ReportObjects As New ReportObjects
    End Class

    Public Class Sections
        Inherits System.Collections.ObjectModel.Collection(Of Section)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Section
            Get
                For Each s As Section In Me
                    If String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase) Then Return s
                Next
                Throw New IndexOutOfRangeException("Invalid index: section '" & name & "' not found.")
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections

        ''' <summary>All report objects of all sections.</summary>
        Public ReadOnly Property ReportObjects As ReportObjects
            Get
                Dim all As New ReportObjects
                For Each s As Section In Sections
                    For Each o As ReportObject In s.ReportObjects
                        all.Add(o)
                    Next
                Next
                Return all
            End Get
        End Property
    End Class

    Public Class ReportDocument
        Implements IDisposable

        Private ReadOnly _definition As New ReportDefinition
        Private _data As DataSet

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _definition
            End Get
        End Property

        Public ReadOnly Property ExportOptions As New CrystalDecisions.Shared.ExportOptions

        ''' <summary>The data bound with SetDataSource (Nothing before).</summary>
        Public ReadOnly Property DataSource As DataSet
            Get
                Return _data
            End Get
        End Property

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            _data = dataSet
        End Sub

        Public Sub SetDataSource(ByVal table As DataTable)
            Dim ds As New DataSet
            ds.Tables.Add(table.Copy())
            _data = ds
        End Sub

        ''' <summary>Exports to ExportOptions' destination: a PDF file on disk.</summary>
        Public Sub Export()
            ' Crystal Reports also exports to other formats and destinations, such as Word, Excel
            ' or a stream; this stub throws NotSupportedException for anything but a PDF disk
            ' file.
            If ExportOptions.ExportDestinationType <> CrystalDecisions.Shared.ExportDestinationType.DiskFile Then
                Throw New NotSupportedException("Only DiskFile export is supported.")
            End If
            If ExportOptions.ExportFormatType <> CrystalDecisions.Shared.ExportFormatType.PortableDocFormat Then
                Throw New NotSupportedException("Only PortableDocFormat export is supported.")
            End If
            Dim dest = TryCast(ExportOptions.DestinationOptions, CrystalDecisions.Shared.DiskFileDestinationOptions)
            If dest Is Nothing OrElse String.IsNullOrEmpty(dest.DiskFileName) Then
                Throw New InvalidOperationException("Missing DiskFileName in export destination options.")
            End If
            PdfWriter.Write(Me, dest.DiskFileName)
        End Sub

        ''' <summary>Lays the report out into pages.</summary>
        Public Function RenderPages() As List(Of ReportPage)
            Return ReportLayout.Paginate(Me)
        End Function

        ''' <summary>
        ''' Empty here, and so is Dispose below; in Crystal Reports, Close releases the loaded
        ''' report and its resources.
        ''' </summary>
        Public Sub Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>Base of the typed report classes.</summary>
    Public Class ReportClass
        Inherits ReportDocument
    End Class

End Namespace

Namespace CrystalDecisions.ReportSource
End Namespace

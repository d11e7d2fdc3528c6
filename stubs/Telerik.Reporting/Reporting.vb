' Stand-in for Telerik Reporting's Telerik.Reporting types, written from Report1.Designer.vb's calls:
' plain holders of the layout and data sources that the designer sets, readable back so that a host
' program can walk them. No rendering and no expression evaluation.
Namespace Telerik.Reporting

    Public MustInherit Class ReportItemBase
        Public Property Name As String
        Public ReadOnly Property Style As New Style
        Public ReadOnly Property Items As New List(Of ReportItemBase)
    End Class

    Public MustInherit Class ReportItem
        Inherits ReportItemBase
        Public Property Location As PointU
        Public Property Size As SizeU
        Public Property StyleName As String
    End Class

    Public MustInherit Class TextItemBase
        Inherits ReportItem
        Public Property Value As String
        Public Property CanGrow As Boolean
    End Class

    Public Class TextBox
        Inherits TextItemBase
    End Class

    Public Class HtmlTextBox
        Inherits TextItemBase
    End Class

    Public MustInherit Class SectionBase
        Inherits ReportItemBase
        Public Property Height As Unit
    End Class

    Public Class PageHeaderSection
        Inherits SectionBase
    End Class

    Public Class PageFooterSection
        Inherits SectionBase
    End Class

    Public Class ReportHeaderSection
        Inherits SectionBase
    End Class

    Public Class ReportFooterSection
        Inherits SectionBase
    End Class

    Public Class GroupHeaderSection
        Inherits SectionBase
        Public Property PrintOnEveryPage As Boolean
    End Class

    Public Class GroupFooterSection
        Inherits SectionBase
    End Class

    Public Class DetailSection
        Inherits SectionBase
    End Class

    Public Class Grouping
        Public ReadOnly Property Expression As String

        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub
    End Class

    Public Class Group
        Public Property Name As String
        Public Property GroupHeader As GroupHeaderSection
        Public Property GroupFooter As GroupFooterSection
        Public ReadOnly Property Groupings As New List(Of Grouping)
    End Class

    Public Class TableGroup
        Public Property Name As String
        Public Property ReportItem As ReportItemBase
        Public ReadOnly Property Groupings As New List(Of Grouping)
    End Class

    Public Class TableBodyColumn
        Public ReadOnly Property Width As Unit

        Public Sub New(width As Unit)
            Me.Width = width
        End Sub
    End Class

    Public Class TableBodyRow
        Public ReadOnly Property Height As Unit

        Public Sub New(height As Unit)
            Me.Height = height
        End Sub
    End Class

    Public Class TableBody
        Private ReadOnly cells As New Dictionary(Of (Integer, Integer), ReportItemBase)
        Public ReadOnly Property Columns As New List(Of TableBodyColumn)
        Public ReadOnly Property Rows As New List(Of TableBodyRow)

        Public Sub SetCellContent(rowIndex As Integer, columnIndex As Integer, item As ReportItemBase)
            cells((rowIndex, columnIndex)) = item
        End Sub

        ''' <summary>The item set into a cell, or Nothing.</summary>
        Default Public ReadOnly Property Item(rowIndex As Integer, columnIndex As Integer) As ReportItemBase
            Get
                Dim content As ReportItemBase = Nothing
                cells.TryGetValue((rowIndex, columnIndex), content)
                Return content
            End Get
        End Property
    End Class

    Public Class Table
        Inherits ReportItem
        Public Property DataSource As Object
        Public ReadOnly Property Body As New TableBody
        Public ReadOnly Property ColumnGroups As New List(Of TableGroup)
        Public ReadOnly Property RowGroups As New List(Of TableGroup)
    End Class

    Public Class ObjectDataSourceParameter
        Public ReadOnly Property Name As String
        Public ReadOnly Property Type As System.Type
        Public ReadOnly Property Value As Object

        Public Sub New(name As String, type As System.Type, value As Object)
            Me.Name = name
            Me.Type = type
            Me.Value = value
        End Sub
    End Class

    ''' <summary>A data source that the engine resolves by creating DataSource (a type) and calling its DataMember method.</summary>
    Public Class ObjectDataSource
        Public Property Name As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public ReadOnly Property Parameters As New List(Of ObjectDataSourceParameter)
    End Class

    ''' <summary>
    ''' Telerik's ReportParameterType also has Boolean, DateTime and Float; this stub has only
    ''' String and Integer, so a report parameter of another type cannot be declared against it.
    ''' </summary>
    Public Enum ReportParameterType
        [String]
        [Integer]
    End Enum

    Public Class ReportParameter
        Public Property Name As String
        Public Property Text As String
        Public Property Type As ReportParameterType
        Public Property Value As Object
        Public Property Visible As Boolean
    End Class

    Public Class PageSettings
        Public Property Margins As MarginsU
        Public Property PaperKind As System.Drawing.Printing.PaperKind
    End Class

    Public Class Report
        Inherits ReportItemBase
        Implements System.ComponentModel.ISupportInitialize
        Public Property DataSource As Object
        Public Property Width As Unit
        Public ReadOnly Property Groups As New List(Of Group)
        Public ReadOnly Property ReportParameters As New List(Of ReportParameter)
        Public ReadOnly Property StyleSheet As New List(Of StyleRule)
        Public ReadOnly Property PageSettings As New PageSettings

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

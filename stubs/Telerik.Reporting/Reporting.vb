' Stand-in for the reporting library (namespace Telerik.Reporting), which no registry here serves.
' It holds just the types and members that the reports in src/ call, as plain properties and lists.
Namespace Telerik.Reporting

    ''' <summary>
    ''' Holds what a report's setup code assigns as plain auto-properties and read-only lists, with
    ''' no checks or behaviour of their own; only the text output beside it reads some of them.
    ''' </summary>
    Public Class ReportItemBase
        Public Property Name As String
    End Class

    Public Class TextBox
        Inherits ReportItemBase
        Public Property Location As Drawing.PointU
        Public Property Size As Drawing.SizeU
        Public ReadOnly Property Style As New Drawing.Style()
        Public Property StyleName As String
        Public Property Value As String
    End Class

    Public MustInherit Class SectionBase
        Inherits ReportItemBase
        Public Property Height As Drawing.Unit
        Public ReadOnly Property Items As New List(Of ReportItemBase)
    End Class

    Public Class PageHeaderSection
        Inherits SectionBase
        Public Property PrintOnFirstPage As Boolean
    End Class

    Public Class PageFooterSection
        Inherits SectionBase
    End Class

    Public Class ReportHeaderSection
        Inherits SectionBase
    End Class

    Public Class DetailSection
        Inherits SectionBase
    End Class

    Public Class Margins
        Public Property Bottom As Drawing.Unit
        Public Property Left As Drawing.Unit
        Public Property Right As Drawing.Unit
        Public Property Top As Drawing.Unit
    End Class

    Public Class PageSettings
        Public Property Landscape As Boolean
        Public ReadOnly Property Margins As New Margins()
        Public Property PaperKind As Global.System.Drawing.Printing.PaperKind
    End Class

    Public Class ParameterAvailableValues
        Public Property DataSource As Object
        Public Property DisplayMember As String
        Public Property ValueMember As String
        Public ReadOnly Property Sorting As New List(Of Data.Sorting)
        Public ReadOnly Property Filters As New List(Of Data.Filter)
    End Class

    Public Class ParameterUI
        Public Property Text As String
        Public Property Visible As Boolean
        Public Property MultiValue As Boolean
        Public ReadOnly Property AvailableValues As New ParameterAvailableValues()
    End Class

    Public Class ReportParameter
        Public Property Name As String
        ''' <summary>A String, or for a multi-value parameter a String or a list of them.</summary>
        Public Property Value As Object
        Public ReadOnly Property UI As New ParameterUI()
    End Class

    Partial Public Class Report
        Implements Global.System.ComponentModel.ISupportInitialize

        Public Property DataSource As Object
        Public ReadOnly Property Filters As New List(Of Data.Filter)
        Public ReadOnly Property Items As New List(Of ReportItemBase)
        Public ReadOnly Property PageSettings As New PageSettings()
        Public ReadOnly Property ReportParameters As New List(Of ReportParameter)
        Public ReadOnly Property Style As New Drawing.Style()
        Public ReadOnly Property StyleSheet As New List(Of Drawing.StyleRule)
        Public Property Width As Drawing.Unit

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

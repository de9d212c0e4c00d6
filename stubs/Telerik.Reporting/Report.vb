' A plain stand-in for the report engine's report and its parameters: it holds what it is given.
Namespace Telerik.Reporting

    Public Interface IReportDocument
    End Interface

    Public Class Report
        Implements IReportDocument, System.ComponentModel.ISupportInitialize

        Public Property DataSource As Object
        Public ReadOnly Property Items As New List(Of ReportItemBase)
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property ReportParameters As New ReportParameterCollection
        Public ReadOnly Property Style As New Drawing.Style
        Public ReadOnly Property StyleSheet As New List(Of Drawing.StyleRule)
        Public Property Width As Drawing.Unit

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PageSettings
        Public Property Landscape As Boolean
        Public ReadOnly Property Margins As New PageMargins
        Public Property PaperKind As System.Drawing.Printing.PaperKind
    End Class

    Public Class PageMargins
        Public Property Bottom As Drawing.Unit
        Public Property Left As Drawing.Unit
        Public Property Right As Drawing.Unit
        Public Property Top As Drawing.Unit
    End Class

    ''' <summary>
    ''' Only Integer exists in this stub, while the engine's ReportParameterType also has other
    ''' types such as String, Boolean, DateTime and Float.
    ''' </summary>
    Public Enum ReportParameterType
        [Integer]
    End Enum

    Public Class ReportParameter
        Public Property AllowNull As Boolean
        Public Property Name As String
        Public Property Type As ReportParameterType
        Public Property Value As Object
        Public Property Visible As Boolean
    End Class

    Public Class ReportParameterCollection
        Inherits List(Of ReportParameter)

        ''' <summary>The parameter of that name, so that a host can set its value.</summary>
        Default Public Overloads ReadOnly Property Item(name As String) As ReportParameter
            Get
                Return Find(Function(parameter) parameter.Name = name)
            End Get
        End Property
    End Class

End Namespace

' A plain stand-in for the report engine's report items: they hold what they are given.
Namespace Telerik.Reporting

    Public MustInherit Class ReportItemBase
        Public Property Name As String
    End Class

    Public Class DetailSection
        Inherits ReportItemBase

        Public Property Height As Drawing.Unit
        Public ReadOnly Property Items As New List(Of ReportItemBase)
    End Class

    Public Class TextBox
        Inherits ReportItemBase

        Public Property CanGrow As Boolean
        Public Property Location As Drawing.PointU
        Public Property Size As Drawing.SizeU
        Public Property StyleName As String
        Public Property Value As String
    End Class

End Namespace

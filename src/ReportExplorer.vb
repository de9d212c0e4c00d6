' Finds concrete types in this assembly that implement IReportDocument and carry Browsable Yes,
' and returns them sorted by short type name.
Imports System.Collections.Generic
Imports System.Reflection
Imports Telerik.Reporting

Public NotInheritable Class ReportExplorer

    ''' <summary>
    ''' Private constructor prevents creating instances.
    ''' </summary>
    Private Sub New()
    End Sub

    Shared Function GetReports() As List(Of System.Type)

        Dim reports As List(Of System.Type) = New List(Of System.Type)()
        Dim assembly As Assembly = GetType(ReportExplorer).Assembly

        For Each type As System.Type In assembly.GetTypes()
            If type.IsAbstract Then
                Continue For
            End If

            ' Types with no Browsable attribute get its default, Yes, so they are kept.
            If GetType(IReportDocument).IsAssignableFrom(type) AndAlso System.ComponentModel.TypeDescriptor.GetAttributes(type)(GetType(System.ComponentModel.BrowsableAttribute)).Equals(System.ComponentModel.BrowsableAttribute.Yes) Then
                reports.Add(type)
            End If
        Next

        reports.Sort(AddressOf CompareByName)

        Return reports
    End Function

    Private Shared Function CompareByName(ByVal t1 As System.Type, ByVal t2 As System.Type) As Integer
        ' Culture-sensitive comparison of Name only, so same-named types in different namespaces
        ' compare equal.
        Return t1.Name.CompareTo(t2.Name)
    End Function
End Class

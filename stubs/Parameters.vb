' Stand-in for DevExpress.XtraReports.Parameters (a commercial engine no registry serves): a report's
' parameters, each holding the value it is given.
Namespace DevExpress.XtraReports.Parameters

    Public Class Parameter
        Public Property Name As String
        Public Property Value As Object
    End Class

    ''' <summary>
    ''' The report's parameters in the order added; a parameter can also be found by its name.
    ''' </summary>
    Public Class ParameterCollection
        Inherits List(Of Parameter)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Parameter
            Get
                Return Find(Function(p) p.Name = name)
            End Get
        End Property
    End Class

End Namespace

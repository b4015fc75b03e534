Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>
    ''' The client's setup row.
    ''' </summary>
    Public Class Setup

        Private Setup_Information As String

        ''' <summary>
        ''' The client's name from the setup row.
        ''' </summary>
        Public Shared Function GetClientName(ByVal connection As IDbConnection) As String
            Return Helper.GetText("SELECT ClientName FROM Setup ORDER BY SetupID LIMIT 1", connection, Nothing)
        End Function

        ''' <summary>
        ''' Loads the setup row that the filter, an SQL condition such as "SetupID=1", selects.
        ''' </summary>
        Public Sub New(ByVal filter As String, ByVal connection As IDbConnection)
            Setup_Information = Helper.GetText("SELECT Information FROM Setup WHERE " & filter, connection, Nothing)
        End Sub

        ''' <summary>
        ''' The row's information text; "" when it has none.
        ''' </summary>
        Public ReadOnly Property Information() As String
            Get
                Return Setup_Information
            End Get
        End Property

    End Class

End Namespace

' Stand-in for the host program's Fennoren.Shopaid.Data4Sql: commands and parameters for a
' connection's own provider, and the store and setup rows that a print reads (db/schema.sql).
Namespace Fennoren.Shopaid.Data4Sql

    Public Class Factory

        Public Shared Function CreateCommand(ByVal Con As DbConnection) As DbCommand
            Return Con.CreateCommand()
        End Function

        Public Shared Function CreateParameter(ByVal Con As DbConnection, ByVal Name As String, ByVal Value As Object) As DbParameter
            Using Cmd As DbCommand = Con.CreateCommand()
                Dim Parameter As DbParameter = Cmd.CreateParameter()
                Parameter.ParameterName = Name
                Parameter.Value = Value
                Return Parameter
            End Using
        End Function

    End Class

    ''' <summary>A store row, loaded by a filter "Column=Value" such as "StoreCode=1".</summary>
    Public Class Store
        Public ReadOnly Precision As Integer

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            Dim Parts() As String = Filter.Split("="c)
            Using Cmd As DbCommand = Factory.CreateCommand(Con)
                Cmd.CommandText = "SELECT `Precision` FROM Stores WHERE `" & Parts(0).Trim().Replace("`", "``") & "` = @Value"
                Cmd.Parameters.Add(Factory.CreateParameter(Con, "@Value", Parts(1).Trim()))
                Dim Value As Object = Cmd.ExecuteScalar()
                If Value Is Nothing Then Throw New ApplicationException("No store where " & Filter)
                Precision = CInt(Value)
            End Using
        End Sub
    End Class

    Public Class Setup

        Public Shared Function GetClientName(ByVal Con As DbConnection) As String
            Using Cmd As DbCommand = Factory.CreateCommand(Con)
                Cmd.CommandText = "SELECT ClientName FROM Setup"
                Return Convert.ToString(Cmd.ExecuteScalar())
            End Using
        End Function

    End Class

    Public Class Tax
    End Class

    Public Class Currency
    End Class

End Namespace

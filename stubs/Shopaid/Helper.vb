' Stand-in for the host program's Fennoren.Web.Help.Helper: the database connection, store options
' and web settings, number formats, stored procedure results and amounts in words.
Imports System.Configuration
Imports System.Globalization
Imports Humanizer
Imports Fennoren.Shopaid.Data4Sql

Namespace Fennoren.Web.Help

    Public Class Helper

        ''' <summary>A new, closed MariaDB connection from the "Shopaid" connection string.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New MySqlConnector.MySqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        ''' <summary>The store's option for the key, or "" when it has none.</summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal ParamKey As String, ByVal StoreCode As Int32, ByVal Con As DbConnection) As String
            Return ReadSetting("StoreOptions", ParamKey, StoreCode, Con)
        End Function

        ''' <summary>The store's web setting for the key, or "" when it has none.</summary>
        Public Shared Function GetWebSettingsOptionValue(ByVal ParamKey As String, ByVal StoreCode As Int32, ByVal Con As DbConnection) As String
            Return ReadSetting("WebSettings", ParamKey, StoreCode, Con)
        End Function

        Private Shared Function ReadSetting(ByVal Table As String, ByVal ParamKey As String, ByVal StoreCode As Int32, ByVal Con As DbConnection) As String
            Using Cmd As DbCommand = Factory.CreateCommand(Con)
                Cmd.CommandText = "SELECT OptionValue FROM " & Table & " WHERE StoreCode = @StoreCode AND ParamKey = @ParamKey"
                Cmd.Parameters.Add(Factory.CreateParameter(Con, "@StoreCode", StoreCode))
                Cmd.Parameters.Add(Factory.CreateParameter(Con, "@ParamKey", ParamKey))
                Return Convert.ToString(Cmd.ExecuteScalar())
            End Using
        End Function

        ''' <summary>The Format string for a number of decimals: 2 gives "0.00", 0 gives "0".</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal Decimals As Int32) As String
            If Decimals <= 0 Then Return "0"
            Return "0." & New String("0"c, Decimals)
        End Function

        ''' <summary>The Format string for reports, at the default two decimals.</summary>
        Public Shared Function GetPrecision4Reports() As String
            Return GetPrecision4FormatFnc(2)
        End Function

        ''' <summary>The Format string for reports, at the store's "Precision" option.</summary>
        Public Shared Function GetPrecision4XtraReports(ByVal Con As DbConnection, ByVal StoreCode As Int32) As String
            Return GetPrecision4FormatFnc(CInt(Val(GetOptionValue4ParamKey("Precision", StoreCode, Con))))
        End Function

        ''' <summary>Calls the procedure with its one argument and returns its one text result, or the error's text.</summary>
        Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Argument As String) As String
            Try
                Using Con As DbConnection = GetConnection()
                    Con.Open()
                    Using Cmd As DbCommand = Factory.CreateCommand(Con)
                        Cmd.CommandText = "CALL `" & ProcedureName.Replace("`", "``") & "`(@Argument)"
                        Cmd.Parameters.Add(Factory.CreateParameter(Con, "@Argument", Argument))
                        Return Convert.ToString(Cmd.ExecuteScalar())
                    End Using
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ''' <summary>The amount in English words, in rupees and paise.</summary>
        Public Shared Function AmountInWords(ByVal Amount As Double) As String
            Dim English As New CultureInfo("en")
            Dim Paise As Long = CLng(Math.Round(Math.Abs(Amount) * 100))
            Dim Words As String = "Rupees " & (Paise \ 100).ToWords(English)
            If Paise Mod 100 <> 0 Then Words &= " and " & (Paise Mod 100).ToWords(English) & " paise"
            Return Words & " only"
        End Function

    End Class

End Namespace

' Stand-in for the host's helper library Fennoren.Web.Help: the connection to the host's database (SQLite here, its
' connection string in the environment variable FENNOREN_DB), the money formats built from the number of decimals
' that the host keeps in its settings (OptionParameter rows), and amounts in words as an Indian invoice prints them.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Fennoren.Web.Help

    Public Class Helper
        Private Const ConnectionSetting As String = "FENNOREN_DB"
        Private Shared ReadOnly Ones() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", _
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        ''' <summary>A new, closed connection to the host's database.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New SqliteConnection(Environment.GetEnvironmentVariable(ConnectionSetting))
        End Function

        ''' <summary>The format string for amounts in transactions, such as {0:F2}.</summary>
        Public Shared Function GetPrecision4Trans() As String
            Return Precision("DecimalPlaces4Trans")
        End Function

        ''' <summary>The format string for amounts in reports, such as {0:F2}.</summary>
        Public Shared Function GetPrecision4Reports() As String
            Return Precision("DecimalPlaces4Reports")
        End Function

        Private Shared Function Precision(ByVal parameterKey As String) As String
            Using con As DbConnection = GetConnection()
                con.Open()
                Using cmd As DbCommand = con.CreateCommand()
                    cmd.CommandText = "SELECT ParameterValue FROM OptionParameter WHERE ParameterKey = @ParameterKey"
                    AddParameter(cmd, "@ParameterKey", parameterKey)
                    Return "{0:F" & CInt(cmd.ExecuteScalar()) & "}"
                End Using
            End Using
        End Function

        Friend Shared Sub AddParameter(ByVal cmd As DbCommand, ByVal name As String, ByVal value As Object)
            Dim parameter As DbParameter = cmd.CreateParameter()
            parameter.ParameterName = name
            parameter.Value = value
            cmd.Parameters.Add(parameter)
        End Sub

        ''' <summary>
        ''' The amount in words, rupees in the Indian grouping (thousand, lakh, crore) and paise, e.g. 1234.57 gives
        ''' "One Thousand Two Hundred Thirty Four and Fifty Seven Paise Only".
        ''' </summary>
        Public Shared Function AmountInWords(ByVal amount As Decimal) As String
            Dim rupees As Long = Decimal.Truncate(amount)
            Dim paise As Integer = Decimal.Round((amount - rupees) * 100)
            Dim words As String = If(rupees = 0, "Zero", InWords(rupees))
            If paise <> 0 Then
                words &= " and " & InWords(paise) & " Paise"
            End If
            Return words & " Only"
        End Function

        Private Shared Function InWords(ByVal number As Long) As String
            If number < 20 Then
                Return Ones(number)
            ElseIf number < 100 Then
                Return (Tens(number \ 10) & " " & Ones(number Mod 10)).Trim()
            ElseIf number < 1000 Then
                Return (Ones(number \ 100) & " Hundred " & InWords(number Mod 100)).Trim()
            ElseIf number < 100000 Then
                Return (InWords(number \ 1000) & " Thousand " & InWords(number Mod 1000)).Trim()
            ElseIf number < 10000000 Then
                Return (InWords(number \ 100000) & " Lakh " & InWords(number Mod 100000)).Trim()
            End If
            Return (InWords(number \ 10000000) & " Crore " & InWords(number Mod 10000000)).Trim()
        End Function
    End Class

End Namespace

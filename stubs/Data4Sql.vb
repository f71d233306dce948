' Stand-in for the host's data layer Fennoren.Shopaid.Data4Sql, on the host's database (SQLite here). Each class
' reads, on the connection it is given, the row that the filter picks from the table of its name, and throws when
' the filter picks none. Only the columns that ZaltaVan reads are properties.
Imports System.Data.Common

Namespace Fennoren.Shopaid.Data4Sql

    Friend Module Data4SqlRow
        ''' <summary>The first row that the filter picks from the table, as text by column name.</summary>
        Friend Function Read(ByVal table As String, ByVal filter As String, ByVal con As DbConnection) As Dictionary(Of String, String)
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = "SELECT * FROM " & table & " WHERE " & filter
                Using reader As DbDataReader = cmd.ExecuteReader()
                    If Not reader.Read() Then
                        Throw New ApplicationException("No " & table & " where " & filter)
                    End If
                    Dim row As New Dictionary(Of String, String)
                    For c As Integer = 0 To reader.FieldCount - 1
                        row(reader.GetName(c)) = Convert.ToString(reader.GetValue(c), Globalization.CultureInfo.InvariantCulture)
                    Next
                    Return row
                End Using
            End Using
        End Function
    End Module

    Public Class Store
        Private ReadOnly Row As Dictionary(Of String, String)

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Row = Data4SqlRow.Read("Store", filter, con)
        End Sub

        Public ReadOnly Property StoreName() As String
            Get
                Return Row("StoreName")
            End Get
        End Property

        Public ReadOnly Property StoreBrandName() As String
            Get
                Return Row("StoreBrandName")
            End Get
        End Property

        Public ReadOnly Property Address1() As String
            Get
                Return Row("Address1")
            End Get
        End Property

        Public ReadOnly Property Address2() As String
            Get
                Return Row("Address2")
            End Get
        End Property

        Public ReadOnly Property Address3() As String
            Get
                Return Row("Address3")
            End Get
        End Property

        Public ReadOnly Property City() As String
            Get
                Return Row("City")
            End Get
        End Property

        Public ReadOnly Property Pincode() As String
            Get
                Return Row("Pincode")
            End Get
        End Property

        Public ReadOnly Property LandLine() As String
            Get
                Return Row("LandLine")
            End Get
        End Property

        Public ReadOnly Property Fax() As String
            Get
                Return Row("Fax")
            End Get
        End Property

        Public ReadOnly Property Email() As String
            Get
                Return Row("Email")
            End Get
        End Property

        Public ReadOnly Property TINNumber() As String
            Get
                Return Row("TINNumber")
            End Get
        End Property

        Public ReadOnly Property CSTNumber() As String
            Get
                Return Row("CSTNumber")
            End Get
        End Property
    End Class

    Public Class City
        Private ReadOnly Row As Dictionary(Of String, String)

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Row = Data4SqlRow.Read("City", filter, con)
        End Sub

        Public ReadOnly Property CityName() As String
            Get
                Return Row("CityName")
            End Get
        End Property
    End Class

    Public Class Customer
        Private ReadOnly Row As Dictionary(Of String, String)

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Row = Data4SqlRow.Read("Customer", filter, con)
        End Sub

        Public ReadOnly Property CustomerName() As String
            Get
                Return Row("CustomerName")
            End Get
        End Property

        Public ReadOnly Property CAAddress1() As String
            Get
                Return Row("CAAddress1")
            End Get
        End Property

        Public ReadOnly Property CAAddress2() As String
            Get
                Return Row("CAAddress2")
            End Get
        End Property

        Public ReadOnly Property CAAddress3() As String
            Get
                Return Row("CAAddress3")
            End Get
        End Property

        Public ReadOnly Property CACity() As String
            Get
                Return Row("CACity")
            End Get
        End Property

        Public ReadOnly Property CAPincode() As String
            Get
                Return Row("CAPincode")
            End Get
        End Property

        Public ReadOnly Property CAMobile() As String
            Get
                Return Row("CAMobile")
            End Get
        End Property

        Public ReadOnly Property CALandLine() As String
            Get
                Return Row("CALandLine")
            End Get
        End Property

        Public ReadOnly Property CARemarks() As String
            Get
                Return Row("CARemarks")
            End Get
        End Property

        Public ReadOnly Property DAAddress1() As String
            Get
                Return Row("DAAddress1")
            End Get
        End Property

        Public ReadOnly Property DAAddress2() As String
            Get
                Return Row("DAAddress2")
            End Get
        End Property

        Public ReadOnly Property DAAddress3() As String
            Get
                Return Row("DAAddress3")
            End Get
        End Property

        Public ReadOnly Property DACity() As String
            Get
                Return Row("DACity")
            End Get
        End Property

        Public ReadOnly Property DAPincode() As String
            Get
                Return Row("DAPincode")
            End Get
        End Property

        Public ReadOnly Property DAMobile() As String
            Get
                Return Row("DAMobile")
            End Get
        End Property

        Public ReadOnly Property DALandLine() As String
            Get
                Return Row("DALandLine")
            End Get
        End Property

        Public ReadOnly Property TINNumber() As String
            Get
                Return Row("TINNumber")
            End Get
        End Property

        Public ReadOnly Property CSTNumber() As String
            Get
                Return Row("CSTNumber")
            End Get
        End Property
    End Class

    Public Class OptionGroup
        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Data4SqlRow.Read("OptionGroup", filter, con)
        End Sub
    End Class

    Public Class OptionParameter
        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Data4SqlRow.Read("OptionParameter", filter, con)
        End Sub
    End Class

    Public Class NumberSeries
        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Data4SqlRow.Read("NumberSeries", filter, con)
        End Sub
    End Class

End Namespace

' Stand-in for the host's Fennoren.Web.Util4BillPrint: what the host's stored procedures ssp_BillCopyHeader4Print,
' ssp_BillCopyDetail4Print and ssp_GetStoreDetails4PrintOut returned, built from the host's database (SQLite here):
' the bill's header and lines as <BillInfo> XML, the store's row as <StoreDetails> XML, or a message text.
Imports System.Data.Common
Imports Fennoren.Web.Help

Namespace Fennoren.Web.Util4BillPrint

    Public Class BillPrintHelper
        Private Const BillFilter As String = " WHERE StoreCode = @SCode AND BillDate = @BDate AND BillSeries = @BSeries AND BillNumber = @BNumber"

        ''' <summary>
        ''' The header of the bill that the Hashtable's SCode, BDate, BSeries and BNumber name. The procedure's number
        ''' n (ZaltaVan passes 2) changes nothing here.
        ''' </summary>
        Public Shared Function GetBillCopyHeader4Print(ByVal con As DbConnection, ByVal bill As Hashtable, ByVal n As Integer) As String
            Return If(BillXml(con, bill, "BillHeader", "SELECT BillAmount, CustomerCode, CustomerName, OrderSeries, OrderNumber, " & _
                "OrderDate, LRNumber, DeliveryDate, Transport, AdditionalInformation, TransId, ROD, DiscountAmount FROM BillHeader" & BillFilter), _
                BillName(bill) & " not found")
        End Function

        ''' <summary>The lines of the bill that the Hashtable names, in line order.</summary>
        Public Shared Function GetBillCopyDetail4Print(ByVal con As DbConnection, ByVal bill As Hashtable, ByVal n As Integer) As String
            Return If(BillXml(con, bill, "BillDetail", "SELECT ProductCode, ProductFullName, BatchDescription, Quantity, MRP, GrossAmount, " & _
                "AmountWithOutProductDisc, Tax, TaxAmount FROM BillDetail" & BillFilter & " ORDER BY LineNumber"), _
                BillName(bill) & " has no lines")
        End Function

        ''' <summary>Runs the named procedure on a connection of its own; ssp_GetStoreDetails4PrintOut takes a store code.</summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedure As String, ByVal value As Object) As String
            If procedure <> "ssp_GetStoreDetails4PrintOut" Then
                Return "Could not find stored procedure '" & procedure & "'"
            End If
            Using con As DbConnection = Helper.GetConnection()
                con.Open()
                Using cmd As DbCommand = con.CreateCommand()
                    cmd.CommandText = "SELECT * FROM Store WHERE StoreCode = @StoreCode"
                    Helper.AddParameter(cmd, "@StoreCode", value)
                    Return If(ToXml(cmd, "StoreDetails", "Store"), "Store " & value & " not found")
                End Using
            End Using
        End Function

        Private Shared Function BillName(ByVal bill As Hashtable) As String
            Return "Bill " & bill("BSeries") & bill("BNumber") & " of store " & bill("SCode")
        End Function

        Private Shared Function BillXml(ByVal con As DbConnection, ByVal bill As Hashtable, ByVal element As String, ByVal sql As String) As String
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = sql
                Helper.AddParameter(cmd, "@SCode", bill("SCode"))
                Helper.AddParameter(cmd, "@BDate", CDate(bill("BDate")).ToString("yyyy-MM-dd"))
                Helper.AddParameter(cmd, "@BSeries", bill("BSeries"))
                Helper.AddParameter(cmd, "@BNumber", bill("BNumber"))
                Return ToXml(cmd, "BillInfo", element)
            End Using
        End Function

        ''' <summary>The command's rows as elements under the root, a column an attribute; Nothing when there is no row.</summary>
        Private Shared Function ToXml(ByVal cmd As DbCommand, ByVal root As String, ByVal element As String) As String
            Dim text As New IO.StringWriter
            Using reader As DbDataReader = cmd.ExecuteReader()
                If Not reader.HasRows Then
                    Return Nothing
                End If
                Using writer As Xml.XmlWriter = Xml.XmlWriter.Create(text, New Xml.XmlWriterSettings With {.OmitXmlDeclaration = True})
                    writer.WriteStartElement(root)
                    While reader.Read()
                        writer.WriteStartElement(element)
                        For c As Integer = 0 To reader.FieldCount - 1
                            writer.WriteAttributeString(reader.GetName(c), Convert.ToString(reader.GetValue(c), Globalization.CultureInfo.InvariantCulture))
                        Next
                        writer.WriteEndElement()
                    End While
                    writer.WriteEndElement()
                End Using
            End Using
            Return text.ToString()
        End Function
    End Class

End Namespace

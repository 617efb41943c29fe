' Stand-in for the help desk web service (MelleLio.WsHelpDesk.Proxy.RequestClient), a server that
' can't be had here. It answers the three inquiry calls of the Inquiry page from its own small data
' file, HelpDesk.xml, embedded in this assembly, and filters those rows by the criteria passed.
Imports System.IO

Namespace MelleLio.WsHelpDesk.Proxy

    Public Class RequestClient

        ''' <summary>
        ''' Letters of credit: isImport "1", or none as on the page opened without it, keeps import ones; any other value export ones.
        ''' </summary>
        Public Function Load_LCInquiry(ByVal accountId As String, ByVal isImport As String, ByVal systemId As String, _
                                       ByVal referenceNo As String, ByVal beneficiary As String, ByVal currencyCode As String, _
                                       ByVal fromLastShipmentDate As String, ByVal toLastShipmentDate As String, _
                                       ByVal orgElementId As String) As DataSet
            Return Find("LC", accountId, orgElementId, Function(row) _
                CBool(row("IsImport")) = (isImport Is Nothing OrElse isImport = "1") AndAlso Equal(row, "SYSTEMId", systemId) AndAlso _
                Contains(row, "LCReferenceNo", referenceNo) AndAlso Contains(row, "BeneficiaryName", beneficiary) AndAlso _
                Equal(row, "currencyCode", currencyCode) AndAlso _
                Within(row, "lastshipmentdate", fromLastShipmentDate, toLastShipmentDate))
        End Function

        Public Function Load_SGInquiry(ByVal accountId As String, ByVal systemId As String, ByVal applicantName As String, _
                                       ByVal shipperName As String, ByVal voyageFlightNo As String, ByVal shippingCompanyName As String, _
                                       ByVal currencyCode As String, ByVal fromShipmentDate As String, ByVal toShipmentDate As String, _
                                       ByVal orgElementId As String) As DataSet
            Return Find("SG", accountId, orgElementId, Function(row) _
                Equal(row, "SYSTEMId", systemId) AndAlso Contains(row, "ApplicantName", applicantName) AndAlso _
                Contains(row, "ShipperName", shipperName) AndAlso Contains(row, "VoyageFlightNo", voyageFlightNo) AndAlso _
                Contains(row, "ShippingCompanyName", shippingCompanyName) AndAlso Equal(row, "GoodsCurrency", currencyCode) AndAlso _
                Within(row, "ShipmentDate", fromShipmentDate, toShipmentDate))
        End Function

        Public Function Load_BGInquiry(ByVal accountId As String, ByVal systemId As String, ByVal applicantName As String, _
                                       ByVal beneficiary As String, ByVal purpose As String, ByVal bgNo As String, _
                                       ByVal currencyCode As String, ByVal fromSanctionDate As String, ByVal toSanctionDate As String, _
                                       ByVal fromExpiryDate As String, ByVal toExpiryDate As String, ByVal orgElementId As String) As DataSet
            Return Find("BG", accountId, orgElementId, Function(row) _
                Equal(row, "SYSTEMId", systemId) AndAlso Contains(row, "ApplicantName", applicantName) AndAlso _
                Contains(row, "Beneficiary", beneficiary) AndAlso Contains(row, "Purpose", purpose) AndAlso _
                Contains(row, "BGNo", bgNo) AndAlso Equal(row, "CurrencyCode", currencyCode) AndAlso _
                Within(row, "SanctionDate", fromSanctionDate, toSanctionDate) AndAlso _
                Within(row, "ExpiryDate", fromExpiryDate, toExpiryDate))
        End Function

        ''' <summary>
        ''' The rows of one table of the data file that belong to the account and org element, when
        ''' given, and match the criteria. No match gives an empty table.
        ''' </summary>
        Private Shared Function Find(ByVal tableName As String, ByVal accountId As String, ByVal orgElementId As String, _
                                     ByVal matches As Func(Of DataRow, Boolean)) As DataSet
            Dim data As New DataSet()
            Using stream As Stream = GetType(RequestClient).Assembly.GetManifestResourceStream("HelpDesk.xml")
                data.ReadXml(stream)
            End Using
            Dim rows As DataTable = data.Tables(tableName)
            Dim result As New DataSet()
            result.Tables.Add(rows.Clone())
            For Each row As DataRow In rows.Rows
                If Equal(row, "AccountId", accountId) AndAlso Equal(row, "OrgElementId", orgElementId) AndAlso matches(row) Then
                    result.Tables(0).ImportRow(row)
                End If
            Next
            Return result
        End Function

        ''' <summary>An empty criterion matches all; else the value is equal, ignoring case.</summary>
        Private Shared Function Equal(ByVal row As DataRow, ByVal column As String, ByVal criterion As String) As Boolean
            Return String.IsNullOrEmpty(criterion) OrElse String.Equals(row(column).ToString(), criterion, StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>An empty criterion matches all; else the value contains it, ignoring case.</summary>
        Private Shared Function Contains(ByVal row As DataRow, ByVal column As String, ByVal criterion As String) As Boolean
            Return String.IsNullOrEmpty(criterion) OrElse row(column).ToString().IndexOf(criterion, StringComparison.OrdinalIgnoreCase) >= 0
        End Function

        ''' <summary>The date lies within the range, both ends included; an empty end is open.</summary>
        Private Shared Function Within(ByVal row As DataRow, ByVal column As String, ByVal fromDate As String, ByVal toDate As String) As Boolean
            Dim value As Date = CDate(row(column))
            Return (String.IsNullOrEmpty(fromDate) OrElse value >= CDate(fromDate)) AndAlso _
                   (String.IsNullOrEmpty(toDate) OrElse value <= CDate(toDate))
        End Function

    End Class

End Namespace

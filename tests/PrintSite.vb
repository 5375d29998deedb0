Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Npgsql

''' <summary>
''' A transfer-in put into the site's database with its two stores, and printed through the page.
''' Each test gives its own store codes; Print first removes whatever those stores held.
''' </summary>
Public Class TransferIn
    Public Shared ReadOnly SiteDir As String = IO.Path.GetFullPath(IO.Path.Combine(AppContext.BaseDirectory, "../../../../src"))
    Private Shared ReadOnly Client As New HttpClient()

    Public ReadOnly StoreCode As Integer
    Public ReadOnly FromStoreCode As Integer
    Public PrintFormat As String = "ObvaRix"
    Public Store As New Dictionary(Of String, Object) From {{"store_brand_name", "Receiving Store"}, {"address1", "1 Main Road"}}
    Public FromStore As New Dictionary(Of String, Object) From {{"store_brand_name", "Sending Store"}, {"address1", "9 Mill Road"}}
    Public Bill As New Dictionary(Of String, Object) From {{"grn_series", "GRN"}, {"grand_total", 1000D}, {"ttl_quantity", 2D}}
    Public Lines As New List(Of Dictionary(Of String, Object))

    Public Sub New(ByVal storeCode As Integer, ByVal fromStoreCode As Integer)
        Me.StoreCode = storeCode
        Me.FromStoreCode = fromStoreCode
    End Sub

    ''' <summary>Adds a product line; its assessable value and CenVAT are 0 unless given.</summary>
    Public Function Line(ByVal alternateCode As String, ByVal style As String, ByVal size As String, ByVal quantity As Integer, ByVal mrp As Decimal, _
                         Optional ByVal accessableValue As Decimal = 0, Optional ByVal cenvat As Decimal = 0) As TransferIn
        Lines.Add(New Dictionary(Of String, Object) From {{"alternate_product_codes", alternateCode}, {"garment_type_desc", style}, _
            {"size_desc", size}, {"quantity", quantity}, {"mrp", mrp}, {"accessable_value", accessableValue}, {"cenvat", cenvat}, _
            {"line_number", Lines.Count + 1}})
        Return Me
    End Function

    Public Function Print() As Report
        Using con As New NpgsqlConnection(ConnectionString())
            con.Open()
            For Each table As String In {"transfer_in_line", "transfer_in", "store_option", "store"}
                Using cmd As New NpgsqlCommand("DELETE FROM " & table & " WHERE store_code IN (@a, @b)", con)
                    cmd.Parameters.AddWithValue("a", StoreCode)
                    cmd.Parameters.AddWithValue("b", FromStoreCode)
                    cmd.ExecuteNonQuery()
                End Using
            Next
            Insert(con, "store", Store, {{"store_code", StoreCode}})
            If FromStore IsNot Nothing Then
                Insert(con, "store", FromStore, {{"store_code", FromStoreCode}})
            End If
            Insert(con, "store_option", New Dictionary(Of String, Object), {{"store_code", StoreCode}, {"param_key", "PricePrecision"}, {"option_value", "2"}})
            Dim keys(,) As Object = {{"transaction_date", New Date(2016, 1, 15)}, {"transaction_number", StoreCode}, {"transaction_series", "TI"}, _
                                     {"store_code", StoreCode}, {"from_store_code", FromStoreCode}}
            Insert(con, "transfer_in", Bill, keys)
            For Each productLine In Lines
                Insert(con, "transfer_in_line", productLine, keys)
            Next
        End Using
        Return Post()
    End Function

    ''' <summary>Posts the transfer-in's keys to the page, as saved by the last Print.</summary>
    Public Function Post() As Report
        Dim form As New Dictionary(Of String, String) From {{"PrintFormat", PrintFormat}, {"TransactionDate", "2016-01-15"}, _
            {"TransactionNumber", StoreCode.ToString()}, {"StoreCode", StoreCode.ToString()}, {"TransactionSeries", "TI"}, _
            {"FromStoreCode", FromStoreCode.ToString()}}
        Dim url As String = If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8080/ShowTIPrintNew.aspx")
        Dim response As HttpResponseMessage = Client.PostAsync(url, New FormUrlEncodedContent(form)).Result
        Return New Report(CInt(response.StatusCode), response.Content.ReadAsStringAsync().Result)
    End Function

    Private Shared Function ConnectionString() As String
        Dim config As XDocument = XDocument.Load(IO.Path.Combine(SiteDir, "Web.config"))
        Return config.Descendants("add").First(Function(e) e.Attribute("name").Value = "Fennoren").Attribute("connectionString").Value
    End Function

    Private Shared Sub Insert(ByVal con As NpgsqlConnection, ByVal table As String, ByVal values As Dictionary(Of String, Object), ByVal keys(,) As Object)
        Dim row As New Dictionary(Of String, Object)(values)
        For i As Integer = 0 To keys.GetLength(0) - 1
            row(CStr(keys(i, 0))) = keys(i, 1)
        Next
        Using cmd As New NpgsqlCommand("INSERT INTO " & table & " (" & String.Join(", ", row.Keys) & ") VALUES (@" & String.Join(", @", row.Keys) & ")", con)
            For Each column In row
                cmd.Parameters.AddWithValue(column.Key, If(column.Value, DBNull.Value))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class

''' <summary>The page's answer: its status, and the report's texts by each control's data-name.</summary>
Public Class Report
    Public ReadOnly Status As Integer
    Public ReadOnly Body As String
    Private ReadOnly _texts As New List(Of KeyValuePair(Of String, String))

    Public Sub New(ByVal status As Integer, ByVal body As String)
        Me.Status = status
        Me.Body = body
        For Each m As Match In Regex.Matches(body, "data-name=""([^""]*)"">((?:[^<]|<br />)*)")
            _texts.Add(New KeyValuePair(Of String, String)(m.Groups(1).Value, Net.WebUtility.HtmlDecode(m.Groups(2).Value.Replace("<br />", vbLf))))
        Next
    End Sub

    ''' <summary>The texts of every element with that name, in print order (a detail cell once a row).</summary>
    Public Function Texts(ByVal name As String) As List(Of String)
        Return _texts.Where(Function(t) t.Key = name).Select(Function(t) t.Value).ToList()
    End Function

    Public Function Text(ByVal name As String) As String
        Assert.True(Status = 200, Body)
        Return Texts(name).Single()
    End Function
End Class

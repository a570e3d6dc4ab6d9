' Gives Json.NET a typed target for an order-listing response. A body deserialized into Rootobject
' fills the result entries, and each entry wraps one Order that holds its payments, items and
' shipments as arrays of the nested classes. The classes carry no logic and no shared state; they
' only shape the data. Binding goes by property name, so each property's spelling, underscores
' included, must match its JSON key up to letter case. Each property's declared type decides which
' values that key can carry without a conversion error.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Windows.Forms.LinkLabel
Imports Google.Apis.Drive.v3.Data
Imports Newtonsoft.Json

''' <summary>
''' Holds only nested types, reached as PedidoPluggTo.Rootobject and so on; a response body is read
''' through Rootobject, then result(i).Order.
''' </summary>
Public Class PedidoPluggTo

#Region "Classes Pluggto Pedidos"

    ''' <summary>
    ''' Outermost shape of a response: three paging counters and the result list, each entry wrapping
    ''' one Order.
    ''' </summary>
    Public Class Rootobject
        ''' <summary>
        ''' The three counters are plain Integer, so a missing key leaves 0, while a JSON null
        ''' raises a JsonSerializationException and ends the whole deserialization.
        ''' </summary>
        Public Property total As Integer
        Public Property showing As Integer
        Public Property limit As Integer
        ''' <summary>
        ''' A missing result key leaves Nothing and an empty list gives a zero-length array, so
        ''' result(0) throws in both cases unless the array is checked first.
        ''' </summary>
        Public Property result As Result()
    End Class

    Public Class Result
        ''' <summary>
        ''' Json.NET first looks for a key spelled exactly Order and then falls back to a
        ''' case-insensitive match, so a key spelled order also binds here.
        ''' </summary>
        Public Property Order As Order
    End Class

    ''' <summary>
    ''' With Json.NET's default settings, keys that match no property are skipped silently, so only
    ''' the members declared here survive deserialization.
    ''' </summary>
    Public Class Order
        Public Property tags As Tags
        Public Property commission As Commission
        ''' <summary>
        ''' Members typed Object accept any JSON value without a conversion error. A JSON object or
        ''' array arrives as a JToken subclass, a scalar as its boxed value, and null as Nothing, so
        ''' reading one needs a cast or a type check.
        ''' </summary>
        Public Property status_history As Object
        Public Property substatus_history As Substatus_History()
        Public Property log_history As Object
        Public Property log_permanent As Object
        Public Property payments As Payment()
        Public Property items As Item()
        Public Property shipments As Shipment()
        Public Property external As Object
        Public Property channel As String
        Public Property original_id As String
        Public Property status As String
        Public Property receiver_name As String
        Public Property receiver_lastname As String
        Public Property receiver_phone As String
        Public Property receiver_phone_area As String
        Public Property receiver_address As String
        Public Property receiver_address_number As String
        Public Property payer_neighborhood As String
        Public Property receiver_address_complement As String
        Public Property payer_address_complement As String
        Public Property receiver_neighborhood As String
        Public Property receiver_zipcode As String
        Public Property receiver_city As String
        Public Property receiver_state As String
        Public Property receiver_country As String
        Public Property receiver_email As String
        ''' <summary>
        ''' Nullable(Of Boolean) lets a JSON null through as Nothing, unlike ack further down, which
        ''' is a plain Boolean and rejects null.
        ''' </summary>
        Public Property auto_reserve As Nullable(Of Boolean)
        Public Property payer_name As String
        Public Property payer_lastname As String
        Public Property payer_phone As String
        Public Property payer_phone_area As String
        Public Property payer_address As String
        Public Property payer_address_number As String
        Public Property payer_zipcode As String
        Public Property payer_city As String
        Public Property payer_state As String
        Public Property payer_country As String
        Public Property payer_email As String
        Public Property currency As String
        Public Property payer_cpf As String
        Public Property intermediary_seller_id As String
        Public Property sale_intermediary As String
        Public Property payment_intermediary As String
        ''' <summary>
        ''' Amounts use Single, which keeps about seven significant digits: an amount of 123456.78
        ''' is stored as 123456.78125, so sums built from these fields can differ from the values
        ''' sent.
        ''' </summary>
        Public Property shipping As Single
        Public Property total As Single
        Public Property total_paid As Single
        Public Property subtotal As Single
        Public Property delivery_type As String
        Public Property user_id As String
        ''' <summary>
        ''' created, modified and expected_send_date are non-nullable Date, so a missing key leaves
        ''' Date.MinValue and a null fails conversion; Json.NET parses ISO 8601 strings into them by
        ''' default.
        ''' </summary>
        Public Property created As Date
        Public Property created_by As String
        Public Property ack As Boolean
        Public Property modified As Date
        Public Property modified_by As String
        ''' <summary>
        ''' timestamp is a 32-bit Integer, so a JSON number above 2,147,483,647 fails conversion,
        ''' whereas order_id below is a Long and holds values up to 9,223,372,036,854,775,807.
        ''' </summary>
        Public Property timestamp As Integer
        Public Property expected_send_date As Date
        Public Property order_id As Long
        Public Property payer_additional_info As String
        Public Property payer_address_reference As String
        Public Property payer_cnpj As String
        Public Property payer_company_name As String
        Public Property payer_document As String
        Public Property payer_fullname As String
        Public Property payer_ie As String
        Public Property payer_im As String
        Public Property payer_phone2 As String
        Public Property payer_phone2_area As String
        Public Property payer_razao_social As String
        Public Property payer_tax_id As String
        Public Property receiver_additional_info As String
        Public Property receiver_address_reference As String
        Public Property receiver_cpf As String
        Public Property user_client_id As Object
        Public Property input_service As Object
        Public Property sub_status As String
        Public Property discount As Object
        Public Property discount_description As Object
        Public Property channel_account As String
        Public Property receiver_phone2_area As Object
        Public Property receiver_phone2 As Object
        Public Property expected_delivery_date As Object
        Public Property receiver_schedule_date As Object
        Public Property receiver_schedule_period As Object
        Public Property delivery_description As Object
        Public Property payer_gender As Object
        Public Property payer_schedule_date As Object
        Public Property payer_schedule_period As Object
        Public Property deleted As Object
        ''' <summary>
        ''' comission and commission bind to two different keys: the first stays untyped as Object
        ''' and the second is shaped by the Commission class.
        ''' </summary>
        Public Property comission As Object
        Public Property invoicing_accepted As Object
        Public Property invoicing_accepted_date As Object
        Public Property shipping_accepted As Object
        Public Property shipping_accepted_date As Object
        Public Property delivery_accepted As Object
        Public Property delivery_accepted_date As Object
        Public Property invoicing_informed As Object
        Public Property invoicing_informed_date As Object
        Public Property shipping_informed As Object
        Public Property shipping_informed_date As Object
        Public Property delivery_informed As Object
        Public Property delivery_informed_date As Object
        Public Property sla_ship As Object
        Public Property sla_delivery As Object
        Public Property label_printed As Object
        Public Property id As String
    End Class

    Public Class Tags
        ''' <summary>
        ''' These counters are Nullable(Of Integer), so a JSON null binds as Nothing; a missing key
        ''' also leaves Nothing, so the two cases can't be told apart after deserialization.
        ''' </summary>
        Public Property has_track As Nullable(Of Integer)
        Public Property has_track_url As Nullable(Of Integer)
        Public Property has_invoice_key As Nullable(Of Integer)
        Public Property has_invoice_number As Nullable(Of Integer)
        Public Property has_invoice_xml As Nullable(Of Integer)
        Public Property has_invoice_pdf As Nullable(Of Integer)
        Public Property has_invoice_label As Object
        Public Property has_payment_form As Object
        Public Property has_label As Object
    End Class

    ''' <summary>
    ''' Commission and Commission1 have the same four Object members. Order.commission binds to the
    ''' first and Item.commission to the second, so a change to one shape does not reach the other.
    ''' </summary>
    Public Class Commission
        Public Property fixed As Object
        Public Property tax As Object
        Public Property total_charged As Object
        Public Property comment As Object
    End Class

    Public Class Substatus_History
        Public Property status As String
        ''' <summary>
        ''' Json.NET binds by member name, so the JsonProperty attribute maps this member to the
        ''' key spelled date.
        ''' </summary>
        <JsonProperty("date")>
        Public Property _date As Date
        Public Property user_client_id As String
        Public Property id As String
    End Class

    Public Class Payment
        Public Property payment_type As String
        Public Property payment_method As String
        ''' <summary>
        ''' payment_total is a non-nullable Single, so one payment with a null total stops the whole
        ''' response from deserializing, not just this entry.
        ''' </summary>
        Public Property payment_total As Single
        Public Property payment_additional_info As Object
        Public Property payment_installments As Object
        Public Property payment_quota As Object
        Public Property payment_interest As Object
        Public Property external As Object
        Public Property id As String
    End Class

    ''' <summary>
    ''' Holds one entry per order line. quantity, total and price are plain value types and follow
    ''' the same null rule as Order's amounts, while discount is Nullable(Of Integer) and accepts
    ''' null.
    ''' </summary>
    Public Class Item
        Public Property commission As Commission1
        Public Property variation As Variation
        Public Property name As String
        Public Property sku As String
        Public Property external As Object
        Public Property quantity As Integer
        Public Property total As Single
        Public Property price As Single
        Public Property discount As Nullable(Of Integer)
        Public Property original_sku As String
        Public Property id As Object
        Public Property location As Object
        Public Property supplier_id As Object
        Public Property stock_code As Object
        Public Property place_code As Object
        Public Property price_code As Object
        Public Property shipping_cost As Object
        Public Property photo_url As String
    End Class

    Public Class Commission1
        Public Property fixed As Object
        Public Property tax As Object
        Public Property total_charged As Object
        Public Property comment As Object
    End Class

    ''' <summary>
    ''' Every Variation member is Object, so each field keeps whatever JSON type it arrives with and
    ''' needs a check before use.
    ''' </summary>
    Public Class Variation
        Public Property attributes As Object
        Public Property id As Object
        Public Property name As Object
        Public Property external As Object
        Public Property sku As Object
        Public Property ean As Object
        Public Property photo_url As Object
    End Class

    Public Class Shipment
        Public Property label_info As Label_Info
        Public Property issues As Object
        Public Property shipping_items As Object
        Public Property documents As Object
        ''' <summary>
        ''' estimate_delivery_date is the only typed date in a shipment, and it binds a null as
        ''' Nothing. date_shipped, date_delivered, date_cancelled and nfe_date are Object and hold
        ''' whatever Json.NET reads, not a typed Date.
        ''' </summary>
        Public Property estimate_delivery_date As Nullable(Of Date)
        Public Property shipping_company As String
        Public Property shipping_method As String
        Public Property track_code As String
        Public Property track_url As String
        Public Property external As Object
        Public Property error_message As Object
        Public Property quote As Object
        Public Property shipping_method_id As Object
        Public Property description As Object
        Public Property status As Object
        Public Property comment As Object
        Public Property date_shipped As Object
        Public Property date_delivered As Object
        Public Property date_cancelled As Object
        ''' <summary>
        ''' The nfe_ fields and cfops are Strings, so a JSON string value such as an invoice number
        ''' keeps its leading zeros instead of being read as a number.
        ''' </summary>
        Public Property nfe_key As String
        Public Property nfe_link As String
        Public Property nfe_number As String
        Public Property nfe_serie As String
        Public Property nfe_date As Object
        Public Property cfops As String
        Public Property printed As Object
        Public Property label_type As Object
        Public Property id As String
    End Class

    ''' <summary>
    ''' Reached only through Shipment.label_info; all seven members are Object, so a null or missing
    ''' label block leaves label_info as Nothing.
    ''' </summary>
    Public Class Label_Info
        Public Property plp As Object
        Public Property logotipo As Object
        Public Property sender_name As Object
        Public Property sender_address As Object
        Public Property sender_city As Object
        Public Property sender_state As Object
        Public Property sender_zipcode As Object
    End Class

#End Region

End Class

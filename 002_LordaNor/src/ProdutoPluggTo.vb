' Declares the classes that a paged product-listing JSON response deserializes into, nested under
' one outer class. Rootobject is the envelope, each Result wraps one Product, and Product holds
' inspection flags, dimensions, categories, photos, attributes and variations. There is no logic
' here. Property names are the JSON keys and carry no attributes, so Json.NET binds them by name.
' Where the same key has a different shape in another place, a numbered twin class (Dimension1,
' Dimension2, Photo1, Attribute1, Value1) gives that place its own type.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json
Imports RestSharp

''' <summary>
''' The outer class has no members of its own and serves only as a scope, so outside code writes
''' ProdutoPluggTo.Product, ProdutoPluggTo.Variation and so on.
''' </summary>
Public Class ProdutoPluggTo
    ''' <summary>
    ''' total, showing and limit are non-nullable Integers, so a JSON null in any of them makes
    ''' Json.NET throw instead of yielding zero. page is Object, so it takes whatever token the
    ''' response holds.
    ''' </summary>
    Public Class Rootobject
        Public Property total As Integer
        Public Property showing As Integer
        Public Property page As Object
        Public Property limit As Integer
        Public Property result As Result()
    End Class

    ''' <summary>
    ''' Each array element is an object whose single Product key holds the actual product, which is
    ''' why the product is reached as result(i).Product.
    ''' </summary>
    Public Class Result
        Public Property Product As Product
    End Class

    ''' <summary>
    ''' Each Object-typed property accepts any JSON shape. Json.NET fills it with a JToken (object,
    ''' array or value) or Nothing, so a caller must cast or inspect it before use.
    ''' </summary>
    Public Class Product
        Public Property inspected_fields As Inspected_Fields
        Public Property real_dimension As Real_Dimension1
        Public Property dimension As Dimension1
        Public Property suppliers_table As Object
        Public Property stock_table As Object
        Public Property price_table As Object
        Public Property price_history As Object
        Public Property specialprice_history As Object
        Public Property package_skus As Object
        Public Property grouped_skus As Object
        ''' <summary>
        ''' Arrays stay Nothing when the key is missing or null, and become empty arrays when the
        ''' JSON gives [], so callers must check both cases before indexing.
        ''' </summary>
        Public Property categories As Category()
        Public Property log_history As Object
        Public Property log_permanent As Object
        Public Property photos As Photo()
        Public Property attributes As Attribute()
        Public Property variations As Variation()
        Public Property stock_history As Object
        Public Property type As String
        Public Property sku As String
        Public Property name As String
        Public Property reserved As Integer
        Public Property quantity As Integer
        ''' <summary>
        ''' Single keeps about seven significant digits, so a price such as 12345.678 may not
        ''' round-trip exactly.
        ''' </summary>
        Public Property price As Single
        Public Property special_price As Single
        Public Property description As String
        Public Property brand As String
        Public Property user_id As String
        ''' <summary>
        ''' Json.NET parses ISO-style date strings into Date. A JSON null here fails because Date is
        ''' not nullable.
        ''' </summary>
        Public Property created As Date
        Public Property created_by As String
        ''' <summary>
        ''' A 32-bit Integer, so any number above 2147483647 cannot be stored here and
        ''' deserialization fails.
        ''' </summary>
        Public Property timestamp As Integer
        Public Property modified As Date
        Public Property modified_by As String
        Public Property pending_stock_sync As Boolean
        Public Property photo_index_done As Boolean
        Public Property inspected As Boolean
        Public Property archived As Boolean
        Public Property inspected_last_time As Date
        Public Property quality As String
        Public Property score As Integer
        Public Property supplier_id As Object
        Public Property stock_code As Object
        Public Property external As Object
        Public Property department As Object
        Public Property daysToEnd As Object
        Public Property recentSales As Object
        Public Property short_description As Object
        Public Property supplier_sku As Object
        Public Property ean As String
        Public Property ean_not_mandatory As Object
        Public Property nbm As String
        Public Property ncm As String
        Public Property isbn As String
        ''' <summary>
        ''' Nullable, unlike quantity and reserved, so a missing or null cost stays Nothing rather
        ''' than raising an error.
        ''' </summary>
        Public Property cost As Integer?
        Public Property tax_percentage As Object
        Public Property others_cost_value As Object
        Public Property others_fee_percentage As Object
        Public Property markup As Object
        Public Property price_calculator_mode As Object
        Public Property calculated_minimum_final_price As Object
        Public Property warranty_time As Integer?
        Public Property warranty_message As String
        Public Property keywords As Object
        Public Property link As String
        Public Property origin As Object
        Public Property delivery_type As Object
        Public Property available As Object
        Public Property checkStock As Object
        Public Property tax_segment As Object
        Public Property cest As Object
        Public Property location As Object
        Public Property inspected_photos_last_time As Object
        Public Property pluggto_category As Object
        Public Property pluggto_category_id As Object
        Public Property pluggto_domain_id As Object
        Public Property competitive_price_medium As Object
        Public Property competitive_price_min As Object
        Public Property handling_time As Integer?
        Public Property manufacture_time As Integer?
        Public Property deleted As Object
        Public Property model As String
        Public Property minimum_price As Object
        Public Property raw As Object
        Public Property id As String

    End Class

    ''' <summary>
    ''' Holds one flag object per inspected field. dimension and real_dimension use the Boolean-only
    ''' classes Dimension and Real_Dimension, not the numeric ones that Product uses for the same
    ''' key names.
    ''' </summary>
    Public Class Inspected_Fields
        Public Property name As Name
        Public Property description As Description
        Public Property dimension As Dimension
        Public Property real_dimension As Real_Dimension
        Public Property ean As Ean
        Public Property warranty As Warranty
        Public Property categories As Categories
        Public Property link As Link
        Public Property price As Price
        Public Property special_price As Special_Price
        Public Property brand As Brand
        Public Property model As Model
    End Class

    Public Class Name
        Public Property valid As Boolean
    End Class

    Public Class Description
        Public Property valid As Boolean
    End Class

    ''' <summary>
    ''' The per-axis Booleans record each measurement's flag, next to the overall valid flag.
    ''' </summary>
    Public Class Dimension
        Public Property valid As Boolean
        Public Property weight As Boolean
        Public Property length As Boolean
        Public Property height As Boolean
        Public Property width As Boolean
    End Class

    Public Class Real_Dimension
        Public Property length As Boolean
        Public Property width As Boolean
        Public Property height As Boolean
    End Class

    Public Class Ean
        Public Property valid As Boolean
    End Class

    Public Class Warranty
        Public Property valid As Boolean
    End Class

    ''' <summary>
    ''' Besides the valid flag, levels carries an integer count, so this is the one inspection entry
    ''' that is not purely Boolean.
    ''' </summary>
    Public Class Categories
        Public Property valid As Boolean
        Public Property levels As Integer
    End Class

    Public Class Link
        Public Property valid As Boolean
    End Class

    Public Class Price
        Public Property valid As Boolean
    End Class

    Public Class Special_Price
        Public Property valid As Boolean
    End Class

    Public Class Brand
        Public Property valid As Boolean
    End Class

    Public Class Model
        Public Property valid As Boolean
    End Class

    ''' <summary>
    ''' Every axis is Object, so numbers, strings or nulls all deserialize without error, and the
    ''' caller must convert them.
    ''' </summary>
    Public Class Real_Dimension1
        Public Property length As Object
        Public Property width As Object
        Public Property height As Object
        Public Property weight As Object
    End Class

    ''' <summary>
    ''' Non-nullable Integers, so product.dimension rejects null axes and decimal values such as 1.5
    ''' cannot be kept whole. Variations use Dimension2 instead.
    ''' </summary>
    Public Class Dimension1
        Public Property weight As Integer
        Public Property height As Integer
        Public Property width As Integer
        Public Property length As Integer
    End Class

    Public Class Category
        Public Property name As String
        Public Property id As String
    End Class

    ''' <summary>
    ''' order is the only non-nullable numeric field and sets the photo's position. The other
    ''' descriptive fields are Object and take any token.
    ''' </summary>
    Public Class Photo
        Public Property url As String
        Public Property order As Integer
        Public Property external As Object
        Public Property savelocal As Boolean
        Public Property name As Object
        Public Property title As Object
        Public Property width As Object
        Public Property height As Object
        Public Property hd As Object
        Public Property format As Object
        Public Property valid As Object
        Public Property white_bg As Object
        Public Property inspected As Object
        Public Property id As String
    End Class

    ''' <summary>
    ''' value is a nested object with its own code and label, separate from the attribute's own code
    ''' and label.
    ''' </summary>
    Public Class Attribute
        Public Property value As Value
        Public Property label As String
        Public Property code As String
        Public Property attribute_diff As Object
        Public Property id As String
    End Class

    Public Class Value
        Public Property code As String
        Public Property label As String
    End Class

    ''' <summary>
    ''' A variation repeats a subset of the product's fields with its own stock, price and photos.
    ''' ncm is Object here but String on Product, so a non-string value is accepted only at this
    ''' level.
    ''' </summary>
    Public Class Variation
        Public Property dimension As Dimension2
        Public Property price_table As Object
        Public Property suppliers_table As Object
        Public Property stock_table As Object
        Public Property photos As Photo1()
        Public Property attributes As Attribute1()
        Public Property stock_history As Object
        Public Property price_history As Object
        Public Property specialprice_history As Object
        Public Property sku As String
        Public Property name As String
        Public Property reserved As Integer
        Public Property quantity As Integer
        Public Property price As Single
        Public Property special_price As Single
        Public Property ean As String
        Public Property external As Object
        Public Property cost As Integer?
        Public Property stock_code As Object
        Public Property supplier_sku As Object
        Public Property ean_not_mandatory As Object
        Public Property ncm As Object
        Public Property tax_segment As Object
        Public Property available As Object
        Public Property daysToEnd As Object
        Public Property recentSales As Object
        Public Property location As Object
        Public Property id As String
    End Class

    ''' <summary>
    ''' Every axis is nullable, so a variation may omit or null any dimension without failing the
    ''' whole response.
    ''' </summary>
    Public Class Dimension2
        Public Property length As Integer?
        Public Property width As Integer?
        Public Property height As Integer?
        Public Property weight As Integer?
    End Class

    ''' <summary>
    ''' Same shape as Photo except that savelocal is nullable, so variation photos accept a null
    ''' savelocal where product photos would throw.
    ''' </summary>
    Public Class Photo1
        Public Property url As String
        Public Property order As Integer
        Public Property external As Object
        Public Property savelocal As Boolean?
        Public Property name As Object
        Public Property title As Object
        Public Property width As Object
        Public Property height As Object
        Public Property hd As Object
        Public Property format As Object
        Public Property valid As Object
        Public Property white_bg As Object
        Public Property inspected As Object
        Public Property id As String
    End Class

    ''' <summary>
    ''' Same shape as Attribute but typed to Value1, which keeps variation attributes separate from
    ''' product attributes.
    ''' </summary>
    Public Class Attribute1
        Public Property value As Value1
        Public Property label As String
        Public Property code As String
        Public Property attribute_diff As Object
        Public Property id As String
    End Class

    ''' <summary>
    ''' Holds the same code and label pair as Value.
    ''' </summary>
    Public Class Value1
        Public Property code As String
        Public Property label As String
    End Class

End Class

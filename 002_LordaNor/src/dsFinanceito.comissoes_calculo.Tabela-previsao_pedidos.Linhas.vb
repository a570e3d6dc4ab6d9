' Gives typed, column-by-column access to two tables of a DataSet: a commission calculation table
' and an order forecast table. The commission table builds or rebinds its eleven columns and makes
' the three result columns read-only. It creates rows of its own row class through
' NewRowFromBuilder and re-raises every change and delete notification as a typed event after the
' base handlers run. Its shared GetTypedTableSchema publishes an XML schema type and registers the
' DataSet schema in a schema set only when no byte-identical copy is already there. The forecast
' row class caches its owning table once at construction, uses it in every accessor, and turns
' DBNull into StrongTypingException on read.
Partial Public Class dsFinanceito
    Inherits Global.System.Data.DataSet
    
    Partial Public Class comissoes_calculoDataTable
        Inherits Global.System.Data.TypedTableBase(Of comissoes_calculoRow)
        
        ''' <summary>
        ''' Binds each column field to a column that already exists in Columns, looked up by name,
        ''' so it suits a table whose columns were created elsewhere rather than by InitClass. A
        ''' name missing from the collection leaves the matching field as Nothing, and any later
        ''' access through that field would fail. The eleven names here must therefore stay
        ''' identical to the ones InitClass creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncod_venda = Me.Columns("cod_venda")
            Me.columncod_grupo = Me.Columns("cod_grupo")
            Me.columncomissaogrupo = Me.Columns("comissaogrupo")
            Me.columnvlliquido = Me.Columns("vlliquido")
            Me.columnbccomissao = Me.Columns("bccomissao")
            Me.columncod_vendedor = Me.Columns("cod_vendedor")
            Me.columnpedido = Me.Columns("pedido")
            Me.columndtvenda = Me.Columns("dtvenda")
            Me.columntotal_item = Me.Columns("total_item")
            Me.columnpercentual_item = Me.Columns("percentual_item")
            Me.columncomissao_apurada = Me.Columns("comissao_apurada")
        End Sub
        
        ''' <summary>
        ''' Creates the eleven columns with their .NET types and adds them in the order shown, which
        ''' is also their ordinal order: cod_venda is at 0 and comissao_apurada at 10. Each field is
        ''' assigned before the Add, so the field and the table refer to the same DataColumn object.
        ''' MappingType.Element makes every column travel as a child element, not an attribute, when
        ''' the table is written as XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Passing Nothing as the expression makes this an ordinary stored column. None of the
            ' eleven columns computes its value from other columns within this table.
            Me.columncod_venda = New Global.System.Data.DataColumn("cod_venda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_venda)
            Me.columncod_grupo = New Global.System.Data.DataColumn("cod_grupo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_grupo)
            Me.columncomissaogrupo = New Global.System.Data.DataColumn("comissaogrupo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomissaogrupo)
            Me.columnvlliquido = New Global.System.Data.DataColumn("vlliquido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlliquido)
            Me.columnbccomissao = New Global.System.Data.DataColumn("bccomissao", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbccomissao)
            Me.columncod_vendedor = New Global.System.Data.DataColumn("cod_vendedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_vendedor)
            Me.columnpedido = New Global.System.Data.DataColumn("pedido", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedido)
            Me.columndtvenda = New Global.System.Data.DataColumn("dtvenda", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtvenda)
            Me.columntotal_item = New Global.System.Data.DataColumn("total_item", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_item)
            Me.columnpercentual_item = New Global.System.Data.DataColumn("percentual_item", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpercentual_item)
            Me.columncomissao_apurada = New Global.System.Data.DataColumn("comissao_apurada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomissao_apurada)
            ' Marks the last three columns read-only, so once a row belongs to the table,
            ' assigning to them throws ReadOnlyException. Their values are expected to be set
            ' while loading or filling rows, not edited afterwards. The other eight columns stay
            ' writable.
            Me.columntotal_item.ReadOnly = true
            Me.columnpercentual_item.ReadOnly = true
            Me.columncomissao_apurada.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a new row that is not yet in the table (its RowState is Detached); it is stored
        ''' only after it is passed to the row collection's Add. The cast cannot fail, because
        ''' NewRow builds the row through NewRowFromBuilder below, which always produces a
        ''' comissoes_calculoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newcomissoes_calculoRow() As comissoes_calculoRow
            Return CType(Me.NewRow,comissoes_calculoRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a row object, including during NewRow
        ''' and when rows are loaded. As a result, every row in this table is an instance of the
        ''' typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New comissoes_calculoRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it creates arrays
        ''' of rows, for example for the results of Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(comissoes_calculoRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers on the untyped RowChanged event see the change
        ''' before handlers on the typed event. The row is cast back to the typed class, and the
        ''' original action (Add, Change, Commit and so on) is passed through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent comissoes_calculoRowChanged(Me, New comissoes_calculoRowChangeEvent(CType(e.Row,comissoes_calculoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern for the before-change notification. An exception thrown from a
        ''' base handler propagates before the typed event is raised, so typed handlers never see
        ''' that change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent comissoes_calculoRowChanging(Me, New comissoes_calculoRowChangeEvent(CType(e.Row,comissoes_calculoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked Deleted. At that point, reading the row's current values
        ''' throws DeletedRowInaccessibleException, so handlers must request the Original version
        ''' instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent comissoes_calculoRowDeleted(Me, New comissoes_calculoRowChangeEvent(CType(e.Row,comissoes_calculoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the delete takes effect, while the row's values are still readable; the
        ''' same base-first order applies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent comissoes_calculoRowDeleting(Me, New comissoes_calculoRowChangeEvent(CType(e.Row,comissoes_calculoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it Deleted, so no
        ''' pending delete remains for a data adapter to send to the database. Use the row's Delete
        ''' method when the removal must be persisted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removecomissoes_calculoRow(ByVal row As comissoes_calculoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes this table to XML serialization as a complex type with open content. That
        ''' content is any elements from the XML Schema namespace, followed by an element from the
        ''' diffgram namespace, both validated laxly. Two fixed attributes carry the DataSet's
        ''' namespace and this table's type name. As a side effect, the DataSet's own schema is
        ''' added to xs unless an identical copy is already present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and its serializable
            ' schema; no data from an existing instance is involved.
            Dim ds As dsFinanceito = New dsFinanceito()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows an unbounded number of schema
            ' elements. The diffgram element below is required, with MinOccurs 1 and the default
            ' MaxOccurs of 1.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Setting FixedValue ties the attribute to the DataSet's namespace, so a document that
            ' declares any other value for it fails validation against this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixing the table type name the same way lets a reader of the schema map the element
            ' back to this table class.
            attribute2.FixedValue = "comissoes_calculoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas registered under the same target namespace are compared. If none is
            ' registered, the dataset schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both streams are closed in the Finally block, which runs on the early Return
                ' inside the loop as well as on normal exit or an exception.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1. Each candidate is then
                    ' serialized into s2, and the two byte sequences are compared.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 to zero before each write keeps bytes from a longer
                        ' earlier candidate from surviving at the end of a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is a cheap filter. For example, a 2,000-byte
                        ' dataset schema and a 1,950-byte candidate are rejected without reading
                        ' either stream.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because all the work happens in the
                            ' condition: each pass reads one byte from each stream and stops at
                            ' the first difference or at the end of s1. AndAlso ensures no byte is
                            ' read once s1 is exhausted. Because the lengths are equal, s2 cannot
                            ' run out first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. A mismatch leaves
                            ' Position short of Length, because ReadByte advanced only past the
                            ' differing byte. With 2,000-byte streams that differ at index 37,
                            ' Position stops at 38 and the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already in xs, so the type is returned
                                ' without adding a duplicate.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no registered schema matched byte for byte, including when the
            ' namespace had schemas that all differed. The new schema is then added alongside
            ' them.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class previsao_pedidosRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Declared Friend so that rows are created through the table, which supplies the builder.
        ''' The base constructor attaches the row to its table, so Me.Table is already set when it
        ''' is cast and cached. Every accessor below reads its columns through this cached reference
        ''' instead of looking up the table again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprevisao_pedidos = CType(Me.Table,previsao_pedidosDataTable)
        End Sub
        
        ''' <summary>
        ''' Reading a column that holds DBNull makes the CType fail with InvalidCastException. The
        ''' getter rethrows it as StrongTypingException naming the column and table, with the cast
        ''' error as the inner exception. Call IscodigoNull first when the value may be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.codigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigo' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                ' Storing through the column object keeps the row's normal change tracking. A row
                ' that was Unchanged becomes Modified, and the owning table's row-changing and
                ' row-changed events fire.
                Me(Me.tableprevisao_pedidos.codigoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String column has no unboxing step, yet DBNull still cannot be converted to String. A
        ''' missing value therefore surfaces here as StrongTypingException rather than as Nothing or
        ''' an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property codigopedido() As String
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.codigopedidoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'codigopedido' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprevisao_pedidos.codigopedidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cod_fornecedor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.cod_fornecedorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'cod_fornecedor' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprevisao_pedidos.cod_fornecedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fantasia() As String
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.fantasiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'fantasia' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprevisao_pedidos.fantasiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.descricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'descricao' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprevisao_pedidos.descricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtdevezes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.qtdevezesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtdevezes' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprevisao_pedidos.qtdevezesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A missing date cannot be represented by the return value, because the getter throws
        ''' instead of returning a placeholder. IsdtemissaoNull is the only way to tell an absent
        ''' date from a stored one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtemissao() As Date
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.dtemissaoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtemissao' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprevisao_pedidos.dtemissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtentrega() As Date
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.dtentregaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtentrega' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprevisao_pedidos.dtentregaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Decimal value comes back exactly as held in the row, with no rounding, so an amount
        ''' such as 1234.50 keeps its scale. A DBNull value throws, as in the other getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vltotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.vltotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vltotal' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprevisao_pedidos.vltotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qtde() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.qtdeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'qtde' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprevisao_pedidos.qtdeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property recebido() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.recebidoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'recebido' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprevisao_pedidos.recebidoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this row class computes or checks saldo against qtde or recebido. Keeping
        ''' those values consistent is up to the code that fills or edits the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saldo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.saldoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'saldo' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprevisao_pedidos.saldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtvencimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.dtvencimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'dtvencimento' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprevisao_pedidos.dtvencimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vlparcela() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.vlparcelaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'vlparcela' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprevisao_pedidos.vlparcelaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ano_mes is held as text, so sorting or comparing its values follows string rules, not
        ''' date rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ano_mes() As String
            Get
                Try 
                    Return CType(Me(Me.tableprevisao_pedidos.ano_mesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ano_mes' na tabela 'previsao_pedidos' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableprevisao_pedidos.ano_mesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when the column holds DBNull, which is exactly the case in which the codigo
        ''' getter would throw. A stored 0 is not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscodigoNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_pedidos.codigoColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into the column. After that, IscodigoNull returns True, and reading codigo
        ''' throws StrongTypingException until a value is assigned again. Like the setter, this
        ''' counts as a change to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcodigoNull()
            Me(Me.tableprevisao_pedidos.codigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscodigopedidoNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_pedidos.codigopedidoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcodigopedidoNull()
            Me(Me.tableprevisao_pedidos.codigopedidoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscod_fornecedorNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_pedidos.cod_fornecedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcod_fornecedorNull()
            Me(Me.tableprevisao_pedidos.cod_fornecedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfantasiaNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_pedidos.fantasiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfantasiaNull()
            Me(Me.tableprevisao_pedidos.fantasiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdescricaoNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_pedidos.descricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdescricaoNull()
            Me(Me.tableprevisao_pedidos.descricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqtdevezesNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_pedidos.qtdevezesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqtdevezesNull()
            Me(Me.tableprevisao_pedidos.qtdevezesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdtemissaoNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_pedidos.dtemissaoColumn)
        End Function
        
        ''' <summary>
        ''' The dtemissao setter takes a Date, which cannot carry DBNull, so this method is the only
        ''' way to clear the date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdtemissaoNull()
            Me(Me.tableprevisao_pedidos.dtemissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdtentregaNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_pedidos.dtentregaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdtentregaNull()
            Me(Me.tableprevisao_pedidos.dtentregaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvltotalNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_pedidos.vltotalColumn)
        End Function
        
        ''' <summary>
        ''' Stores a missing amount rather than zero, so a total that was never set stays
        ''' distinguishable from 0.00.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvltotalNull()
            Me(Me.tableprevisao_pedidos.vltotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqtdeNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_pedidos.qtdeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqtdeNull()
            Me(Me.tableprevisao_pedidos.qtdeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pair this check with the recebido getter: test first, then read, to avoid
        ''' StrongTypingException on rows where the value is missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsrecebidoNull() As Boolean
            Return Me.IsNull(Me.tableprevisao_pedidos.recebidoColumn)
        End Function
        
    End Class
    
End Class

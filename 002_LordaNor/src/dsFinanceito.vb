' Defines two strongly typed DataTable classes nested in the dsFinanceito DataSet. The first holds
' nine sale-total columns (decimal amounts, one integer, a sale date and a string), and the second
' exposes seventeen reconciliation columns. A table is built by setting its name and then running
' InitClass between BeginInit and EndInit, which creates the DataColumn objects and caches them in
' fields. InitVars refills those fields by column name after Clone or deserialization, when the
' columns already exist. Row change and delete notifications first go through the base DataTable
' and are then raised again as typed events, and GetTypedTableSchema describes the table to XML
' serialization while adding the DataSet schema to the caller's schema set at most once.
Option Strict Off
Option Explicit On

Partial Public Class dsFinanceito
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vista_prazo_lojaDataTable
        Inherits Global.System.Data.TypedTableBase(Of vista_prazo_lojaRow)
        
        ''' <summary>
        ''' Refills the cached column fields by looking each name up in the existing Columns
        ''' collection, without creating anything. A name that is not in the collection gives
        ''' Nothing, so the matching field becomes Nothing and code that reads it through the field
        ''' fails later. The names must therefore match the ones used in InitClass exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnvalor_total = MyBase.Columns("valor_total")
            Me.columnvalor_vista = MyBase.Columns("valor_vista")
            Me.columnvalor_prazo = MyBase.Columns("valor_prazo")
            Me.columnvalor_basecalculo = MyBase.Columns("valor_basecalculo")
            Me.columnvalor_porcentagem = MyBase.Columns("valor_porcentagem")
            Me.columnvalor_cartao = MyBase.Columns("valor_cartao")
            Me.columnporcentagem_cartao = MyBase.Columns("porcentagem_cartao")
            Me.columndtvenda = MyBase.Columns("dtvenda")
            Me.columnestacao = MyBase.Columns("estacao")
        End Sub
        
        ''' <summary>
        ''' Builds the table's columns and caches each in its field as it is added. The order of the
        ''' Add calls fixes the column positions used by ItemArray, so valor_total is position 0 and
        ''' estacao is position 8. Reordering these calls would shift every positional value array
        ''' built for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnvalor_total = New Global.System.Data.DataColumn("valor_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_total)
            Me.columnvalor_vista = New Global.System.Data.DataColumn("valor_vista", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_vista)
            Me.columnvalor_prazo = New Global.System.Data.DataColumn("valor_prazo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_prazo)
            ' valor_basecalculo is the only Integer column among the amounts. A fractional value
            ' assigned to it must be convertible to Integer or the assignment fails.
            Me.columnvalor_basecalculo = New Global.System.Data.DataColumn("valor_basecalculo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_basecalculo)
            Me.columnvalor_porcentagem = New Global.System.Data.DataColumn("valor_porcentagem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_porcentagem)
            Me.columnvalor_cartao = New Global.System.Data.DataColumn("valor_cartao", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalor_cartao)
            Me.columnporcentagem_cartao = New Global.System.Data.DataColumn("porcentagem_cartao", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnporcentagem_cartao)
            Me.columndtvenda = New Global.System.Data.DataColumn("dtvenda", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtvenda)
            Me.columnestacao = New Global.System.Data.DataColumn("estacao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestacao)
            ' Marking valor_total read-only means that once a row has been added to the table,
            ' assigning to that column throws. The value has to be set before the row is added, or
            ' it must come from the data source.
            Me.columnvalor_total.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema, which the caller fills and then adds.
        ''' NewRow builds the row through NewRowFromBuilder, and that override returns a
        ''' vista_prazo_lojaRow, so the cast succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newvista_prazo_lojaRow() As vista_prazo_lojaRow
            Return CType(Me.NewRow,vista_prazo_lojaRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this hook whenever it materializes a row, whether through NewRow,
        ''' loading or merging. Returning the typed row class here is what makes every cast to
        ''' vista_prazo_lojaRow in this table valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vista_prazo_lojaRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base table so that row arrays it creates internally use the
        ''' typed element type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vista_prazo_lojaRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers of the untyped RowChanged event see the change
        ''' before the typed event is raised. The typed event carries the same row, cast to
        ''' vista_prazo_lojaRow, and the same DataRowAction, for example Add after Rows.Add or
        ''' Change after an edit is committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vista_prazo_lojaRowChangedEvent) Is Nothing) Then
                RaiseEvent vista_prazo_lojaRowChanged(Me, New vista_prazo_lojaRowChangeEvent(CType(e.Row,vista_prazo_lojaRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. A handler of either the untyped or the typed event that
        ''' throws here stops the change from being applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vista_prazo_lojaRowChangingEvent) Is Nothing) Then
                RaiseEvent vista_prazo_lojaRowChanging(Me, New vista_prazo_lojaRowChangeEvent(CType(e.Row,vista_prazo_lojaRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs, the row is in the Deleted state, so handlers that read its
        ''' current values get an exception and must read the Original version instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vista_prazo_lojaRowDeletedEvent) Is Nothing) Then
                RaiseEvent vista_prazo_lojaRowDeleted(Me, New vista_prazo_lojaRowChangeEvent(CType(e.Row,vista_prazo_lojaRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row still holds its values, which makes this the last point where
        ''' handlers can read them normally before deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vista_prazo_lojaRowDeletingEvent) Is Nothing) Then
                RaiseEvent vista_prazo_lojaRowDeleting(Me, New vista_prazo_lojaRowChangeEvent(CType(e.Row,vista_prazo_lojaRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table completely instead of marking it Deleted.
        ''' Because of that, no delete is left pending for a later save to pick up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removevista_prazo_lojaRow(ByVal row As vista_prazo_lojaRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table when it is serialized on its own. The type
        ''' is a sequence of any content from the XML Schema namespace (zero to unbounded), followed
        ''' by exactly one element from the diffgram namespace, both processed leniently. Two fixed
        ''' attributes identify the DataSet namespace and this table's type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dsFinanceito is created only to read its Namespace and its serializable
            ' schema. It is not returned or kept.
            Dim ds As dsFinanceito = New dsFinanceito()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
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
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "vista_prazo_lojaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The DataSet schema is added to xs only if no schema that is byte-for-byte identical
            ' is already registered under the same target namespace. This keeps repeated calls
            ' from registering duplicates.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1. Each candidate schema is then
                    ' written into s2, which is cleared with SetLength(0) so that earlier
                    ' candidates do not leave stray bytes behind.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are checked first as a cheap filter. For example, lengths
                        ' of 120 and 118 skip this candidate without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Compares both streams byte by byte and stops when s1 is exhausted or
                            ' a pair differs. For example, with two 120-byte streams that differ
                            ' at the 40th byte, the loop stops with s1.Position at 40.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The method then returns
                            ' the type without adding the schema, and the Finally block still
                            ' closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return inside the loop and any
                    ' exception from writing a schema, so the two memory streams are always
                    ' closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or none of the candidates matched.
            ' The DataSet schema is added so that the type returned above can be resolved.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class consulta_conciliacaoDataTable
        Inherits Global.System.Data.TypedTableBase(Of consulta_conciliacaoRow)
        
        ''' <summary>
        ''' Sets the table name before building the columns. BeginInit and EndInit bracket InitClass
        ''' so the column setup is applied as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "consulta_conciliacao"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table, but no columns or rows. The table
        ''' passed in must belong to a DataSet, because its DataSet's settings are read. Case
        ''' sensitivity, locale and namespace are copied only when they differ from the DataSet's,
        ''' so settings the table merely inherits keep following its DataSet. For example, an en-US
        ''' table in an en-US DataSet leaves Locale alone. Prefix and MinimumCapacity are always
        ''' copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the schema and data from the serialized form. InitVars
        ''' must follow, because only it binds the cached column fields, and without it every column
        ''' accessor would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns the field that InitVars binds by name. A field is Nothing
        ''' if its column is missing from the table, so callers should not assume these accessors
        ''' are always non-Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codigovendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigovenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtvendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtvenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_lojaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_loja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property codigofinanceiroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigofinanceiro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_pagtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_pagto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valorfinanceiroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorfinanceiro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_grupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_grupo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvencimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnparcela
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qtdparcelasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqtdparcelas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valorbrutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorbruto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property taxaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property valorliquidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorliquido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_contaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_conta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NSUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtpagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtpagamento
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted but not yet accepted.
        ''' Browsable(false) keeps it out of designer property lists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based and must lie between 0 and Count - 1. An index outside that
        ''' range makes the Rows collection throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As consulta_conciliacaoRow
            Get
                Return CType(Me.Rows(index),consulta_conciliacaoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events let handlers receive consulta_conciliacaoRow arguments instead of
        ''' casting a plain DataRow themselves.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event consulta_conciliacaoRowChanging As consulta_conciliacaoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event consulta_conciliacaoRowChanged As consulta_conciliacaoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event consulta_conciliacaoRowDeleting As consulta_conciliacaoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event consulta_conciliacaoRowDeleted As consulta_conciliacaoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that the caller has already built. The row must have been created by this
        ''' table's NewRow and must not already belong to a table, or Rows.Add rejects it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addconsulta_conciliacaoRow(ByVal row As consulta_conciliacaoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in a single call, and returns the row that was added. A
        ''' constraint on the table can make Rows.Add throw, in which case the row is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addconsulta_conciliacaoRow(ByVal dtvenda As Date, ByVal cod_loja As Integer, ByVal cod_pagto As Integer, ByVal valorfinanceiro As Decimal, ByVal cod_grupo As Integer, ByVal vencimento As Date, ByVal nparcela As Integer, ByVal qtdparcelas As Integer, ByVal valorbruto As Decimal, ByVal taxa As Decimal, ByVal valorliquido As Decimal, ByVal cod_conta As Integer, ByVal NSU As String, ByVal cod_status As Integer, ByVal dtpagamento As Date) As consulta_conciliacaoRow
            Dim rowconsulta_conciliacaoRow As consulta_conciliacaoRow = CType(Me.NewRow,consulta_conciliacaoRow)
            ' The array positions must follow the column order that InitVars lists: codigovenda at
            ' 0, dtvenda at 1, cod_loja at 2, codigofinanceiro at 3 and so on up to dtpagamento at
            ' 16. That gives seventeen entries for seventeen columns. The two Nothing entries at 0
            ' and 3 take no caller value, so those columns keep whatever default they supply.
            Dim columnValuesArray() As Object = New Object() {Nothing, dtvenda, cod_loja, Nothing, cod_pagto, valorfinanceiro, cod_grupo, vencimento, nparcela, qtdparcelas, valorbruto, taxa, valorliquido, cod_conta, NSU, cod_status, dtpagamento}
            ' Setting ItemArray assigns every column in position order at once. A value that does
            ' not convert to its column's type throws here, before the row is added.
            rowconsulta_conciliacaoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowconsulta_conciliacaoRow)
            Return rowconsulta_conciliacaoRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the data. InitVars then points the clone's
        ''' cached fields at the clone's own columns, so its accessors do not refer to this table's
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As consulta_conciliacaoDataTable = CType(MyBase.Clone,consulta_conciliacaoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls this when it needs an empty copy, such as during Clone. Returning the
        ''' typed class keeps the copy a consulta_conciliacaoDataTable, which the cast in Clone
        ''' relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New consulta_conciliacaoDataTable()
        End Function
        
        ''' <summary>
        ''' Binds all seventeen column fields to existing columns by name. It runs after Clone and
        ''' after deserialization, when the columns exist but the fields have not been set. The
        ''' names must match the table's column names exactly, or the corresponding fields become
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodigovenda = MyBase.Columns("codigovenda")
            Me.columndtvenda = MyBase.Columns("dtvenda")
            Me.columncod_loja = MyBase.Columns("cod_loja")
            Me.columncodigofinanceiro = MyBase.Columns("codigofinanceiro")
            Me.columncod_pagto = MyBase.Columns("cod_pagto")
            Me.columnvalorfinanceiro = MyBase.Columns("valorfinanceiro")
            Me.columncod_grupo = MyBase.Columns("cod_grupo")
            Me.columnvencimento = MyBase.Columns("vencimento")
            Me.columnnparcela = MyBase.Columns("nparcela")
            Me.columnqtdparcelas = MyBase.Columns("qtdparcelas")
            Me.columnvalorbruto = MyBase.Columns("valorbruto")
            Me.columntaxa = MyBase.Columns("taxa")
            Me.columnvalorliquido = MyBase.Columns("valorliquido")
            Me.columncod_conta = MyBase.Columns("cod_conta")
            Me.columnNSU = MyBase.Columns("NSU")
            Me.columncod_status = MyBase.Columns("cod_status")
            Me.columndtpagamento = MyBase.Columns("dtpagamento")
        End Sub
        
    End Class
    
End Class

' Defines parts of a typed DataSet for cash-register data: the XML schema provider for the
' pagto_venda table, the complete estacao table with its single string column descricao, and a
' typed row for caixa_dia. Each table holds cached references to its DataColumn objects, creates
' rows of its own row class through the DataTable factory overrides, and re-raises row events with
' typed arguments. The schema providers build a wrapper complex type for the table. They add the
' dataset's schema to the caller's XmlSchemaSet unless a matching serialized copy is already
' there. Row getters turn the InvalidCastException that DBNull produces into a
' StrongTypingException that names the column and table.
Imports System.IO
Imports System.Xml.Schema

Partial Public Class dsCaixa
    Inherits DataSet

    Partial Public Class pagto_vendaDataTable
        Inherits TypedTableBase(Of pagto_vendaRow)

        ''' <summary>
        ''' Builds the schema type for pagto_vendaDataTable. Its content is a sequence of any number
        ''' of XML Schema elements followed by one diffgram element, and both are processed laxly.
        ''' Two fixed attributes carry the dataset namespace and the table type name. As a side
        ''' effect it makes sure the dataset schema is present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A throwaway dsCaixa instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCaixa = New dsCaixa()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 together with Decimal.MaxValue as MaxOccurs makes this wildcard optional
            ' and effectively unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one diffgram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins the attribute to this exact string, so instance documents cannot
            ' carry a different namespace value.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pagto_vendaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When xs already has schemas for the dataset's target namespace, each one is compared
            ' byte by byte with the dataset schema before anything is added, so repeated calls do
            ' not add the same schema twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()

                Try
                    Dim schema As XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1, and each candidate from the
                    ' set is serialized in turn into s2.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, XmlSchema)
                        ' Truncating s2 drops the previous candidate's bytes, so its Length
                        ' reflects only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first filter. For example, a 1200-byte s1
                        ' against a 1180-byte candidate is skipped without reading either stream.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both streams advance one byte per pass while the bytes agree. The
                            ' loop stops at the first unequal pair or when s1 is exhausted.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 counts as a match. The method then returns
                            ' before xs.Add, and the set keeps its existing copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If

            ' Reached when xs had no schema for the namespace or no candidate matched, so the
            ' dataset schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class estacaoDataTable
        Inherits TypedTableBase(Of estacaoRow)

        ''' <summary>
        ''' Cached reference to the descricao column that descricaoColumn returns. InitClass sets it
        ''' for new tables, and InitVars re-binds it after cloning or deserialization, when the
        ''' column object is a different instance.
        ''' </summary>
        Private columndescricao As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "estacao"
            ' BeginInit/EndInit bracket InitClass so the column is added as one initialization
            ' step, and the table settles only after setup.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's values, so matching settings stay inherited rather than explicitly set.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names rather than by object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' points the cached field at the restored descricao column.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property descricaoColumn() As DataColumn
            Get
                Return Me.columndescricao
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, which includes rows marked Deleted until changes are
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As estacaoRow
            Get
                ' The cast succeeds because this table creates all its rows through
                ' NewRowFromBuilder. An index outside 0 to Count - 1 throws from the Rows
                ' collection.
                Return CType(Me.Rows(index), estacaoRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised by the On* overrides below, each after the base handler
        ''' has run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event estacaoRowChanging As estacaoRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event estacaoRowChanged As estacaoRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event estacaoRowDeleting As estacaoRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event estacaoRowDeleted As estacaoRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddestacaoRow(ByVal row As estacaoRow)
            ' The row must come from this table's NewestacaoRow. Adding a row that belongs to
            ' another table, or one that is already added, makes Rows.Add throw.
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddestacaoRow(ByVal descricao As String) As estacaoRow
            Dim rowestacaoRow As estacaoRow = CType(Me.NewRow, estacaoRow)
            ' ItemArray values map to columns by position, so this one-element array fills
            ' descricao. For example, AddestacaoRow("Caixa 1") returns a new attached row whose
            ' descricao is "Caixa 1".
            Dim columnValuesArray() As Object = New Object() {descricao}
            rowestacaoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowestacaoRow)
            Return rowestacaoRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the structure into a new instance from CreateInstance.
            ' InitVars re-binds the field, because otherwise columndescricao would still point at
            ' the column of the original table.
            Dim cln As estacaoDataTable = CType(MyBase.Clone, estacaoDataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this whenever it needs a fresh table of the same type, for
            ' example during Clone, so the copy is an estacaoDataTable.
            Return New estacaoDataTable()
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            ' Looks the column up by name. If no column called descricao exists, the field becomes
            ' Nothing and descricaoColumn returns Nothing.
            Me.columndescricao = Me.Columns("descricao")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            ' Creates descricao as a String column with no expression, written as an XML element
            ' rather than an attribute when the table is serialized.
            Me.columndescricao = New DataColumn("descricao", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndescricao)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewestacaoRow() As estacaoRow
            ' The row is built by NewRowFromBuilder, so the cast holds. The row is detached until
            ' it is passed to AddestacaoRow.
            Return CType(Me.NewRow, estacaoRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Factory hook called by NewRow and by loading code, so every row in this table is an
            ' estacaoRow.
            Return New estacaoRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the row class to the base table, which uses it when it builds typed row
            ' arrays.
            Return GetType(estacaoRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, and then subscribers of the typed event receive the
            ' same row and action wrapped in an estacaoRowChangeEvent.
            MyBase.OnRowChanged(e)
            RaiseEvent estacaoRowChanged(Me, New estacaoRowChangeEvent(CType(e.Row, estacaoRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent estacaoRowChanging(Me, New estacaoRowChangeEvent(CType(e.Row, estacaoRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Raised after deletion, when the row's values may no longer be readable through the
            ' current version.
            RaiseEvent estacaoRowDeleted(Me, New estacaoRowChangeEvent(CType(e.Row, estacaoRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before the row is deleted, while its current values can still be read.
            RaiseEvent estacaoRowDeleting(Me, New estacaoRowChangeEvent(CType(e.Row, estacaoRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveestacaoRow(ByVal row As estacaoRow)
            ' Rows.Remove detaches the row completely, so no Deleted row is left behind for an
            ' adapter to send as a delete.
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As dsCaixa = New dsCaixa()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This string must match the table class name so the type can be identified from the
            ' schema.
            attribute2.FixedValue = "estacaoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Skipping the add when a byte-identical schema is present keeps xs from holding two
            ' copies of the dataset schema under one namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()

                Try
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If

            ' Adds the dataset schema when no existing schema for its namespace matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class caixa_diaRow
        Inherits DataRow

        ''' <summary>
        ''' Typed row for caixa_dia. Each property reads and writes its column through the
        ''' tablecaixa_dia reference cached here when the row is built.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The table is fixed for the row's lifetime, so the cast is done once instead of on
            ' every property access.
            Me.tablecaixa_dia = CType(Me.Table, caixa_diaDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property codigo() As Integer
            Get
                ' codigo has no DBNull handling, so a DBNull value surfaces as a plain
                ' InvalidCastException rather than a StrongTypingException.
                Return CType(Me(Me.tablecaixa_dia.codigoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecaixa_dia.codigoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property cod_loja() As Integer
            Get
                ' A DBNull in cod_loja makes the Integer cast throw. The catch rethrows it as a
                ' StrongTypingException with a Portuguese message and keeps the original as the
                ' inner exception.
                Try
                    Return CType(Me(Me.tablecaixa_dia.cod_lojaColumn), Integer)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("O valor da coluna 'cod_loja' na tabela 'caixa_dia' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' An Integer setter cannot store DBNull, so clearing the value needs the row
                ' indexer or a dedicated null setter.
                Me(Me.tablecaixa_dia.cod_lojaColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property cod_usuario() As Integer
            Get
                Try
                    Return CType(Me(Me.tablecaixa_dia.cod_usuarioColumn), Integer)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("O valor da coluna 'cod_usuario' na tabela 'caixa_dia' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecaixa_dia.cod_usuarioColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property cod_status() As Integer
            Get
                Try
                    ' Same DBNull wrapping as cod_loja. Callers reading cod_status on rows loaded
                    ' with missing values must check for null first or catch
                    ' StrongTypingException.
                    Return CType(Me(Me.tablecaixa_dia.cod_statusColumn), Integer)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("O valor da coluna 'cod_status' na tabela 'caixa_dia' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablecaixa_dia.cod_statusColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property estacao() As String
            Get
                Try
                    ' A String column also throws on DBNull, because converting DBNull.Value to
                    ' String fails instead of giving Nothing or an empty string.
                    Return CType(Me(Me.tablecaixa_dia.estacaoColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("O valor da coluna 'estacao' na tabela 'caixa_dia' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecaixa_dia.estacaoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property dtabre() As Date
            Get
                Try
                    ' The opening date is kept apart from the opening time in hrabre, so a full
                    ' timestamp needs both columns combined.
                    Return CType(Me(Me.tablecaixa_dia.dtabreColumn), Date)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("O valor da coluna 'dtabre' na tabela 'caixa_dia' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablecaixa_dia.dtabreColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property hrabre() As System.TimeSpan
            Get
                Try
                    ' The time is read back as a TimeSpan. For example, 14:30 comes back as 14
                    ' hours 30 minutes, and adding it to dtabre gives the opening moment.
                    Return CType(Me(Me.tablecaixa_dia.hrabreColumn), System.TimeSpan)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("O valor da coluna 'hrabre' na tabela 'caixa_dia' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As System.TimeSpan)
                Me(Me.tablecaixa_dia.hrabreColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property dtfecha() As Date
            Get
                Try
                    ' The closing date is stored separately from hrfecha. On a row whose closing
                    ' fields are still DBNull, reading dtfecha throws.
                    Return CType(Me(Me.tablecaixa_dia.dtfechaColumn), Date)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("O valor da coluna 'dtfecha' na tabela 'caixa_dia' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablecaixa_dia.dtfechaColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property hrfecha() As System.TimeSpan
            Get
                Try
                    ' Paired with dtfecha in the same way hrabre pairs with dtabre, and with the
                    ' same DBNull wrapping.
                    Return CType(Me(Me.tablecaixa_dia.hrfechaColumn), System.TimeSpan)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("O valor da coluna 'hrfecha' na tabela 'caixa_dia' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As System.TimeSpan)
                Me(Me.tablecaixa_dia.hrfechaColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property fantasia() As String
            Get
                Try
                    ' Same wrapping as estacao: reading fantasia on a row where it is DBNull
                    ' throws StrongTypingException naming column fantasia.
                    Return CType(Me(Me.tablecaixa_dia.fantasiaColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("O valor da coluna 'fantasia' na tabela 'caixa_dia' é DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablecaixa_dia.fantasiaColumn) = value
            End Set
        End Property

    End Class

End Class

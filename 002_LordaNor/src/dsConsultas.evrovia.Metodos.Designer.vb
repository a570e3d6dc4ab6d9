Option Strict Off
Option Explicit On

Partial Public Class dsConsultas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class evroviaDataTable
        Inherits Global.System.Data.TypedTableBase(Of evroviaRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event evroviaRowDeleted As evroviaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddevroviaRow(ByVal row As evroviaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddevroviaRow( _
                    ByVal grupo As Integer,  _
                    ByVal categoria As Integer,  _
                    ByVal exibir As Boolean,  _
                    ByVal pant1 As Single,  _
                    ByVal patu1 As Single,  _
                    ByVal vanterior As Single,  _
                    ByVal vatual As Single,  _
                    ByVal dif1 As Single,  _
                    ByVal eanteriorcusto As Single,  _
                    ByVal eatualcusto As Single,  _
                    ByVal dif2 As Single,  _
                    ByVal pant2 As Single,  _
                    ByVal patu2 As Single,  _
                    ByVal pedanterior As Single,  _
                    ByVal pedatual As Single,  _
                    ByVal pedposterior As Single,  _
                    ByVal pedfuturo As Single,  _
                    ByVal pedtotal As Single,  _
                    ByVal qtdatual As Single,  _
                    ByVal custoatual As Single,  _
                    ByVal qtdanterior As Single,  _
                    ByVal custoanterior As Single,  _
                    ByVal qtdestoquehoje As Single,  _
                    ByVal custoestoquehoje As Single,  _
                    ByVal qtdestoqueatual As Single,  _
                    ByVal qtdestoqueanterior As Single,  _
                    ByVal eanteriorvenda As Single,  _
                    ByVal eatualvenda As Single,  _
                    ByVal ehojevenda As Single,  _
                    ByVal dif3 As Single,  _
                    ByVal dif4 As Single,  _
                    ByVal pedanteriorqtd As Single,  _
                    ByVal pedatualqtd As Single,  _
                    ByVal pedposteriorqtd As Single,  _
                    ByVal pedfuturoqtd As Single,  _
                    ByVal pedtotalqtd As Single) As evroviaRow
            Dim rowevroviaRow As evroviaRow = CType(Me.NewRow,evroviaRow)
            Dim columnValuesArray() As Object = New Object() {grupo, categoria, exibir, pant1, patu1, vanterior, vatual, dif1, eanteriorcusto, eatualcusto, dif2, pant2, patu2, pedanterior, pedatual, pedposterior, pedfuturo, pedtotal, qtdatual, custoatual, qtdanterior, custoanterior, qtdestoquehoje, custoestoquehoje, qtdestoqueatual, qtdestoqueanterior, eanteriorvenda, eatualvenda, ehojevenda, dif3, dif4, pedanteriorqtd, pedatualqtd, pedposteriorqtd, pedfuturoqtd, pedtotalqtd}
            rowevroviaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowevroviaRow)
            Return rowevroviaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As evroviaDataTable = CType(MyBase.Clone,evroviaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New evroviaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columngrupo = MyBase.Columns("grupo")
            Me.columncategoria = MyBase.Columns("categoria")
            Me.columnexibir = MyBase.Columns("exibir")
            Me.columnpant1 = MyBase.Columns("pant1")
            Me.columnpatu1 = MyBase.Columns("patu1")
            Me.columnvanterior = MyBase.Columns("vanterior")
            Me.columnvatual = MyBase.Columns("vatual")
            Me.columndif1 = MyBase.Columns("dif1")
            Me.columneanteriorcusto = MyBase.Columns("eanteriorcusto")
            Me.columneatualcusto = MyBase.Columns("eatualcusto")
            Me.columndif2 = MyBase.Columns("dif2")
            Me.columnpant2 = MyBase.Columns("pant2")
            Me.columnpatu2 = MyBase.Columns("patu2")
            Me.columnpedanterior = MyBase.Columns("pedanterior")
            Me.columnpedatual = MyBase.Columns("pedatual")
            Me.columnpedposterior = MyBase.Columns("pedposterior")
            Me.columnpedfuturo = MyBase.Columns("pedfuturo")
            Me.columnpedtotal = MyBase.Columns("pedtotal")
            Me.columnqtdatual = MyBase.Columns("qtdatual")
            Me.columncustoatual = MyBase.Columns("custoatual")
            Me.columnqtdanterior = MyBase.Columns("qtdanterior")
            Me.columncustoanterior = MyBase.Columns("custoanterior")
            Me.columnqtdestoquehoje = MyBase.Columns("qtdestoquehoje")
            Me.columncustoestoquehoje = MyBase.Columns("custoestoquehoje")
            Me.columnqtdestoqueatual = MyBase.Columns("qtdestoqueatual")
            Me.columnqtdestoqueanterior = MyBase.Columns("qtdestoqueanterior")
            Me.columneanteriorvenda = MyBase.Columns("eanteriorvenda")
            Me.columneatualvenda = MyBase.Columns("eatualvenda")
            Me.columnehojevenda = MyBase.Columns("ehojevenda")
            Me.columndif3 = MyBase.Columns("dif3")
            Me.columndif4 = MyBase.Columns("dif4")
            Me.columnpedanteriorqtd = MyBase.Columns("pedanteriorqtd")
            Me.columnpedatualqtd = MyBase.Columns("pedatualqtd")
            Me.columnpedposteriorqtd = MyBase.Columns("pedposteriorqtd")
            Me.columnpedfuturoqtd = MyBase.Columns("pedfuturoqtd")
            Me.columnpedtotalqtd = MyBase.Columns("pedtotalqtd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columngrupo = New Global.System.Data.DataColumn("grupo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrupo)
            Me.columncategoria = New Global.System.Data.DataColumn("categoria", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategoria)
            Me.columnexibir = New Global.System.Data.DataColumn("exibir", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexibir)
            Me.columnpant1 = New Global.System.Data.DataColumn("pant1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpant1)
            Me.columnpatu1 = New Global.System.Data.DataColumn("patu1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatu1)
            Me.columnvanterior = New Global.System.Data.DataColumn("vanterior", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvanterior)
            Me.columnvatual = New Global.System.Data.DataColumn("vatual", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvatual)
            Me.columndif1 = New Global.System.Data.DataColumn("dif1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndif1)
            Me.columneanteriorcusto = New Global.System.Data.DataColumn("eanteriorcusto", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneanteriorcusto)
            Me.columneatualcusto = New Global.System.Data.DataColumn("eatualcusto", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneatualcusto)
            Me.columndif2 = New Global.System.Data.DataColumn("dif2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndif2)
            Me.columnpant2 = New Global.System.Data.DataColumn("pant2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpant2)
            Me.columnpatu2 = New Global.System.Data.DataColumn("patu2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatu2)
            Me.columnpedanterior = New Global.System.Data.DataColumn("pedanterior", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedanterior)
            Me.columnpedatual = New Global.System.Data.DataColumn("pedatual", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedatual)
            Me.columnpedposterior = New Global.System.Data.DataColumn("pedposterior", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedposterior)
            Me.columnpedfuturo = New Global.System.Data.DataColumn("pedfuturo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedfuturo)
            Me.columnpedtotal = New Global.System.Data.DataColumn("pedtotal", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedtotal)
            Me.columnqtdatual = New Global.System.Data.DataColumn("qtdatual", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdatual)
            Me.columncustoatual = New Global.System.Data.DataColumn("custoatual", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustoatual)
            Me.columnqtdanterior = New Global.System.Data.DataColumn("qtdanterior", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdanterior)
            Me.columncustoanterior = New Global.System.Data.DataColumn("custoanterior", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustoanterior)
            Me.columnqtdestoquehoje = New Global.System.Data.DataColumn("qtdestoquehoje", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdestoquehoje)
            Me.columncustoestoquehoje = New Global.System.Data.DataColumn("custoestoquehoje", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustoestoquehoje)
            Me.columnqtdestoqueatual = New Global.System.Data.DataColumn("qtdestoqueatual", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdestoqueatual)
            Me.columnqtdestoqueanterior = New Global.System.Data.DataColumn("qtdestoqueanterior", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtdestoqueanterior)
            Me.columneanteriorvenda = New Global.System.Data.DataColumn("eanteriorvenda", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneanteriorvenda)
            Me.columneatualvenda = New Global.System.Data.DataColumn("eatualvenda", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneatualvenda)
            Me.columnehojevenda = New Global.System.Data.DataColumn("ehojevenda", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnehojevenda)
            Me.columndif3 = New Global.System.Data.DataColumn("dif3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndif3)
            Me.columndif4 = New Global.System.Data.DataColumn("dif4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndif4)
            Me.columnpedanteriorqtd = New Global.System.Data.DataColumn("pedanteriorqtd", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedanteriorqtd)
            Me.columnpedatualqtd = New Global.System.Data.DataColumn("pedatualqtd", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedatualqtd)
            Me.columnpedposteriorqtd = New Global.System.Data.DataColumn("pedposteriorqtd", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedposteriorqtd)
            Me.columnpedfuturoqtd = New Global.System.Data.DataColumn("pedfuturoqtd", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedfuturoqtd)
            Me.columnpedtotalqtd = New Global.System.Data.DataColumn("pedtotalqtd", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpedtotalqtd)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewevroviaRow() As evroviaRow
            Return CType(Me.NewRow,evroviaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New evroviaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(evroviaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.evroviaRowChangedEvent) Is Nothing) Then
                RaiseEvent evroviaRowChanged(Me, New evroviaRowChangeEvent(CType(e.Row,evroviaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.evroviaRowChangingEvent) Is Nothing) Then
                RaiseEvent evroviaRowChanging(Me, New evroviaRowChangeEvent(CType(e.Row,evroviaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.evroviaRowDeletedEvent) Is Nothing) Then
                RaiseEvent evroviaRowDeleted(Me, New evroviaRowChangeEvent(CType(e.Row,evroviaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.evroviaRowDeletingEvent) Is Nothing) Then
                RaiseEvent evroviaRowDeleting(Me, New evroviaRowChangeEvent(CType(e.Row,evroviaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveevroviaRow(ByVal row As evroviaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsConsultas = New dsConsultas()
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
            attribute2.FixedValue = "evroviaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class titulos_ccDataTable
        Inherits Global.System.Data.TypedTableBase(Of titulos_ccRow)
        
        Private columncampodata As Global.System.Data.DataColumn
        
        Private columncod_cc As Global.System.Data.DataColumn
        
        Private columnbanco As Global.System.Data.DataColumn
        
        Private columncarteira As Global.System.Data.DataColumn
        
        Private columnpendente As Global.System.Data.DataColumn
        
        Private columnoutras As Global.System.Data.DataColumn
        
        Private columntotaldespesas As Global.System.Data.DataColumn
        
        Private columncartoes As Global.System.Data.DataColumn
        
        Private columntotalgeral As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "titulos_cc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property campodataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncampodata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cod_ccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_cc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property bancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbanco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property carteiraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncarteira
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pendenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpendente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property outrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoutras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property totaldespesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotaldespesas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cartoesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncartoes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property totalgeralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalgeral
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As titulos_ccRow
            Get
                Return CType(Me.Rows(index),titulos_ccRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event titulos_ccRowChanging As titulos_ccRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event titulos_ccRowChanged As titulos_ccRowChangeEventHandler
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Partial Public Class dsCrediario
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cred_parametrosDataTable
        Inherits Global.System.Data.TypedTableBase(Of cred_parametrosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnfidade = MyBase.Columns("fidade")
            Me.columnvidade = MyBase.Columns("vidade")
            Me.columnfrenda = MyBase.Columns("frenda")
            Me.columnvrenda = MyBase.Columns("vrenda")
            Me.columnfatrasoaberto = MyBase.Columns("fatrasoaberto")
            Me.columnvatrasoaberto = MyBase.Columns("vatrasoaberto")
            Me.columnfmaioratraso = MyBase.Columns("fmaioratraso")
            Me.columnvmaioratraso = MyBase.Columns("vmaioratraso")
            Me.columnfmediaatraso = MyBase.Columns("fmediaatraso")
            Me.columnvmediaatraso = MyBase.Columns("vmediaatraso")
            Me.columntipocalculo = MyBase.Columns("tipocalculo")
            Me.columnlimite1c = MyBase.Columns("limite1c")
            Me.columnlimite1s = MyBase.Columns("limite1s")
            Me.columnlimite2c = MyBase.Columns("limite2c")
            Me.columnlimite2s = MyBase.Columns("limite2s")
            Me.columnvalidadeconsulta = MyBase.Columns("validadeconsulta")
            Me.columnvlmulta = MyBase.Columns("vlmulta")
            Me.columnvldiasmulta = MyBase.Columns("vldiasmulta")
            Me.columnvliniciocontagem = MyBase.Columns("vliniciocontagem")
            Me.columnmaxvalor = MyBase.Columns("maxvalor")
            Me.columnmaxparcela = MyBase.Columns("maxparcela")
            Me.columnminvalor = MyBase.Columns("minvalor")
            Me.columnminparcela = MyBase.Columns("minparcela")
            Me.columnfacordoparcelado = MyBase.Columns("facordoparcelado")
            Me.columnvacordoparcelado = MyBase.Columns("vacordoparcelado")
            Me.columnmodelocontrato = MyBase.Columns("modelocontrato")
            Me.columnmodeloautorizacao = MyBase.Columns("modeloautorizacao")
            Me.columnmodelocarne = MyBase.Columns("modelocarne")
            Me.columnfimpcontrato = MyBase.Columns("fimpcontrato")
            Me.columnfimpautorizacao = MyBase.Columns("fimpautorizacao")
            Me.columnfimpcarne = MyBase.Columns("fimpcarne")
            Me.columnfvendeemacordo = MyBase.Columns("fvendeemacordo")
            Me.columnmodelocontratoa = MyBase.Columns("modelocontratoa")
            Me.columnmodeloautorizacaoa = MyBase.Columns("modeloautorizacaoa")
            Me.columnmodelocarnea = MyBase.Columns("modelocarnea")
            Me.columnmodeloquitacaoa = MyBase.Columns("modeloquitacaoa")
            Me.columnacordodeacordo = MyBase.Columns("acordodeacordo")
            Me.columnvalidacaocelativa = MyBase.Columns("validacaocelativa")
            Me.columndiasvalidadecel = MyBase.Columns("diasvalidadecel")
            Me.columntipoanalisecliente = MyBase.Columns("tipoanalisecliente")
            Me.columnalteravencecaixa = MyBase.Columns("alteravencecaixa")
            Me.columnalteravencemargem = MyBase.Columns("alteravencemargem")
            Me.columnalteravalorcaixa = MyBase.Columns("alteravalorcaixa")
            Me.columnalteravalormargem = MyBase.Columns("alteravalormargem")
            Me.columnlimitealteravencimento = MyBase.Columns("limitealteravencimento")
            Me.columnimppagtolojaseparado = MyBase.Columns("imppagtolojaseparado")
            Me.columnusarpreanalise = MyBase.Columns("usarpreanalise")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columnfidade = New Global.System.Data.DataColumn("fidade", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfidade)
            Me.columnvidade = New Global.System.Data.DataColumn("vidade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvidade)
            Me.columnfrenda = New Global.System.Data.DataColumn("frenda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrenda)
            Me.columnvrenda = New Global.System.Data.DataColumn("vrenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvrenda)
            Me.columnfatrasoaberto = New Global.System.Data.DataColumn("fatrasoaberto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfatrasoaberto)
            Me.columnvatrasoaberto = New Global.System.Data.DataColumn("vatrasoaberto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvatrasoaberto)
            Me.columnfmaioratraso = New Global.System.Data.DataColumn("fmaioratraso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfmaioratraso)
            Me.columnvmaioratraso = New Global.System.Data.DataColumn("vmaioratraso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvmaioratraso)
            Me.columnfmediaatraso = New Global.System.Data.DataColumn("fmediaatraso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfmediaatraso)
            Me.columnvmediaatraso = New Global.System.Data.DataColumn("vmediaatraso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvmediaatraso)
            Me.columntipocalculo = New Global.System.Data.DataColumn("tipocalculo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipocalculo)
            Me.columnlimite1c = New Global.System.Data.DataColumn("limite1c", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlimite1c)
            Me.columnlimite1s = New Global.System.Data.DataColumn("limite1s", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlimite1s)
            Me.columnlimite2c = New Global.System.Data.DataColumn("limite2c", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlimite2c)
            Me.columnlimite2s = New Global.System.Data.DataColumn("limite2s", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlimite2s)
            Me.columnvalidadeconsulta = New Global.System.Data.DataColumn("validadeconsulta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalidadeconsulta)
            Me.columnvlmulta = New Global.System.Data.DataColumn("vlmulta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlmulta)
            Me.columnvldiasmulta = New Global.System.Data.DataColumn("vldiasmulta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvldiasmulta)
            Me.columnvliniciocontagem = New Global.System.Data.DataColumn("vliniciocontagem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvliniciocontagem)
            Me.columnmaxvalor = New Global.System.Data.DataColumn("maxvalor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaxvalor)
            Me.columnmaxparcela = New Global.System.Data.DataColumn("maxparcela", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaxparcela)
            Me.columnminvalor = New Global.System.Data.DataColumn("minvalor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnminvalor)
            Me.columnminparcela = New Global.System.Data.DataColumn("minparcela", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnminparcela)
            Me.columnfacordoparcelado = New Global.System.Data.DataColumn("facordoparcelado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfacordoparcelado)
            Me.columnvacordoparcelado = New Global.System.Data.DataColumn("vacordoparcelado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvacordoparcelado)
            Me.columnmodelocontrato = New Global.System.Data.DataColumn("modelocontrato", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodelocontrato)
            Me.columnmodeloautorizacao = New Global.System.Data.DataColumn("modeloautorizacao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodeloautorizacao)
            Me.columnmodelocarne = New Global.System.Data.DataColumn("modelocarne", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodelocarne)
            Me.columnfimpcontrato = New Global.System.Data.DataColumn("fimpcontrato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfimpcontrato)
            Me.columnfimpautorizacao = New Global.System.Data.DataColumn("fimpautorizacao", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfimpautorizacao)
            Me.columnfimpcarne = New Global.System.Data.DataColumn("fimpcarne", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfimpcarne)
            Me.columnfvendeemacordo = New Global.System.Data.DataColumn("fvendeemacordo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfvendeemacordo)
            Me.columnmodelocontratoa = New Global.System.Data.DataColumn("modelocontratoa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodelocontratoa)
            Me.columnmodeloautorizacaoa = New Global.System.Data.DataColumn("modeloautorizacaoa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodeloautorizacaoa)
            Me.columnmodelocarnea = New Global.System.Data.DataColumn("modelocarnea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodelocarnea)
            Me.columnmodeloquitacaoa = New Global.System.Data.DataColumn("modeloquitacaoa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodeloquitacaoa)
            Me.columnacordodeacordo = New Global.System.Data.DataColumn("acordodeacordo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacordodeacordo)
            Me.columnvalidacaocelativa = New Global.System.Data.DataColumn("validacaocelativa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalidacaocelativa)
            Me.columndiasvalidadecel = New Global.System.Data.DataColumn("diasvalidadecel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiasvalidadecel)
            Me.columntipoanalisecliente = New Global.System.Data.DataColumn("tipoanalisecliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoanalisecliente)
            Me.columnalteravencecaixa = New Global.System.Data.DataColumn("alteravencecaixa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalteravencecaixa)
            Me.columnalteravencemargem = New Global.System.Data.DataColumn("alteravencemargem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalteravencemargem)
            Me.columnalteravalorcaixa = New Global.System.Data.DataColumn("alteravalorcaixa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalteravalorcaixa)
            Me.columnalteravalormargem = New Global.System.Data.DataColumn("alteravalormargem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalteravalormargem)
            Me.columnlimitealteravencimento = New Global.System.Data.DataColumn("limitealteravencimento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlimitealteravencimento)
            Me.columnimppagtolojaseparado = New Global.System.Data.DataColumn("imppagtolojaseparado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimppagtolojaseparado)
            Me.columnusarpreanalise = New Global.System.Data.DataColumn("usarpreanalise", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusarpreanalise)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodigo}, true))
            Me.columncodigo.AutoIncrement = true
            Me.columncodigo.AutoIncrementSeed = -1
            Me.columncodigo.AutoIncrementStep = -1
            Me.columncodigo.AllowDBNull = false
            Me.columncodigo.ReadOnly = true
            Me.columncodigo.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newcred_parametrosRow() As cred_parametrosRow
            Return CType(Me.NewRow,cred_parametrosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cred_parametrosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cred_parametrosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.cred_parametrosRowChangedEvent) Is Nothing) Then
                RaiseEvent cred_parametrosRowChanged(Me, New cred_parametrosRowChangeEvent(CType(e.Row,cred_parametrosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.cred_parametrosRowChangingEvent) Is Nothing) Then
                RaiseEvent cred_parametrosRowChanging(Me, New cred_parametrosRowChangeEvent(CType(e.Row,cred_parametrosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.cred_parametrosRowDeletedEvent) Is Nothing) Then
                RaiseEvent cred_parametrosRowDeleted(Me, New cred_parametrosRowChangeEvent(CType(e.Row,cred_parametrosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.cred_parametrosRowDeletingEvent) Is Nothing) Then
                RaiseEvent cred_parametrosRowDeleting(Me, New cred_parametrosRowChangeEvent(CType(e.Row,cred_parametrosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removecred_parametrosRow(ByVal row As cred_parametrosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCrediario = New dsCrediario()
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
            attribute2.FixedValue = "cred_parametrosDataTable"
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
    Partial Public Class cred_faixajurosDataTable
        Inherits Global.System.Data.TypedTableBase(Of cred_faixajurosRow)
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columninicio As Global.System.Data.DataColumn
        
        Private columnfinal As Global.System.Data.DataColumn
        
        Private columnvjuros As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cred_faixajuros"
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
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property inicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property finalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfinal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vjurosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvjuros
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As cred_faixajurosRow
            Get
                Return CType(Me.Rows(index),cred_faixajurosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event cred_faixajurosRowChanging As cred_faixajurosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event cred_faixajurosRowChanged As cred_faixajurosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event cred_faixajurosRowDeleting As cred_faixajurosRowChangeEventHandler
        
    End Class
    
End Class

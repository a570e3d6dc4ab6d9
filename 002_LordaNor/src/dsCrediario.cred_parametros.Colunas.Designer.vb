Option Strict Off
Option Explicit On

Partial Public Class dsCrediario
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class cred_parametrosDataTable
        Inherits Global.System.Data.TypedTableBase(Of cred_parametrosRow)
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columnfidade As Global.System.Data.DataColumn
        
        Private columnvidade As Global.System.Data.DataColumn
        
        Private columnfrenda As Global.System.Data.DataColumn
        
        Private columnvrenda As Global.System.Data.DataColumn
        
        Private columnfatrasoaberto As Global.System.Data.DataColumn
        
        Private columnvatrasoaberto As Global.System.Data.DataColumn
        
        Private columnfmaioratraso As Global.System.Data.DataColumn
        
        Private columnvmaioratraso As Global.System.Data.DataColumn
        
        Private columnfmediaatraso As Global.System.Data.DataColumn
        
        Private columnvmediaatraso As Global.System.Data.DataColumn
        
        Private columntipocalculo As Global.System.Data.DataColumn
        
        Private columnlimite1c As Global.System.Data.DataColumn
        
        Private columnlimite1s As Global.System.Data.DataColumn
        
        Private columnlimite2c As Global.System.Data.DataColumn
        
        Private columnlimite2s As Global.System.Data.DataColumn
        
        Private columnvalidadeconsulta As Global.System.Data.DataColumn
        
        Private columnvlmulta As Global.System.Data.DataColumn
        
        Private columnvldiasmulta As Global.System.Data.DataColumn
        
        Private columnvliniciocontagem As Global.System.Data.DataColumn
        
        Private columnmaxvalor As Global.System.Data.DataColumn
        
        Private columnmaxparcela As Global.System.Data.DataColumn
        
        Private columnminvalor As Global.System.Data.DataColumn
        
        Private columnminparcela As Global.System.Data.DataColumn
        
        Private columnfacordoparcelado As Global.System.Data.DataColumn
        
        Private columnvacordoparcelado As Global.System.Data.DataColumn
        
        Private columnmodelocontrato As Global.System.Data.DataColumn
        
        Private columnmodeloautorizacao As Global.System.Data.DataColumn
        
        Private columnmodelocarne As Global.System.Data.DataColumn
        
        Private columnfimpcontrato As Global.System.Data.DataColumn
        
        Private columnfimpautorizacao As Global.System.Data.DataColumn
        
        Private columnfimpcarne As Global.System.Data.DataColumn
        
        Private columnfvendeemacordo As Global.System.Data.DataColumn
        
        Private columnmodelocontratoa As Global.System.Data.DataColumn
        
        Private columnmodeloautorizacaoa As Global.System.Data.DataColumn
        
        Private columnmodelocarnea As Global.System.Data.DataColumn
        
        Private columnmodeloquitacaoa As Global.System.Data.DataColumn
        
        Private columnacordodeacordo As Global.System.Data.DataColumn
        
        Private columnvalidacaocelativa As Global.System.Data.DataColumn
        
        Private columndiasvalidadecel As Global.System.Data.DataColumn
        
        Private columntipoanalisecliente As Global.System.Data.DataColumn
        
        Private columnalteravencecaixa As Global.System.Data.DataColumn
        
        Private columnalteravencemargem As Global.System.Data.DataColumn
        
        Private columnalteravalorcaixa As Global.System.Data.DataColumn
        
        Private columnalteravalormargem As Global.System.Data.DataColumn
        
        Private columnlimitealteravencimento As Global.System.Data.DataColumn
        
        Private columnimppagtolojaseparado As Global.System.Data.DataColumn
        
        Private columnusarpreanalise As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cred_parametros"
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
        Public ReadOnly Property fidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property frendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vrendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvrenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fatrasoabertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfatrasoaberto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vatrasoabertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvatrasoaberto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fmaioratrasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfmaioratraso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vmaioratrasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvmaioratraso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fmediaatrasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfmediaatraso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vmediaatrasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvmediaatraso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tipocalculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipocalculo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property limite1cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlimite1c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property limite1sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlimite1s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property limite2cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlimite2c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property limite2sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlimite2s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property validadeconsultaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalidadeconsulta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vlmultaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlmulta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vldiasmultaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvldiasmulta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vliniciocontagemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvliniciocontagem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property maxvalorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaxvalor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property maxparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaxparcela
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property minvalorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnminvalor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property minparcelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnminparcela
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property facordoparceladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfacordoparcelado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vacordoparceladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvacordoparcelado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property modelocontratoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodelocontrato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property modeloautorizacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodeloautorizacao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property modelocarneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodelocarne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fimpcontratoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfimpcontrato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fimpautorizacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfimpautorizacao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fimpcarneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfimpcarne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fvendeemacordoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfvendeemacordo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property modelocontratoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodelocontratoa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property modeloautorizacaoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodeloautorizacaoa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property modelocarneaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodelocarnea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property modeloquitacaoaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodeloquitacaoa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property acordodeacordoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacordodeacordo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property validacaocelativaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalidacaocelativa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property diasvalidadecelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiasvalidadecel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tipoanaliseclienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoanalisecliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property alteravencecaixaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalteravencecaixa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property alteravencemargemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalteravencemargem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property alteravalorcaixaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalteravalorcaixa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property alteravalormargemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalteravalormargem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property limitealteravencimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlimitealteravencimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imppagtolojaseparadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimppagtolojaseparado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property usarpreanaliseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusarpreanalise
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As cred_parametrosRow
            Get
                Return CType(Me.Rows(index),cred_parametrosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event cred_parametrosRowChanging As cred_parametrosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event cred_parametrosRowChanged As cred_parametrosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event cred_parametrosRowDeleting As cred_parametrosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event cred_parametrosRowDeleted As cred_parametrosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addcred_parametrosRow(ByVal row As cred_parametrosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addcred_parametrosRow(ByVal fidade As Boolean, ByVal vidade As Integer, ByVal frenda As Boolean, ByVal vrenda As Decimal, ByVal fatrasoaberto As Boolean, ByVal vatrasoaberto As Integer, ByVal fmaioratraso As Boolean, ByVal vmaioratraso As Integer, ByVal fmediaatraso As Boolean, ByVal vmediaatraso As Integer, ByVal tipocalculo As Integer, ByVal limite1c As Decimal, ByVal limite1s As Decimal, ByVal limite2c As Decimal, ByVal limite2s As Decimal, ByVal validadeconsulta As Integer, ByVal vlmulta As Decimal, ByVal vldiasmulta As Integer, ByVal vliniciocontagem As Integer, ByVal maxvalor As Decimal, ByVal maxparcela As Decimal, ByVal minvalor As Decimal, ByVal minparcela As Decimal, ByVal facordoparcelado As Boolean, ByVal vacordoparcelado As Integer, ByVal modelocontrato As Integer, ByVal modeloautorizacao As Integer, ByVal modelocarne As Integer, ByVal fimpcontrato As Boolean, ByVal fimpautorizacao As Boolean, ByVal fimpcarne As Boolean, ByVal fvendeemacordo As Boolean, ByVal modelocontratoa As Integer, ByVal modeloautorizacaoa As Integer, ByVal modelocarnea As Integer, ByVal modeloquitacaoa As Integer, ByVal acordodeacordo As Boolean, ByVal validacaocelativa As Boolean, ByVal diasvalidadecel As Integer, ByVal tipoanalisecliente As Integer, ByVal alteravencecaixa As Boolean, ByVal alteravencemargem As Integer, ByVal alteravalorcaixa As Boolean, ByVal alteravalormargem As Decimal, ByVal limitealteravencimento As Integer, ByVal imppagtolojaseparado As Boolean, ByVal usarpreanalise As Boolean) As cred_parametrosRow
            Dim rowcred_parametrosRow As cred_parametrosRow = CType(Me.NewRow,cred_parametrosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, fidade, vidade, frenda, vrenda, fatrasoaberto, vatrasoaberto, fmaioratraso, vmaioratraso, fmediaatraso, vmediaatraso, tipocalculo, limite1c, limite1s, limite2c, limite2s, validadeconsulta, vlmulta, vldiasmulta, vliniciocontagem, maxvalor, maxparcela, minvalor, minparcela, facordoparcelado, vacordoparcelado, modelocontrato, modeloautorizacao, modelocarne, fimpcontrato, fimpautorizacao, fimpcarne, fvendeemacordo, modelocontratoa, modeloautorizacaoa, modelocarnea, modeloquitacaoa, acordodeacordo, validacaocelativa, diasvalidadecel, tipoanalisecliente, alteravencecaixa, alteravencemargem, alteravalorcaixa, alteravalormargem, limitealteravencimento, imppagtolojaseparado, usarpreanalise}
            rowcred_parametrosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcred_parametrosRow)
            Return rowcred_parametrosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBycodigo(ByVal codigo As Integer) As cred_parametrosRow
            Return CType(Me.Rows.Find(New Object() {codigo}),cred_parametrosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cred_parametrosDataTable = CType(MyBase.Clone,cred_parametrosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cred_parametrosDataTable()
        End Function
        
    End Class
    
End Class

Option Strict Off
Option Explicit On

Namespace Global.ObraTo

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsLocal"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
Partial Public Class dsLocal
    Inherits Global.System.Data.DataSet
    
    Private tableparametros As parametrosDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property parametros() As parametrosDataTable
        Get
            Return Me.tableparametros
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsLocal = CType(MyBase.Clone,dsLocal)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableparametros = CType(MyBase.Tables("parametros"),parametrosDataTable)
        If (Not (Me.tableparametros) Is Nothing) Then
            Me.tableparametros.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "dsLocal"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableparametros = New parametrosDataTable()
        MyBase.Tables.Add(Me.tableparametros)
    End Sub
    
    <Global.System.Serializable()>  _
    Partial Public Class parametrosDataTable
        Inherits Global.System.Data.TypedTableBase(Of parametrosRow)
        
        Private columnnome_banco As Global.System.Data.DataColumn
        Private columntipo_conexao As Global.System.Data.DataColumn
        Private columnendereco_banco As Global.System.Data.DataColumn
        Private columnporta_banco As Global.System.Data.DataColumn
        Private columnusuario_banco As Global.System.Data.DataColumn
        Private columnsenha_banco As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "parametros"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property nome_bancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome_banco
            End Get
        End Property
        
        Public ReadOnly Property tipo_conexaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo_conexao
            End Get
        End Property
        
        Public ReadOnly Property endereco_bancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnendereco_banco
            End Get
        End Property
        
        Public ReadOnly Property porta_bancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnporta_banco
            End Get
        End Property
        
        Public ReadOnly Property usuario_bancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusuario_banco
            End Get
        End Property
        
        Public ReadOnly Property senha_bancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsenha_banco
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As parametrosRow
            Get
                Return CType(Me.Rows(index),parametrosRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As parametrosDataTable = CType(MyBase.Clone,parametrosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New parametrosDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnnome_banco = MyBase.Columns("nome_banco")
            Me.columntipo_conexao = MyBase.Columns("tipo_conexao")
            Me.columnendereco_banco = MyBase.Columns("endereco_banco")
            Me.columnporta_banco = MyBase.Columns("porta_banco")
            Me.columnusuario_banco = MyBase.Columns("usuario_banco")
            Me.columnsenha_banco = MyBase.Columns("senha_banco")
        End Sub
        
        Private Sub InitClass()
            Me.columnnome_banco = New Global.System.Data.DataColumn("nome_banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome_banco)
            Me.columntipo_conexao = New Global.System.Data.DataColumn("tipo_conexao", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo_conexao)
            Me.columnendereco_banco = New Global.System.Data.DataColumn("endereco_banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendereco_banco)
            Me.columnporta_banco = New Global.System.Data.DataColumn("porta_banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnporta_banco)
            Me.columnusuario_banco = New Global.System.Data.DataColumn("usuario_banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusuario_banco)
            Me.columnsenha_banco = New Global.System.Data.DataColumn("senha_banco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsenha_banco)
            Me.columnnome_banco.DefaultValue = CType("",String)
            Me.columntipo_conexao.DefaultValue = CType(0,Integer)
            Me.columnendereco_banco.DefaultValue = CType("",String)
            Me.columnporta_banco.DefaultValue = CType("",String)
            Me.columnusuario_banco.DefaultValue = CType("",String)
            Me.columnsenha_banco.DefaultValue = CType("",String)
        End Sub
        
        Public Function NewparametrosRow() As parametrosRow
            Return CType(Me.NewRow,parametrosRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New parametrosRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(parametrosRow)
        End Function
    End Class
    
    Partial Public Class parametrosRow
        Inherits Global.System.Data.DataRow
        
        Private tableparametros As parametrosDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableparametros = CType(Me.Table,parametrosDataTable)
        End Sub
        
        Public Property nome_banco() As String
            Get
                Return CType(Me(Me.tableparametros.nome_bancoColumn),String)
            End Get
            Set
                Me(Me.tableparametros.nome_bancoColumn) = value
            End Set
        End Property
        
        Public Property tipo_conexao() As Integer
            Get
                Return CType(Me(Me.tableparametros.tipo_conexaoColumn),Integer)
            End Get
            Set
                Me(Me.tableparametros.tipo_conexaoColumn) = value
            End Set
        End Property
        
        Public Property endereco_banco() As String
            Get
                Return CType(Me(Me.tableparametros.endereco_bancoColumn),String)
            End Get
            Set
                Me(Me.tableparametros.endereco_bancoColumn) = value
            End Set
        End Property
        
        Public Property porta_banco() As String
            Get
                Return CType(Me(Me.tableparametros.porta_bancoColumn),String)
            End Get
            Set
                Me(Me.tableparametros.porta_bancoColumn) = value
            End Set
        End Property
        
        Public Property usuario_banco() As String
            Get
                Return CType(Me(Me.tableparametros.usuario_bancoColumn),String)
            End Get
            Set
                Me(Me.tableparametros.usuario_bancoColumn) = value
            End Set
        End Property
        
        Public Property senha_banco() As String
            Get
                Return CType(Me(Me.tableparametros.senha_bancoColumn),String)
            End Get
            Set
                Me(Me.tableparametros.senha_bancoColumn) = value
            End Set
        End Property
    End Class
End Class

End Namespace

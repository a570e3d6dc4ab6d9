' Carries the outcome of asynchronous web service calls to the completion handlers that subscribe
' to them. Each class pairs one web method with one result type. Code in the same assembly builds
' an instance from four things: the object array the call returned, any exception, a cancellation
' flag and the caller's state. A handler then reads Result. Result first lets the base class throw
' if the call failed or was cancelled, and only then converts the first array element to a
' DataTable, DataSet, Boolean or Integer.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The three attributes are the same on every class here. GeneratedCode marks the type as tool
''' output. DebuggerStepThrough makes the debugger step over these members. DesignerCategory("code")
''' makes Visual Studio open the class as code rather than in a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmNFE_NfeGravarXMLRecebimentoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw values the call returned. Result reads only element 0, so any later elements
    ''' are ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend means only code inside this assembly can build an instance; handlers elsewhere only
    ''' receive finished ones. The base constructor keeps exception, cancelled and userState and
    ''' exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' This check must come before the cast. If Error is set, it throws a
            ' TargetInvocationException that wraps Error. Otherwise, if Cancelled is true, it
            ' throws InvalidOperationException. Either way the handler never gets a value from a
            ' failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to DataTable turns Nothing into Nothing, but throws
            ' InvalidCastException if element 0 holds any other type. A results array that is
            ' Nothing or empty fails here with NullReferenceException or IndexOutOfRangeException.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Has the same shape as the class above: a completion payload whose Result is a DataTable taken
''' from the first returned value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmNFE_ComplementoICMS_SalvarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only the array reference is stored, not a copy. If whoever owns the array changes element 0
    ''' after construction, Result sees the new value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState is whatever object the caller passed when it started the call. It comes back
    ''' through UserState, so one handler can tell apart several calls that are in flight at once.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Nothing here clears Error. A handler that reads Result on a failed call therefore
            ' gets an exception on every read, not just the first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmNFE_AjsuteImpostos. Because Result itself rethrows, a handler should
''' test e.Error and e.Cancelled, or wrap the read in Try, before using the table.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmNFE_AjsuteImpostosCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Example: with Error Nothing, Cancelled False and results = {table}, this check
            ' passes and the next line returns table. With Cancelled True, the same array is never
            ' read.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' The name ends in _DataSet, but Result is typed as DataTable, so handlers get a single table
''' here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmNFE_CapturarXML_DataSetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast does not copy anything. The handler gets the very object stored at index 0.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Like the previous type, this one carries _DataSet in its name yet its Result yields a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmNFE_NfeGravarXMLRecebimento_DataSetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' When exception is set, the contents of results never matter, because Result throws before it
    ''' reads them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Cancellation is checked only after Error. A call that both failed and was cancelled
            ' therefore surfaces as TargetInvocationException, not InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmNFE_AjsuteValorNotaVelmerex. Handler signatures refer to the type by
''' exactly this name, so renaming it breaks every subscriber.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmNFE_AjsuteValorNotaVelmerexCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a reference to the table the call produced. A handler that edits its rows
            ' edits that same object.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for testar_conexao. Its Result is a DataTable, not a Boolean, so handlers
''' read the table's rows to learn the outcome, once Error and Cancelled are clear.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class testar_conexaoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' If the call failed, this line throws and the cast below is skipped. The original
            ' exception is then found in the InnerException of the TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for atualiza_versao_sistema, again returning a DataTable through Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class atualiza_versao_sistemaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Reading Result from inside the completion handler is the normal path. The base check
            ' runs on every read, so caching the value in a local avoids repeating it.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmPrincipal_validar_usuario_acesso. This is one of the few types whose
''' Result is a DataSet, so one call can return several tables, which are reached through Tables.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmPrincipal_validar_usuario_acessoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to DataSet throws InvalidCastException if element 0 is a DataTable, because a
            ' DataTable is not a DataSet. The server and client must agree on which of the two is
            ' sent.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmMenuPersonalizado_Salvar, with a DataTable Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmMenuPersonalizado_SalvarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Set once by the constructor and never reassigned within this class.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Guards the result in the same way as the other classes: exception first, then
            ' cancellation, then the value.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmMenuPersonalizado_Excluir. Its contract matches the previous class:
''' Error and Cancelled come from the base, and Result converts results(0) to DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmMenuPersonalizado_ExcluirCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' If element 0 is Nothing after a successful call, no exception is raised and the next
            ' line returns Nothing, so handlers must test for Nothing before touching Rows.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmMenuPersonalizado_Atribuir, returning a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmMenuPersonalizado_AtribuirCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The exception argument may be Nothing for a successful call. In that case Error is Nothing
    ''' and Result moves on to the cast.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmPRMarcaCategoria_carregarpromocoes, whose Result is a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmPRMarcaCategoria_carregarpromocoesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {Nothing} gives Nothing; results = {someTable} gives someTable;
            ' results = {"text"} throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmPR_SalvarTipo1, carrying a DataTable Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmPR_SalvarTipo1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' The exception thrown here reaches whoever reads Result. Inside an event handler,
            ' that is the handler itself.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmPR_SalvarTipo2. It is a separate type from the Tipo1 payload, so each
''' gets its own handler signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmPR_SalvarTipo2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmPRBrinde_carregarpromocoes, with a DataTable Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmPRBrinde_carregarpromocoesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' UserState stays readable even when this check throws, so a handler can still tell
            ' which request failed.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmPR_SalvarTipo2Brinde, returning a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmPR_SalvarTipo2BrindeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmPR_aprovarpromocao, with a DataTable Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmPR_aprovarpromocaoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' A result that is not a DataTable, for instance a DataSet, fails here with
            ' InvalidCastException rather than being converted.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmPR_cancelarpromocao, returning a DataTable. The word cancelar in its
''' name has no link to the Cancelled flag from the base class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmPR_cancelarpromocaoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmPR_aprovarpromocaobrinde, with a DataTable Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmPR_aprovarpromocaobrindeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmPR_cancelarpromocaobrinde, returning a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmPR_cancelarpromocaobrindeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for frmPR_criarcopiapromocao, with a DataTable Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class frmPR_criarcopiapromocaoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for carrega_cadastro_padrao_string. Result is a DataTable, just as in the
''' neighbouring carrega_cadastro_padrao variants.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class carrega_cadastro_padrao_stringCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for carrega_cadastro_padrao, returning a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class carrega_cadastro_padraoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' The same table object comes back on every read of Result, because the array element
            ' itself is returned each time.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for carrega_cadastro_padrao_2order, with a DataTable Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class carrega_cadastro_padrao_2orderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for carrega_cadastro_padrao_int. The _int suffix does not change the result
''' type: Result is still a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class carrega_cadastro_padrao_intCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for carrega_cadastro_padrao_int_2order, returning a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class carrega_cadastro_padrao_int_2orderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for carrega_cadastro_query_int, with a DataTable Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class carrega_cadastro_query_intCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for carrega_cadastro_query, returning a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class carrega_cadastro_queryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for web_incluir_registro, with a DataTable Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class web_incluir_registroCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for web_alterar_registro, returning a DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class web_alterar_registroCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for web_excluir_registro, with a DataTable Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class web_excluir_registroCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for web_move_cima_baixo_dev. It is the only type here whose Result is a
''' Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class web_move_cima_baixo_devCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Boolean converts rather than only unboxing. Nothing becomes
            ' False, a nonzero number becomes True, and the string "True" becomes True. A missing
            ' value therefore looks the same as a real False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for verifica_modelo_utilizado, whose Result is an Integer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class verifica_modelo_utilizadoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Integer converts the value. Nothing gives 0, the string "12"
            ' gives 12, and a boxed Double 2.5 rounds to even and gives 2. Text such as "abc"
            ' throws InvalidCastException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for verifica_produto_utilizado, also returning an Integer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class verifica_produto_utilizadoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A value outside the Integer range, such as a boxed Long above 2147483647, throws
            ' OverflowException here instead of wrapping around.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for consultar_estoque, whose Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class consultar_estoqueCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast needs element 0 to be a DataSet or a subclass of one. A typed DataSet
            ' therefore passes and is returned as its base type.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for verifica_produto_utilizado_lista, returning an Integer, like the
''' single-item verifica_produto_utilizado payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class verifica_produto_utilizado_listaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A value that is Nothing after a successful call turns into 0, so a handler cannot
            ' tell it apart from a genuine zero count.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for consultar_estoque_transferencias, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class consultar_estoque_transferenciasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for carrega_lista_tabelas, returning a DataSet, so the handler walks its
''' Tables collection.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class carrega_lista_tabelasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for carrega_cadastro_padrao_campos. Unlike carrega_lista_tabelas just above,
''' its Result is a single DataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class carrega_cadastro_padrao_camposCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

''' <summary>
''' Completion payload for consultar_estoque_com_vendas, returning a DataSet. Like the other
''' consultar_estoque payloads, it must be read only after Error and Cancelled have been checked.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class consultar_estoque_com_vendasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A DataSet that arrives with no tables still passes this cast, so handlers should
            ' check Tables.Count before indexing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

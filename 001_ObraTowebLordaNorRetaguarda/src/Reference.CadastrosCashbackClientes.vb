' Holds the outcome of asynchronous operations as a set of event-argument classes, one per
' operation, each deriving from AsyncCompletedEventArgs. Code in the same assembly builds each
' instance from the raw object array of results, any exception, a cancelled flag and the caller's
' user state, and the base class keeps the last three. A handler then reads Result. Result first
' lets the base class throw when the operation failed or was cancelled, and only then casts
' element zero of the array to a DataSet, DataTable or Boolean. None of the classes reassigns its
' array after construction, so repeated reads of Result give the same outcome. With Option Strict
' Off, these casts are checked only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class consultar_estoque_vendas_comprasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw results array as received. Only its first element is ever read, and the field keeps the
    ''' same array reference the caller passed.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can create these arguments. exception, cancelled and
    ''' userState go to the base class, which exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Nothing here checks for Nothing or for length, so a missing or empty array shows up only
        ' when Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws InvalidOperationException when Cancelled is True, or a
            ' TargetInvocationException wrapping Error when an exception was passed, so a failed
            ' call never reaches the cast.
            Me.RaiseExceptionIfNecessary
            ' Element zero must be a DataSet or Nothing. Any other type raises
            ' InvalidCastException, and a Nothing element is returned as Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class consultar_estoque_vendas_compras_agrupadoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as every class here: one object array whose element zero carries the DataSet
    ''' result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A non-null exception passed here makes every later read of Result throw, however many times
    ''' it is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check must stay ahead of the cast. Otherwise a cancelled call that left results
            ' as Nothing would surface as a NullReferenceException instead of the cancellation
            ' error.
            Me.RaiseExceptionIfNecessary
            ' For example, with results = {ds} and no error, Result returns ds. With results = {},
            ' the index raises IndexOutOfRangeException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class carrega_giro_modeloCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the object array whose first element is expected to be a DataTable rather than a
    ''' DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base call runs first, so Error, Cancelled and UserState are set before the array is
    ''' stored.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Failure is reported only by throwing here. A handler that wants to avoid exceptions
            ' has to test Error and Cancelled before touching Result.
            Me.RaiseExceptionIfNecessary
            ' A DataSet in element zero would fail this cast with InvalidCastException, because
            ' DataTable and DataSet are unrelated types.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class atualizar_tabelas_padraoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array of results whose element zero should hold a DataTable. Later elements, if any, are
    ''' never read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState is handed to the base class untouched, so the handler can match this completion to
    ''' the call that started it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Reading Result after an error rethrows on every access, not just the first.
            Me.RaiseExceptionIfNecessary
            ' Returns the same DataTable instance stored in the array, not a copy, so changes made
            ' through it are visible to anyone else holding that table.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class select_tabelas_padraoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Expected to carry a DataSet at index zero, which allows several tables to come back from one
    ''' call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Signature matches the other classes in this file, so the completion code can build any of
    ''' them the same way.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call throws here even if results happens to hold a value.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element passes the cast and yields Nothing, so callers should check for it
            ' before using the tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class select_tabelas_padrao_unicaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single array whose first slot is read as a DataTable.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction only stores values. All validation is deferred to Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Guards the cast so a failed call is reported through the base class's exception
            ' rather than through a cast error.
            Me.RaiseExceptionIfNecessary
            ' Element zero must be a DataTable or Nothing. For example, {Nothing} returns Nothing,
            ' and {"x"} throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmCadastroGradeTamanho_salvarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Keeps the array reference given to the constructor. Nothing here copies or clones it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend access keeps outside code from creating these arguments with arbitrary results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' When exception is non-null, the original error is reachable as the InnerException of
            ' the thrown TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' The DataTable is returned as stored. An empty table with zero rows passes straight
            ' through.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmCategoriasManutencao_IUCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array whose element zero holds the DataTable for this operation.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The cancelled flag given here decides whether Result throws InvalidOperationException later.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Runs on every read, so the error and cancellation checks cannot be skipped by
            ' caching the property once.
            Me.RaiseExceptionIfNecessary
            ' If the array is Nothing, indexing it raises NullReferenceException here, after the
            ' error check has already passed.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmFormasPagamentoCompraManutencao_IUCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One-element use of an object array: only index zero is consulted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Error, Cancelled and UserState become read-only base-class values after this call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Throws before the cast when the operation reported an exception or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Cast to DataTable. A value of another type fails at run time, since Option Strict
            ' Off defers the check.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmLojasManutencao_IUCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Object array produced for this operation. Its first element is the DataTable returned
    ''' through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base constructor is called before the field is assigned, as VB requires for MyBase.New.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' A successful, uncancelled call passes straight through to the cast.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when element zero is Nothing, so the caller must handle a missing
            ' table.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmLojas_LogoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array kept for the lifetime of this instance. Only element zero matters.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly can build the arguments, and it supplies all four values at once.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' The base class decides from Error and Cancelled whether this throws. This class adds
            ' no checks of its own.
            Me.RaiseExceptionIfNecessary
            ' A DataTable is expected at index zero. For example, {dt, extra} returns dt and
            ' ignores extra.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmMarcasManutencao_IUCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array whose first element must be a DataTable for Result to succeed.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' exception, cancelled and userState go to the base class, and results to the private field.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Throws when the operation failed, so the cast below only ever sees results from a
            ' completed call.
            Me.RaiseExceptionIfNecessary
            ' An empty array fails here with IndexOutOfRangeException rather than returning
            ' Nothing.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class FrmMarcasRelacionarAutomaticoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw return values. Index zero is read as a DataTable.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The stored array is shared with the caller, not duplicated.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Cancellation takes priority: with Cancelled True, Result throws even when no
            ' exception was supplied.
            Me.RaiseExceptionIfNecessary
            ' Casts element zero to DataTable. A mismatched type raises InvalidCastException at
            ' this line.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmOutrosParametrosComFTP_SalvarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Object array holding the DataTable returned by this operation in its first slot.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built once per completion, and no member changes these values afterwards.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' When an exception was supplied, reading Result rethrows it wrapped, leaving Error
            ' unchanged for inspection.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataTable from index zero, or Nothing when that element is Nothing.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmLojas_LetraCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' First element is read as a DataTable. The array length is not checked.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor contract as the other classes: results, exception, cancelled flag, user
    ''' state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Every read of Result repeats this check before the cast.
            Me.RaiseExceptionIfNecessary
            ' For example, results = {dt} gives dt, while results = Nothing raises
            ' NullReferenceException.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmListagemCaixaImprimeFechamentoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a DataSet at index zero, which lets one result bring back more than one table.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception passed here is what the base class later wraps when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on failure or cancellation, so only completed results reach the cast to
            ' DataSet.
            Me.RaiseExceptionIfNecessary
            ' A DataTable in element zero would not convert to DataSet and would throw
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmListagemCaixaImprimeFechamentoEstacoesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array whose element zero is expected to be a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base-class state is fixed at construction. The results array is stored after it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Keeps a failed call from returning a stale or absent DataSet silently.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataSet instance, or Nothing if element zero is Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmListagemCaixaDetalhadoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results for this operation, read only through element zero as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only this assembly can pair a results array with its error state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws InvalidOperationException for a cancelled call and TargetInvocationException
            ' for a failed one.
            Me.RaiseExceptionIfNecessary
            ' The DataSet is returned as is, so its tables, relations and rows come back
            ' unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmListagemCaixaDetalhadoEstacaoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Object array with a DataSet expected at the first position.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A Nothing exception with cancelled False means Result will attempt the cast.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs before indexing, so errors are reported even when results was left empty.
            Me.RaiseExceptionIfNecessary
            ' Casts element zero to DataSet. For example, {ds} returns ds.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class corrigir_pagamento_vendaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataTable result of this operation at index zero.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' All four arguments are stored without checks or transformation.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Throws instead of returning when the operation did not complete normally.
            Me.RaiseExceptionIfNecessary
            ' Element zero must be a DataTable or Nothing, or this line throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CB_SelectGerarCreditoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array whose first element should be a DataSet rather than a single table.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Values flow to the base class and the private field exactly as given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The base-class check gates access to the DataSet on every read.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing if element zero is Nothing. Callers reading Tables should test for
            ' that first.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CB_RegistrarLordaNorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Object array carrying the DataTable result in its first element.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The results array may be Nothing when an exception is given, because Result throws before
    ''' indexing it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' On failure this throws, and the error stays available without an exception through
            ' the Error property.
            Me.RaiseExceptionIfNecessary
            ' A DataTable at index zero is returned, and extra elements are ignored.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CB_ApagarLordaNorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' First element holds the DataTable. The field is private and set only in the constructor.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can call this constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Cancellation or an exception stops Result here, before results is touched.
            Me.RaiseExceptionIfNecessary
            ' For example, {dt} returns dt, and {} raises IndexOutOfRangeException.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CB_SelectAdministrarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array whose element zero is read as a DataTable by Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState is kept by the base class and returned unchanged through UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Every access rechecks, so Result cannot succeed for a failed call.
            Me.RaiseExceptionIfNecessary
            ' A value of another type in element zero fails the run-time cast.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CB_RegistrarNovaMensagemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataTable returned for this operation at index zero.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Constructor arguments follow the same order as in every other class here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Throws first, so the DataTable is read only from a completed, uncancelled call.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataTable from element zero, or Nothing when the slot is empty.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CB_QtdSMSEnviadoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Results array whose first element is expected to be a DataTable.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The error and cancel state given here decide whether Result throws.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' The thrown TargetInvocationException carries the original error as its
            ' InnerException.
            Me.RaiseExceptionIfNecessary
            ' The same DataTable instance is returned on each read.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CB_MudarStatusVencidoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a Boolean, boxed in element zero, instead of a table.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the array as given. The Boolean is unboxed only when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws on failure, so a False result always comes from a call that completed.
            Me.RaiseExceptionIfNecessary
            ' CType on a Nothing element returns False, so False cannot distinguish an absent
            ' value from a real False. A boxed True returns True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CB_ConsultaGerencialCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array whose element zero carries the DataTable for this operation.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly creates these arguments, passing the base-class state through.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' A cancelled call throws InvalidOperationException here, with no result returned.
            Me.RaiseExceptionIfNecessary
            ' The DataTable cast fails with InvalidCastException for any other type in element
            ' zero.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CB_QtdSMSEnviadoMesCorrenteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' First element holds the DataTable result. Later elements are unused.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No validation happens here. An empty array is accepted and fails later in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Throws when an exception was passed at construction.
            Me.RaiseExceptionIfNecessary
            ' For example, {dt} returns dt, and {Nothing} returns Nothing.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CB_ReativarCashbackCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Object array whose first element should be a DataTable.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class receives the error, cancel flag and user state before results is stored.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Stops Result from exposing data when the call failed.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataTable reference without copying it.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CDESC_GerarCupomCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataTable result at index zero of the raw array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor taking the results together with the completion state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' The base class throws if Cancelled is True or Error is set.
            Me.RaiseExceptionIfNecessary
            ' A non-DataTable element zero raises InvalidCastException, and Nothing yields
            ' Nothing.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CDESC_RegistrarLordaNorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array whose first element carries this operation's DataTable.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Constructor arguments are stored exactly as received.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Rechecked on each read of Result.
            Me.RaiseExceptionIfNecessary
            ' Reading an empty or Nothing array here throws an index or null-reference error.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CDESC_CupomEmUsoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The DataTable for this operation is expected at index zero.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception argument, when non-null, makes Result throw on every read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Throws before the cast, so handlers never receive a table from a failed call.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataTable, or Nothing when element zero is Nothing.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CDESC_CriarCupomCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw array holding the DataTable at its first position.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code inside this assembly can create the arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' The cancellation check takes priority over the supplied results.
            Me.RaiseExceptionIfNecessary
            ' For example, {dt} returns dt, and a DataSet in that slot throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CDESC_ConsultaGerencialCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Object array whose first element holds the DataTable result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base-class state is set first, then the results array is stored.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Throws when the operation reported an error or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' A DataTable with zero rows is returned as is. It is not turned into Nothing.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmClientesCadastro_FiltrarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the array whose element zero is the DataTable result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array reference is shared with the caller and stored unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Every read checks failure and cancellation before returning data.
            Me.RaiseExceptionIfNecessary
            ' The run-time cast fails for a wrong type, and Nothing passes through.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class buscar_compras_clienteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' First element of this array is returned as a DataTable.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState lets the handler tie this completion back to its request.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Throws when the call failed, with the original error wrapped inside.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataTable from index zero. An empty array raises
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmClientes_SalvarCadastroCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array whose element zero holds the DataTable result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction only stores the values. All checks happen in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' A cancelled call throws here regardless of what results holds.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataTable instance, or Nothing.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmClientesPerfil_FiltrarCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataTable result at the first index.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend access limits creation to this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Throws on error or cancellation before indexing the array.
            Me.RaiseExceptionIfNecessary
            ' Element zero must be a DataTable or Nothing, or InvalidCastException follows.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmClientes_VerificarCelularCadastradoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a boxed Boolean at index zero.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The Boolean stays boxed inside the array until Result unboxes it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A False result is returned only after this check passes, never for a failed call.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element converts to False, so a missing value reads the same as a real
            ' False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class frmClientesCrediario_SalvarCadastroCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array whose first element carries the DataTable for this operation.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores results after handing the completion state to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            ' Throws when Cancelled is True or Error is set, before any access to results.
            Me.RaiseExceptionIfNecessary
            ' For example, {dt} returns dt, and results = Nothing raises NullReferenceException.
            Return CType(Me.results(0),System.Data.DataTable)
        End Get
    End Property
End Class

' Declares the data contracts that DataContractSerializer maps to XML elements in the InvoiCy
' namespace. InvoiCy nests a Cabecalho of three strings, an Informacoes holding one Texto string,
' and a Dados list whose DadosItem entries each carry Documento and Parametros strings;
' Invoicyretorno holds only a Mensagem list. Each class keeps an ExtensionData slot, so unknown
' elements read from XML are kept and written back. Each data property's setter raises
' PropertyChanged through the class's own RaisePropertyChanged when it is given a different
' reference. Contract names come from the attributes rather than the VB class names, but member
' element names come from the property names, so renaming a property changes the XML.
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace webHomologacao

''' <summary>
''' Element order inside InvoiCy is Cabecalho, Informacoes, then Dados. Members with no Order are
''' written first, in alphabetical order, and Dados has Order 2, so moving or renumbering these
''' changes the sequence a reader expects.
''' </summary>
<System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
 DataContractAttribute(Name:="InvoiCy", [Namespace]:="InvoiCy")>
Public Class InvoiCy
    Inherits Object
    Implements IExtensibleDataObject, INotifyPropertyChanged

    ''' <summary>
    ''' Raised only by the three data-member setters; assigning ExtensionData never raises it.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' NonSerialized only excludes the field from [Serializable]-style serialization.
    ''' DataContractSerializer reads and writes this data through the ExtensionData property, so
    ''' unknown elements in incoming XML survive a round trip.
    ''' </summary>
    <System.NonSerializedAttribute()>
    Private extensionDataField As ExtensionDataObject

    Private CabecalhoField As InvoiCyRecepcaoCabecalho

    Private InformacoesField As InvoiCyRecepcaoInformacoes

    ''' <summary>
    ''' Typed as the nested InvoiCy.DadosType collection and Nothing until a list is assigned, which
    ''' serialization rejects because the member is required.
    ''' </summary>
    Private DadosField As InvoiCy.DadosType

    ''' <summary>
    ''' Gets or sets a data structure that stores the extended data.
    ''' </summary>
    Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(value As ExtensionDataObject)
            ' Stored without a reference check or event, unlike the data members.
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' IsRequired True with EmitDefaultValue False means serialization throws while this property
    ''' is Nothing, and deserialization throws when the element is absent. Cabecalho, Informacoes
    ''' and Dados must therefore all be set before writing.
    ''' </summary>
    <DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False)> _
    Public Property Cabecalho() As InvoiCyRecepcaoCabecalho
        Get
            Return Me.CabecalhoField
        End Get
        Set(value As InvoiCyRecepcaoCabecalho)
            ' The check compares references, not contents. Assigning the same instance again does
            ' nothing, while any other instance replaces the field and raises PropertyChanged,
            ' even if it holds equal data.
            If (Object.ReferenceEquals(Me.CabecalhoField, value) <> True) Then
                Me.CabecalhoField = value
                Me.RaisePropertyChanged("Cabecalho")
            End If
        End Set
    End Property

    <DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False)> _
    Public Property Informacoes() As InvoiCyRecepcaoInformacoes
        Get
            Return Me.InformacoesField
        End Get
        Set(value As InvoiCyRecepcaoInformacoes)
            If (Object.ReferenceEquals(Me.InformacoesField, value) <> True) Then
                Me.InformacoesField = value
                Me.RaisePropertyChanged("Informacoes")
            End If
        End Set
    End Property

    <DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False, Order:=2)> _
    Public Property Dados() As InvoiCy.DadosType
        Get
            Return Me.DadosField
        End Get
        Set(value As InvoiCy.DadosType)
            If (Object.ReferenceEquals(Me.DadosField, value) <> True) Then
                Me.DadosField = value
                Me.RaisePropertyChanged("Dados")
            End If
        End Set
    End Property

    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached. Callers pass the property name as a
    ''' literal, so a renamed property needs its string updated to keep listeners matching.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' A List subclass serialized as a collection: each InvoiCyRecepcaoDadosItem becomes a
    ''' DadosItem element inside Dados, in list order. An empty list still writes an empty Dados
    ''' element, because only Nothing counts as the default. Add, Remove and indexer changes come
    ''' from List and raise no PropertyChanged on InvoiCy.
    ''' </summary>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     CollectionDataContractAttribute(Name:="InvoiCy.DadosType", [Namespace]:="InvoiCy", ItemName:="DadosItem")>
    Public Class DadosType
        Inherits List(Of InvoiCyRecepcaoDadosItem)

    End Class
End Class

''' <summary>
''' The header is written as EmpPK first (no Order), then EmpCK (Order 1) and EmpCO (Order 2). All
''' three are required, so a Nothing value in any of them makes serialization throw.
''' </summary>
<System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
 DataContractAttribute(Name:="InvoiCyRecepcao.Cabecalho", [Namespace]:="InvoiCy")>
Public Class InvoiCyRecepcaoCabecalho
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    Private EmpPKField As String

    Private EmpCKField As String

    Private EmpCOField As String

    ''' <summary>
    ''' Gets or sets a data structure that stores the extended data.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False)>
    Public Property EmpPK() As String
        Get
            Return Me.EmpPKField
        End Get
        Set(value As String)
            ' Strings are compared by reference, so a new string with the same text still counts
            ' as a change and raises PropertyChanged; only reassigning the very same instance is
            ' skipped.
            If (Object.ReferenceEquals(Me.EmpPKField, value) <> True) Then
                Me.EmpPKField = value
                Me.RaisePropertyChanged("EmpPK")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False, Order:=1)>
    Public Property EmpCK() As String
        Get
            Return Me.EmpCKField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.EmpCKField, value) <> True) Then
                Me.EmpCKField = value
                Me.RaisePropertyChanged("EmpCK")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False, Order:=2)>
    Public Property EmpCO() As String
        Get
            Return Me.EmpCOField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.EmpCOField, value) <> True) Then
                Me.EmpCOField = value
                Me.RaisePropertyChanged("EmpCO")
            End If
        End Set
    End Property

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The contract element InvoiCyRecepcao.Informacoes wraps a single required Texto string. An empty
''' string is not the default value and is written as an empty element, while Nothing makes
''' serialization throw.
''' </summary>
<System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
 System.Runtime.Serialization.DataContractAttribute(Name:="InvoiCyRecepcao.Informacoes", [Namespace]:="InvoiCy")>
Public Class InvoiCyRecepcaoInformacoes
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    Private TextoField As String

    ''' <summary>
    ''' Gets or sets a data structure that stores the extended data.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False)>
    Public Property Texto() As String
        Get
            Return Me.TextoField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.TextoField, value) <> True) Then
                Me.TextoField = value
                Me.RaisePropertyChanged("Texto")
            End If
        End Set
    End Property

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Documento and Parametros have no Order, so they are written alphabetically, Documento first.
''' Both are required and must be non-Nothing strings when serializing.
''' </summary>
<System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
 System.Runtime.Serialization.DataContractAttribute(Name:="InvoiCyRecepcao.DadosItem", [Namespace]:="InvoiCy")>
Public Class InvoiCyRecepcaoDadosItem
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    Private DocumentoField As String

    Private ParametrosField As String

    ''' <summary>
    ''' Gets or sets a data structure that stores the extended data.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False)>
    Public Property Documento() As String
        Get
            Return Me.DocumentoField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.DocumentoField, value) <> True) Then
                Me.DocumentoField = value
                Me.RaisePropertyChanged("Documento")
            End If
        End Set
    End Property

    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False)>
    Public Property Parametros() As String
        Get
            Return Me.ParametrosField
        End Get
        Set(value As String)
            If (Object.ReferenceEquals(Me.ParametrosField, value) <> True) Then
                Me.ParametrosField = value
                Me.RaisePropertyChanged("Parametros")
            End If
        End Set
    End Property

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A second root contract, element Invoicyretorno in the InvoiCy namespace, whose only data member
''' is the Mensagem list. Unknown sibling elements land in ExtensionData instead of failing the
''' read.
''' </summary>
<System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
 System.Runtime.Serialization.DataContractAttribute(Name:="Invoicyretorno", [Namespace]:="InvoiCy")>
Public Class Invoicyretorno
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.NonSerializedAttribute()>
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

    Private MensagemField As Invoicyretorno.MensagemType

    ''' <summary>
    ''' Gets or sets a data structure that stores the extended data.
    ''' </summary>
    Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
        Get
            Return Me.extensionDataField
        End Get
        Set(value As System.Runtime.Serialization.ExtensionDataObject)
            Me.extensionDataField = value
        End Set
    End Property

    ''' <summary>
    ''' Required on read as well: XML lacking a Mensagem element throws during deserialization,
    ''' while an empty Mensagem element yields an empty list.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False)>
    Public Property Mensagem() As Invoicyretorno.MensagemType
        Get
            Return Me.MensagemField
        End Get
        Set(value As Invoicyretorno.MensagemType)
            If (Object.ReferenceEquals(Me.MensagemField, value) <> True) Then
                Me.MensagemField = value
                Me.RaisePropertyChanged("Mensagem")
            End If
        End Set
    End Property

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Each entry is read and written as a MensagemItem element inside Mensagem, in list order.
    ''' </summary>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="Invoicyretorno.MensagemType", [Namespace]:="InvoiCy", ItemName:="MensagemItem")>
    Public Class MensagemType
        Inherits System.Collections.Generic.List(Of InvoiCyRetornoMensagemItem)

    End Class

End Class
End Namespace

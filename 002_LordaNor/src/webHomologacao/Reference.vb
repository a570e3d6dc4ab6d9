Namespace webHomologacao
    
    ''' <summary>
    ''' The dotted Name and the Namespace are what the XML must carry, so renaming this VB class
    ''' leaves the wire format alone, while editing either string stops existing XML from matching.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="InvoiCyRetorno.MensagemItem", [Namespace]:="InvoiCy")>  _
    Public Class InvoiCyRetornoMensagemItem
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized only affects the Serializable-attribute path. DataContractSerializer
        ''' reaches this data through the ExtensionData property instead.
        ''' </summary>
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' As an Integer this starts at 0, and because Codigo keeps the default EmitDefaultValue, a
        ''' 0 is still written to the XML rather than omitted.
        ''' </summary>
        Private CodigoField As Integer
        
        Private DescricaoField As String
        
        ''' <summary>
        ''' This stays Nothing until a caller assigns a list or deserialization fills it.
        ''' Serializing while it is still Nothing throws, because the member is required and default
        ''' values are not emitted.
        ''' </summary>
        Private DocumentosField As DocumentosType
        
        '''<summary>
        '''Obtém ou define os dados de extensão.
        '''</summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' The serializer fills this with child elements the contract does not define and
                ' writes them back on the next serialization. Replacing or clearing it drops those
                ' elements from the output.
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' On read, XML without this element makes deserialization throw. None of the three members
        ''' sets an Order, so they are written alphabetically: Codigo, Descricao, Documentos.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Codigo() As Integer
            Get
                Return Me.CodigoField
            End Get
            Set
                ' This uses value comparison. Assigning 5 and then 5 again raises PropertyChanged
                ' once, and assigning 0 to a new instance raises nothing because 0 is already
                ' stored.
                If (Me.CodigoField.Equals(value) <> true) Then
                    Me.CodigoField = value
                    Me.RaisePropertyChanged("Codigo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With IsRequired true and EmitDefaultValue false, a Nothing Descricao is not skipped on
        ''' write. It makes serialization throw a SerializationException.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false)>  _
        Public Property Descricao() As String
            Get
                Return Me.DescricaoField
            End Get
            Set
                ' The check is reference identity, not text equality. A different String instance
                ' with the same characters still counts as a change and raises the event, while
                ' assigning Nothing over Nothing does not.
                If (Object.ReferenceEquals(Me.DescricaoField, value) <> true) Then
                    Me.DescricaoField = value
                    Me.RaisePropertyChanged("Descricao")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false)>  _
        Public Property Documentos() As DocumentosType
            Get
                Return Me.DocumentosField
            End Get
            Set
                ' Only a new list reference counts as a change. Adding or removing entries in the
                ' list already stored raises nothing, since List itself sends no change
                ' notification.
                If (Object.ReferenceEquals(Me.DocumentosField, value) <> true) Then
                    Me.DocumentosField = value
                    Me.RaisePropertyChanged("Documentos")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden PropertyChangedEvent field, which RaisePropertyChanged
        ''' reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The setters call this only after detecting a change. Copying the delegate into a local
        ''' before the Nothing check means a handler removed on another thread between the check and
        ''' the call cannot leave a Nothing delegate to invoke.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        
        ''' <summary>
        ''' Each entry is written as a DocumentosItem element directly inside the Documentos
        ''' element, in list order. Inheriting List gives callers the usual Add, Remove and indexing
        ''' with no extra rules.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        <System.Serializable()>  _
        <System.Diagnostics.DebuggerStepThrough()>  _
        <System.Runtime.Serialization.CollectionDataContractAttribute(Name:="InvoiCyRetorno.MensagemItem.DocumentosType", [Namespace]:="InvoiCy", ItemName:="DocumentosItem")>  _
        Public Class DocumentosType
            Inherits System.Collections.Generic.List(Of DocumentosItem)
        End Class
        
        ''' <summary>
        ''' This is the entry type of DocumentosType. It has its own ExtensionData and its own
        ''' PropertyChanged, so a subscriber to the outer object hears nothing about edits made
        ''' inside an entry.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        <System.Serializable()>  _
        <System.Diagnostics.DebuggerStepThrough()>  _
        <System.Runtime.Serialization.DataContractAttribute(Name:="InvoiCyRetorno.MensagemItem.DocumentosItem", [Namespace]:="InvoiCy")>  _
        Public Class DocumentosItem
            Inherits Object
            Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
            
            ''' <summary>
            ''' This works as in the outer class: it is left out of the Serializable path, and the
            ''' serializer goes through the property below.
            ''' </summary>
            <System.NonSerialized()>  _
            Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
            
            Private DocumentoField As String
            
            '''<summary>
            '''Obtém ou define os dados de extensão.
            '''</summary>
            Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
                Get
                    Return Me.extensionDataField
                End Get
                Set
                    Me.extensionDataField = value
                End Set
            End Property
            
            ''' <summary>
            ''' Every entry in a list being serialized needs a Documento assigned. A single Nothing
            ''' value makes the whole write throw, not just skip that entry.
            ''' </summary>
            <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false)>  _
            Public Property Documento() As String
                Get
                    Return Me.DocumentoField
                End Get
                Set
                    If (Object.ReferenceEquals(Me.DocumentoField, value) <> true) Then
                        Me.DocumentoField = value
                        Me.RaisePropertyChanged("Documento")
                    End If
                End Set
            End Property
            
            Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
            
            ''' <summary>
            ''' This is the same local-copy pattern as the outer class, but it raises events only to
            ''' handlers attached to this particular entry.
            ''' </summary>
            Protected Sub RaisePropertyChanged(ByVal propertyName As String)
                Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
                If (Not (propertyChanged) Is Nothing) Then
                    propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
                End If
            End Sub
        End Class
    End Class
    
End Namespace

Namespace webNFE
    
    ''' <summary>
    ''' This is the root contract of the webNFE group. Serializing an instance writes a root element
    ''' named by this contract in the shared XML namespace, with the three members below as
    ''' children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="InvoiCy", [Namespace]:="InvoiCy")>  _
    Public Class InvoiCy
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private CabecalhoField As InvoiCyRecepcaoCabecalho
        
        Private InformacoesField As InvoiCyRecepcaoInformacoes
        
        ''' <summary>
        ''' The list entries are InvoiCyRecepcaoDadosItem objects declared at namespace level,
        ''' unlike the nested entry type used in webHomologacao.
        ''' </summary>
        Private DadosField As DadosType
        
        '''<summary>
        '''Obtém ou define os dados de extensão.
        '''</summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cabecalho and Informacoes set no Order, so they come first in alphabetical order. Dados,
        ''' with Order 2, follows, giving the element sequence Cabecalho, Informacoes, Dados.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false)>  _
        Public Property Cabecalho() As InvoiCyRecepcaoCabecalho
            Get
                Return Me.CabecalhoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CabecalhoField, value) <> true) Then
                    Me.CabecalhoField = value
                    Me.RaisePropertyChanged("Cabecalho")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing Informacoes throws on write. Informacoes placed after Dados in incoming XML is
        ''' out of sequence, and the required-member check then fails on read.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false)>  _
        Public Property Informacoes() As InvoiCyRecepcaoInformacoes
            Get
                Return Me.InformacoesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.InformacoesField, value) <> true) Then
                    Me.InformacoesField = value
                    Me.RaisePropertyChanged("Informacoes")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 only ranks Dados after the members that set no Order. No member uses Order 1,
        ''' and that gap changes nothing about the sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=2)>  _
        Public Property Dados() As DadosType
            Get
                Return Me.DadosField
            End Get
            Set
                ' Swapping in a new list raises Dados, but filling or emptying the current list
                ' does not. Code that needs notice of new entries must assign a fresh list.
                If (Object.ReferenceEquals(Me.DadosField, value) <> true) Then
                    Me.DadosField = value
                    Me.RaisePropertyChanged("Dados")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        
        ''' <summary>
        ''' Each entry is written as a DadosItem element inside Dados. An empty list is still
        ''' written as an empty element, because only a Nothing list counts as the default value.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
        <System.Serializable()>  _
        <System.Diagnostics.DebuggerStepThrough()>  _
        <System.Runtime.Serialization.CollectionDataContractAttribute(Name:="InvoiCy.DadosType", [Namespace]:="InvoiCy", ItemName:="DadosItem")>  _
        Public Class DadosType
            Inherits System.Collections.Generic.List(Of InvoiCyRecepcaoDadosItem)
        End Class
    End Class
    
    ''' <summary>
    ''' This is the header contract. All three strings are required on read, and each must be
    ''' non-Nothing before the root is serialized, or the write throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="InvoiCyRecepcao.Cabecalho", [Namespace]:="InvoiCy")>  _
    Public Class InvoiCyRecepcaoCabecalho
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' These three fields back EmpPK, EmpCK and EmpCO. Each starts as Nothing, so a newly
        ''' created header cannot be serialized until all three are set.
        ''' </summary>
        Private EmpPKField As String
        
        Private EmpCKField As String
        
        Private EmpCOField As String
        
        '''<summary>
        '''Obtém ou define os dados de extensão.
        '''</summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' EmpPK sets no Order and is written first, then EmpCK (Order 1) and EmpCO (Order 2), so
        ''' the sequence is EmpPK, EmpCK, EmpCO. XML in another order leaves elements unmatched, and
        ''' the required check then throws.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false)>  _
        Public Property EmpPK() As String
            Get
                Return Me.EmpPKField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmpPKField, value) <> true) Then
                    Me.EmpPKField = value
                    Me.RaisePropertyChanged("EmpPK")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=1)>  _
        Public Property EmpCK() As String
            Get
                Return Me.EmpCKField
            End Get
            Set
                ' Assigning an equal string that is a different instance still raises EmpCK,
                ' because the comparison is by reference.
                If (Object.ReferenceEquals(Me.EmpCKField, value) <> true) Then
                    Me.EmpCKField = value
                    Me.RaisePropertyChanged("EmpCK")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=2)>  _
        Public Property EmpCO() As String
            Get
                Return Me.EmpCOField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmpCOField, value) <> true) Then
                    Me.EmpCOField = value
                    Me.RaisePropertyChanged("EmpCO")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The header's handlers are separate from the root's, so changing a header field does not
        ''' raise the root's Cabecalho notification.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' This block wraps one required text. The root also requires the block itself, so both the
    ''' object and its Texto must be set before serializing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="InvoiCyRecepcao.Informacoes", [Namespace]:="InvoiCy")>  _
    Public Class InvoiCyRecepcaoInformacoes
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private TextoField As String
        
        '''<summary>
        '''Obtém ou define os dados de extensão.
        '''</summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Texto is the only data member, so the element holds just this child plus any unknown
        ''' elements kept in ExtensionData. A Nothing Texto throws on write.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false)>  _
        Public Property Texto() As String
            Get
                Return Me.TextoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TextoField, value) <> true) Then
                    Me.TextoField = value
                    Me.RaisePropertyChanged("Texto")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the entry type for the root's Dados list. Its PropertyChanged reports only this
    ''' entry's own fields, not list membership or the root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Serializable()>  _
    <System.Diagnostics.DebuggerStepThrough()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="InvoiCyRecepcao.DadosItem", [Namespace]:="InvoiCy")>  _
    Public Class InvoiCyRecepcaoDadosItem
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private DocumentoField As String
        
        Private ParametrosField As String
        
        '''<summary>
        '''Obtém ou define os dados de extensão.
        '''</summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Documento and Parametros both set no Order, so they are sorted alphabetically and
        ''' Documento must come first in incoming XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false)>  _
        Public Property Documento() As String
            Get
                Return Me.DocumentoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DocumentoField, value) <> true) Then
                    Me.DocumentoField = value
                    Me.RaisePropertyChanged("Documento")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Parametros is one plain string to the serializer. Any structure inside it is neither
        ''' checked nor parsed here; only Nothing is refused, by throwing on write.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false)>  _
        Public Property Parametros() As String
            Get
                Return Me.ParametrosField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ParametrosField, value) <> true) Then
                    Me.ParametrosField = value
                    Me.RaisePropertyChanged("Parametros")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The setters call this after a reference change. With no handler attached, the local copy
        ''' is Nothing and the call is skipped.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace

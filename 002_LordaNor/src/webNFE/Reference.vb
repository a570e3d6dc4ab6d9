' Defines the data contracts for a reply message: Invoicyretorno holds a Mensagem list of message
' items, each item carries a numeric Codigo, a Descricao text and a Documentos list, and each
' entry of that list holds one Documento string. Each class keeps unknown XML elements in
' ExtensionData, so they survive a read-then-write round trip, and raises PropertyChanged from its
' setters only when the stored value actually changes. Reference-typed properties compare by
' identity, so a distinct but equal string or list still counts as a change.
Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization

Namespace webNFE
    
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Invoicyretorno", [Namespace]:="InvoiCy")>  _
    Partial Public Class Invoicyretorno
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Filled by the DataContractSerializer with elements that match no member, so they can be
        ''' written back out. NonSerialized keeps it out of binary [Serializable] serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Backing field for Mensagem; stays Nothing until set or deserialized.
        ''' </summary>
        Private MensagemField As MensagemType
        
        ''' <summary>
        ''' Hidden from property grids and designers; it is used only by the serializer.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes deserialization fail when the element is absent; with EmitDefaultValue
        ''' false, serializing while the list is Nothing also fails rather than omitting it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false)>  _
        Public Property Mensagem() As MensagemType
            Get
                Return Me.MensagemField
            End Get
            Set
                ' Compares by reference: assigning the same list instance raises nothing, while a
                ' new list with identical items raises a change.
                If (Object.ReferenceEquals(Me.MensagemField, value) <> true) Then
                    Me.MensagemField = value
                    Me.RaisePropertyChanged("Mensagem")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event's backing delegate is copied to a local first, so a handler removed
            ' between the check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        
        <System.Serializable(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
         System.Diagnostics.DebuggerStepThroughAttribute(),  _
         System.Runtime.Serialization.CollectionDataContractAttribute(Name:="Invoicyretorno.MensagemType", [Namespace]:="InvoiCy", ItemName:="MensagemItem")>  _
        Partial Public Class MensagemType
            Inherits System.Collections.Generic.List(Of InvoiCyRetornoMensagemItem)
        End Class
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InvoiCyRetorno.MensagemItem", [Namespace]:="InvoiCy")>  _
    Partial Public Class InvoiCyRetornoMensagemItem
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to 0 until set or deserialized.
        ''' </summary>
        Private CodigoField As Global.System.Int32
        
        Private DescricaoField As String
        
        Private DocumentosField As DocumentosType
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Codigo() As Global.System.Int32
            Get
                ' Codigo keeps the default EmitDefaultValue, so a value of 0 is still written to
                ' the XML.
                Return Me.CodigoField
            End Get
            Set
                ' Value comparison: setting 5 when the field already holds 5 raises no event.
                If (Me.CodigoField.Equals(value) <> true) Then
                    Me.CodigoField = value
                    Me.RaisePropertyChanged("Codigo")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false)>  _
        Public Property Descricao() As String
            Get
                Return Me.DescricaoField
            End Get
            Set
                ' Identity comparison: a different string instance with the same text still stores
                ' and raises Descricao.
                If (Object.ReferenceEquals(Me.DescricaoField, value) <> true) Then
                    Me.DescricaoField = value
                    Me.RaisePropertyChanged("Descricao")
                End If
            End Set
        End Property
        
        '''<remarks/>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false)>  _
        Public Property Documentos() As DocumentosType
            Get
                Return Me.DocumentosField
            End Get
            Set
                ' A new DocumentosType instance always raises, even when it holds the same items
                ' as the current one.
                If (Object.ReferenceEquals(Me.DocumentosField, value) <> true) Then
                    Me.DocumentosField = value
                    Me.RaisePropertyChanged("Documentos")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy pattern as in Invoicyretorno, applied to this item's own event.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
        
        <System.Serializable(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
         System.Diagnostics.DebuggerStepThroughAttribute(),  _
         System.Runtime.Serialization.CollectionDataContractAttribute(Name:="InvoiCyRetorno.MensagemItem.DocumentosType", [Namespace]:="InvoiCy", ItemName:="DocumentosItem")>  _
        Partial Public Class DocumentosType
            Inherits System.Collections.Generic.List(Of DocumentosItem)
        End Class
        
        '''<remarks/>
        <System.Serializable(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
         System.Diagnostics.DebuggerStepThroughAttribute(),  _
         System.Runtime.Serialization.DataContractAttribute(Name:="InvoiCyRetorno.MensagemItem.DocumentosItem", [Namespace]:="InvoiCy")>  _
        Partial Public Class DocumentosItem
            Inherits Object
            Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
            
            ''' <summary>
            ''' Keeps unknown elements found inside one document entry for the round trip.
            ''' </summary>
            <System.NonSerializedAttribute()>  _
            Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
            
            ''' <summary>
            ''' The single text payload of each document entry; required on deserialization.
            ''' </summary>
            Private DocumentoField As String
            
            <Global.System.ComponentModel.BrowsableAttribute(false)>  _
            Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
                Get
                    Return Me.extensionDataField
                End Get
                Set
                    Me.extensionDataField = value
                End Set
            End Property
            
            '''<remarks/>
            <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false)>  _
            Public Property Documento() As String
                Get
                    Return Me.DocumentoField
                End Get
                Set
                    ' Identity comparison, so re-assigning equal text from another string instance
                    ' raises Documento again.
                    If (Object.ReferenceEquals(Me.DocumentoField, value) <> true) Then
                        Me.DocumentoField = value
                        Me.RaisePropertyChanged("Documento")
                    End If
                End Set
            End Property
            
            Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
            
            Protected Sub RaisePropertyChanged(ByVal propertyName As String)
                ' Snapshot of this entry's handlers; each nested class has its own independent
                ' event.
                Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
                If (Not (propertyChanged) Is Nothing) Then
                    propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
                End If
            End Sub
        End Class
    End Class
End Namespace

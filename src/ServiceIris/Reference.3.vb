' Defines data contract classes that are serialized with System.Runtime.Serialization: small
' identifier-and-name records (Ruis, Activite, Specialite), a Systeme with address strings and a
' nested Installation, a Utilisateur with a domain value, and two error contracts, each with an
' empty derived contract. Each class that declares members follows one pattern: a private backing
' field marked OptionalField, a DataMember property per field whose setter stores the value and
' raises PropertyChanged only when it counts as different, and an ExtensionData slot that keeps
' unknown XML elements so a read-then-write round trip does not drop them. The classes share no
' state, and nothing needs calls in a fixed order. The serializer fills objects through the
' property setters, and callers read the properties or bind to them.
Imports System.Runtime.Serialization

Namespace ServiceIris
    
    ''' <summary>
    ''' Name and Namespace set the XML element name and namespace used on the wire, and they must
    ''' match what the other side expects. Renaming the VB class does not change the wire name, but
    ''' editing these strings does. DebuggerStepThrough makes the debugger step over these
    ''' accessors. Serializable also allows formatter-based serialization of the fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Ruis", [Namespace]:="http://booking.example/services/iris/Ruis"),  _
     System.SerializableAttribute()>  _
    Public Class Ruis
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements the serializer read but this contract does not declare, so they are
        ''' written back out unchanged. NonSerialized keeps it out of formatter-based serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter read a stream that lacks this field and leave it at 0. An
        ''' absent Identifiant element likewise leaves 0, so a missing value cannot be told apart
        ''' from a sent 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentifiantField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomField As String
        
        ''' <summary>
        ''' Browsable(false) hides this from designer property grids. The serializer reaches it
        ''' through IExtensibleDataObject, not as a data member, and its setter neither compares
        ''' values nor raises PropertyChanged.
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
        ''' No Order is given, so members are emitted alphabetically by the default data contract
        ''' rule: Identifiant before Nom.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Identifiant() As Integer
            Get
                Return Me.IdentifiantField
            End Get
            Set
                ' Integers compare by value. Setting 5 when the field already holds 5 does
                ' nothing; setting 6 stores it and raises one PropertyChanged named Identifiant.
                If (Me.IdentifiantField.Equals(value) <> true) Then
                    Me.IdentifiantField = value
                    ' The name is a literal string, so it must be edited by hand if the property
                    ' is renamed, or bound listeners stop seeing updates.
                    Me.RaisePropertyChanged("Identifiant")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Nom() As String
            Get
                Return Me.NomField
            End Get
            Set
                ' Strings compare by reference, not by contents. A different String instance with
                ' the same text is still stored and raises PropertyChanged. Assigning the same
                ' instance again, or Nothing while the field is already Nothing, is skipped.
                If (Object.ReferenceEquals(Me.NomField, value) <> true) Then
                    Me.NomField = value
                    Me.RaisePropertyChanged("Nom")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' During deserialization the serializer goes through the DataMember setters, but a freshly
        ''' created object has no handler attached yet, so listeners only hear later changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived contracts can raise the event as well. RaiseEvent does nothing when
        ''' no handler is attached, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' KnownType lets the serializer accept an IrisException wherever an ErreurFonctionnelle is
    ''' declared. Without it, a derived instance on the wire would fail to deserialize. This
    ''' contract shares its namespace with ErreurSysteme.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ErreurFonctionnelle", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.Commun.Exceptions"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(PrototypeServiceIris.ServiceIris.IrisException)),  _
     System.SerializableAttribute()>  _
    Public Class ErreurFonctionnelle
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to 0 when the element is missing, which looks the same as a code sent as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Code() As Integer
            Get
                Return Me.CodeField
            End Get
            Set
                ' Same value comparison as the other Integer setters: an equal code is ignored and
                ' raises no event.
                If (Me.CodeField.Equals(value) <> true) Then
                    Me.CodeField = value
                    Me.RaisePropertyChanged("Code")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Message() As String
            Get
                Return Me.MessageField
            End Get
            Set
                ' A Message set again to the same String instance is ignored, but an equal yet
                ' separate String still raises Message.
                If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                    Me.MessageField = value
                    Me.RaisePropertyChanged("Message")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds no members. It carries the inherited Code and Message under its own contract name and
    ''' namespace, and the base members are written first in the base contract's namespace. It
    ''' deserializes where ErreurFonctionnelle is expected only because that class lists it with
    ''' KnownType.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
     System.SerializableAttribute()>  _
    Public Class IrisException
        Inherits PrototypeServiceIris.ServiceIris.ErreurFonctionnelle
    End Class
    
    ''' <summary>
    ''' Has the same shape as ErreurFonctionnelle but a distinct contract name, so the serializer
    ''' treats the two as unrelated types. SystemeIrisException is its only registered derived type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ErreurSysteme", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.Commun.Exceptions"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(PrototypeServiceIris.ServiceIris.SystemeIrisException)),  _
     System.SerializableAttribute()>  _
    Public Class ErreurSysteme
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in the other contracts, unknown elements are kept here and written back unchanged.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Code() As Integer
            Get
                Return Me.CodeField
            End Get
            Set
                ' Example: a fault arriving with Code 0 leaves the field at 0 and raises nothing,
                ' because 0 equals the default. Code 500 stores the value and raises Code once.
                If (Me.CodeField.Equals(value) <> true) Then
                    Me.CodeField = value
                    Me.RaisePropertyChanged("Code")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Message() As String
            Get
                Return Me.MessageField
            End Get
            Set
                ' The reference comparison means clearing a Message to Nothing raises the event
                ' only if the field held text before.
                If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                    Me.MessageField = value
                    Me.RaisePropertyChanged("Message")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty subclass of ErreurSysteme, in the same contract namespace as IrisException. It is
    ''' recognized in place of its base only through the KnownType on ErreurSysteme.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
     System.SerializableAttribute()>  _
    Public Class SystemeIrisException
        Inherits PrototypeServiceIris.ServiceIris.ErreurSysteme
    End Class
    
    ''' <summary>
    ''' Describes a Systeme by a string Identifiant, the address strings H323, Ip and Sip, a name,
    ''' and a nested Installation. Unlike in Ruis, Activite and Specialite, its Identifiant is a
    ''' String, so an absent value reads as Nothing rather than 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Systeme", [Namespace]:="http://booking.example/services/iris/Systeme"),  _
     System.SerializableAttribute()>  _
    Public Class Systeme
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private H323Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentifiantField As String
        
        ''' <summary>
        ''' Holds a reference to another contract that is serialized as a nested element. A missing
        ''' element leaves Nothing, so callers must check before reading through it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InstallationField As PrototypeServiceIris.ServiceIris.Installation
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IpField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SipField As String
        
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
        ''' Alphabetical member order puts H323 first on the wire, then Identifiant, Installation,
        ''' Ip, Nom and Sip, the same order as the fields here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property H323() As String
            Get
                Return Me.H323Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.H323Field, value) <> true) Then
                    Me.H323Field = value
                    Me.RaisePropertyChanged("H323")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Identifiant() As String
            Get
                Return Me.IdentifiantField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdentifiantField, value) <> true) Then
                    Me.IdentifiantField = value
                    Me.RaisePropertyChanged("Identifiant")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Installation() As PrototypeServiceIris.ServiceIris.Installation
            Get
                Return Me.InstallationField
            End Get
            Set
                ' Compared by reference. Changing properties inside the existing Installation
                ' raises nothing here; only assigning a different object, or Nothing, does.
                If (Object.ReferenceEquals(Me.InstallationField, value) <> true) Then
                    Me.InstallationField = value
                    Me.RaisePropertyChanged("Installation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ip() As String
            Get
                Return Me.IpField
            End Get
            Set
                ' Ip is kept as plain text, and this setter applies no format check before storing
                ' it.
                If (Object.ReferenceEquals(Me.IpField, value) <> true) Then
                    Me.IpField = value
                    Me.RaisePropertyChanged("Ip")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Nom() As String
            Get
                Return Me.NomField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NomField, value) <> true) Then
                    Me.NomField = value
                    Me.RaisePropertyChanged("Nom")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Sip() As String
            Get
                Return Me.SipField
            End Get
            Set
                ' Sip uses the same reference test, so reassigning an identical instance is a
                ' no-op.
                If (Object.ReferenceEquals(Me.SipField, value) <> true) Then
                    Me.SipField = value
                    Me.RaisePropertyChanged("Sip")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes a user by e-mail, domain, user identifier, surname and first name. Only Domaine is
    ''' typed as another contract type rather than a String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Utilisateur", [Namespace]:="http://booking.example/services/iris/Utilisateur"),  _
     System.SerializableAttribute()>  _
    Public Class Utilisateur
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CourrielField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DomaineField As PrototypeServiceIris.ServiceIris.DomaineActiveDirectory
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentifiantUtilisateurField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrenomField As String
        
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
        ''' Wire order is alphabetical: Courriel, Domaine, IdentifiantUtilisateur, Nom, Prenom.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Courriel() As String
            Get
                Return Me.CourrielField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CourrielField, value) <> true) Then
                    Me.CourrielField = value
                    Me.RaisePropertyChanged("Courriel")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Domaine() As PrototypeServiceIris.ServiceIris.DomaineActiveDirectory
            Get
                Return Me.DomaineField
            End Get
            Set
                ' Unlike the other non-Integer setters, this one compares with Equals. Whether it
                ' raises depends on how DomaineActiveDirectory defines equality, not on reference
                ' identity.
                If (Not (Me.DomaineField.Equals(value)) = true) Then
                    Me.DomaineField = value
                    Me.RaisePropertyChanged("Domaine")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdentifiantUtilisateur() As String
            Get
                Return Me.IdentifiantUtilisateurField
            End Get
            Set
                ' The identifier here is named IdentifiantUtilisateur, so its XML element and
                ' event name differ from the Identifiant used by the other contracts.
                If (Object.ReferenceEquals(Me.IdentifiantUtilisateurField, value) <> true) Then
                    Me.IdentifiantUtilisateurField = value
                    Me.RaisePropertyChanged("IdentifiantUtilisateur")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Nom() As String
            Get
                Return Me.NomField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NomField, value) <> true) Then
                    Me.NomField = value
                    Me.RaisePropertyChanged("Nom")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Prenom() As String
            Get
                Return Me.PrenomField
            End Get
            Set
                ' Reference comparison, as for Nom: an equal but separate String still raises
                ' Prenom.
                If (Object.ReferenceEquals(Me.PrenomField, value) <> true) Then
                    Me.PrenomField = value
                    Me.RaisePropertyChanged("Prenom")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same identifier-plus-name shape as Ruis and Specialite, but its own contract name
    ''' and namespace, so the serializer never substitutes one for another.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Activite", [Namespace]:="http://booking.example/services/iris/Activite"),  _
     System.SerializableAttribute()>  _
    Public Class Activite
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Stays 0 when the Identifiant element is absent, so 0 should not be read as a real
        ''' identifier without knowing what the sender uses.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentifiantField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Identifiant() As Integer
            Get
                Return Me.IdentifiantField
            End Get
            Set
                ' Example: a new Activite starts with Identifiant 0. Setting 0 raises nothing,
                ' setting 12 raises Identifiant once, and setting 12 again raises nothing.
                If (Me.IdentifiantField.Equals(value) <> true) Then
                    Me.IdentifiantField = value
                    Me.RaisePropertyChanged("Identifiant")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Nom() As String
            Get
                Return Me.NomField
            End Get
            Set
                ' Setting Nothing while Nom holds text clears it and raises Nom; setting Nothing
                ' again raises nothing.
                If (Object.ReferenceEquals(Me.NomField, value) <> true) Then
                    Me.NomField = value
                    Me.RaisePropertyChanged("Nom")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Identifier-plus-name contract like Activite, kept distinct on the wire by its own Name and
    ''' Namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Specialite", [Namespace]:="http://booking.example/services/iris/Specialite"),  _
     System.SerializableAttribute()>  _
    Public Class Specialite
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentifiantField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Identifiant() As Integer
            Get
                Return Me.IdentifiantField
            End Get
            Set
                ' Same value test as Activite: only a changed integer is stored and announced.
                If (Me.IdentifiantField.Equals(value) <> true) Then
                    Me.IdentifiantField = value
                    Me.RaisePropertyChanged("Identifiant")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Nom() As String
            Get
                Return Me.NomField
            End Get
            Set
                ' Example: if Nom holds Nothing, assigning any String stores it and raises Nom.
                ' Assigning that same instance again is skipped by the reference check.
                If (Object.ReferenceEquals(Me.NomField, value) <> true) Then
                    Me.NomField = value
                    Me.RaisePropertyChanged("Nom")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Handlers run synchronously on the thread that called the setter, before the setter
        ''' returns, so a slow handler slows each assignment.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace

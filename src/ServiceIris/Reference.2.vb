' Defines seven data-contract classes that carry conference, person, participant-system,
' external-system, tag, precision and region data. DataContractSerializer reads and writes them
' through the DataMember properties, and runtime serialization uses the private fields. Every
' class has the same shape: private backing fields, one property per field whose setter writes the
' field and then raises PropertyChanged only when the value differs, and an ExtensionData slot
' that keeps XML elements the contract does not know. String properties and Installation compare
' by object identity, while the others use Equals, so the two kinds notify under different
' conditions. The classes share no state and need no call order.
Option Strict On
Option Explicit On

Imports System

Namespace ServiceIris
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Conference", [Namespace]:="http://rendator.ca/services/iris/Conference"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Conference
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' DebuggerStepThrough on the class makes the debugger step over these accessors.
        ''' NonSerialized keeps this unknown-element store out of the field-based runtime format, so
        ''' after such a round trip it comes back as Nothing; only the data contract path carries
        ''' it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a runtime-serialized stream that lacks this field still deserialize,
        ''' leaving the field at its default instead of failing; the same holds for every backing
        ''' field marked this way below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentifiantServeurTmsField As PrototypeServiceIris.ServiceIris.ServeurTms
        
        ''' <summary>
        ''' Starts at 0, and a Conference read without this element also keeps 0, so a missing value
        ''' and an explicit 0 cannot be told apart.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentifiantTmsField As Integer
        
        ''' <summary>
        ''' Browsable(False) hides the slot from property grids. While reading,
        ''' DataContractSerializer fills it with elements that match no DataMember and writes them
        ''' back when this object is serialized again, so replacing or clearing it drops those
        ''' elements.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' No PropertyChanged is raised here, so bound listeners never learn that the
                ' unknown-element store changed.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Name or Order given, the element takes the property name, and the serializer
        ''' places it alphabetically among the other members, so renaming the property changes both
        ''' its wire name and its position.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdentifiantServeurTms() As PrototypeServiceIris.ServiceIris.ServeurTms
            Get
                Return Me.IdentifiantServeurTmsField
            End Get
            Set
                ' Equals is called on the stored field with the incoming value, so assigning a
                ' value equal to the current one leaves the field untouched and fires nothing.
                If Not Me.IdentifiantServeurTmsField.Equals(value) Then
                    Me.IdentifiantServeurTmsField = value
                    ' Raised after the field is written, so a handler that reads
                    ' IdentifiantServeurTms sees the new value; the string must match the property
                    ' name exactly for bindings to refresh.
                    Me.RaisePropertyChanged("IdentifiantServeurTms")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdentifiantTms() As Integer
            Get
                Return Me.IdentifiantTmsField
            End Get
            Set
                ' Example: a new object holds 0; setting 0 raises nothing, setting 42 stores 42
                ' and raises one event, and setting 42 again raises nothing.
                If Not Me.IdentifiantTmsField.Equals(value) Then
                    Me.IdentifiantTmsField = value
                    Me.RaisePropertyChanged("IdentifiantTms")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attach per instance; with none attached, RaiseEvent does nothing, so setters on
        ''' unbound objects only write the field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter of this class funnels through here. Handlers run synchronously before the
        ''' setter returns, so an exception thrown by a handler surfaces from the property
        ''' assignment after the field has already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Personne", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Modele.Personne"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Personne
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Personne's contract namespace follows a different pattern from Conference's. A reader
        ''' matches elements by both Name and Namespace, so changing either attribute string stops
        ''' incoming Personne data from being recognized.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Nothing until set; a Personne read without a Courriel element keeps Nothing rather than
        ''' an empty string.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CourrielField As String
        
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
        ''' All three Personne members are strings and are written in alphabetical order: Courriel,
        ''' Nom, Prenom.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Courriel() As String
            Get
                Return Me.CourrielField
            End Get
            Set
                ' Compares references, not text. If CourrielField holds a string built at runtime,
                ' assigning another separately built string with the same characters still counts
                ' as a change and raises the event, while assigning the same instance, or Nothing
                ' over Nothing, does nothing.
                If (Object.ReferenceEquals(Me.CourrielField, value) <> true) Then
                    Me.CourrielField = value
                    Me.RaisePropertyChanged("Courriel")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Nom() As String
            Get
                Return Me.NomField
            End Get
            Set
                ' Same identity test as Courriel; an empty string replacing Nothing is a change
                ' and notifies.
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
                ' Assigning Nothing to a set Prenom clears it and notifies, because Nothing and a
                ' string instance are never the same reference.
                If (Object.ReferenceEquals(Me.PrenomField, value) <> true) Then
                    Me.PrenomField = value
                    Me.RaisePropertyChanged("Prenom")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class declares its own copy of this helper and event, so a handler attached to one
        ''' Personne hears only that object's changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SystemeParticipant", [Namespace]:="http://rendator.ca/services/iris/SystemeParticipant"),  _
     System.SerializableAttribute()>  _
    Partial Public Class SystemeParticipant
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Identifiant is a String here, while Tag, Precision and Region use Integer for a property
        ''' of the same name, so code moving identifiers between these types must convert explicitly
        ''' under Option Strict.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentifiantField As String
        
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
        Public Property Identifiant() As String
            Get
                Return Me.IdentifiantField
            End Get
            Set
                ' Nothing and an empty string are distinct states for this member, and moving
                ' between them raises the event.
                If (Object.ReferenceEquals(Me.IdentifiantField, value) <> true) Then
                    Me.IdentifiantField = value
                    Me.RaisePropertyChanged("Identifiant")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SystemeExterne", [Namespace]:="http://rendator.ca/services/iris/SystemeExterne"),  _
     System.SerializableAttribute()>  _
    Partial Public Class SystemeExterne
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The largest contract in the file, with nine data members: five strings, a Boolean and
        ''' four referenced types. Both kinds of equality check appear depending on the member.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AutreInstallationField As String
        
        ''' <summary>
        ''' The Direction, Protocole and Type setters call Equals on the stored value;
        ''' Installation's setter compares by reference instead.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DirectionField As PrototypeServiceIris.ServiceIris.Direction
        
        ''' <summary>
        ''' Because Installation is tested by identity, a different instance with identical contents
        ''' still counts as a change and notifies.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InstallationField As PrototypeServiceIris.ServiceIris.Installation
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomField As String
        
        ''' <summary>
        ''' Nombre is held as a String, not a number. Code that parses it has to handle Nothing,
        ''' empty or non-numeric text itself, because the setter checks only reference identity.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NombreField As String
        
        ''' <summary>
        ''' False by default, which is also what a reader leaves when the element is absent, so a
        ''' missing Presentateur and an explicit False look the same.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PresentateurField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProtocoleField As PrototypeServiceIris.ServiceIris.Protocole
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SalleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeField As PrototypeServiceIris.ServiceIris.TypeSysteme
        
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
        ''' AutreInstallation and Installation are independent members; setting one never changes or
        ''' notifies about the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AutreInstallation() As String
            Get
                Return Me.AutreInstallationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AutreInstallationField, value) <> true) Then
                    Me.AutreInstallationField = value
                    Me.RaisePropertyChanged("AutreInstallation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Direction() As PrototypeServiceIris.ServiceIris.Direction
            Get
                Return Me.DirectionField
            End Get
            Set
                ' Because this check uses Equals rather than identity, assigning a value equal to
                ' the current Direction raises nothing even if it is a distinct object.
                If Not Me.DirectionField.Equals(value) Then
                    Me.DirectionField = value
                    Me.RaisePropertyChanged("Direction")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Installation() As PrototypeServiceIris.ServiceIris.Installation
            Get
                Return Me.InstallationField
            End Get
            Set
                ' Identity test: re-assigning the very same Installation object is silent even if
                ' its inner state was modified meanwhile, so such changes raise no event here.
                If (Object.ReferenceEquals(Me.InstallationField, value) <> true) Then
                    Me.InstallationField = value
                    Me.RaisePropertyChanged("Installation")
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
        Public Property Nombre() As String
            Get
                Return Me.NombreField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NombreField, value) <> true) Then
                    Me.NombreField = value
                    Me.RaisePropertyChanged("Nombre")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Presentateur() As Boolean
            Get
                Return Me.PresentateurField
            End Get
            Set
                ' Example: on a new instance the field is False; setting False raises nothing,
                ' while setting True stores it and raises one event named Presentateur.
                If Not Me.PresentateurField.Equals(value) Then
                    Me.PresentateurField = value
                    Me.RaisePropertyChanged("Presentateur")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Protocole() As PrototypeServiceIris.ServiceIris.Protocole
            Get
                Return Me.ProtocoleField
            End Get
            Set
                ' Same Equals-based check as Direction, so only a value that differs under Equals
                ' updates the field and notifies.
                If Not Me.ProtocoleField.Equals(value) Then
                    Me.ProtocoleField = value
                    Me.RaisePropertyChanged("Protocole")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Salle() As String
            Get
                Return Me.SalleField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SalleField, value) <> true) Then
                    Me.SalleField = value
                    Me.RaisePropertyChanged("Salle")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Type() As PrototypeServiceIris.ServiceIris.TypeSysteme
            Get
                Return Me.TypeField
            End Get
            Set
                If Not Me.TypeField.Equals(value) Then
                    Me.TypeField = value
                    Me.RaisePropertyChanged("Type")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Handlers receive only the property name, not the old or new value; a listener that needs
        ''' the previous value must keep its own copy before the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Tag", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Modele.Tag"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Tag
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Tag, Precision and Region share the same two members, Identifiant as Integer and Nom as
        ''' String. Their contract names and namespaces differ, so one cannot be read as another on
        ''' the wire even though the shapes match.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to 0, so a Tag deserialized without this element carries 0.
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
                ' Value comparison on the Integer: setting 7 over 7 raises nothing, and setting 8
                ' over 7 stores 8 and raises Identifiant.
                If Not Me.IdentifiantField.Equals(value) Then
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
                ' Reference test as in the other string setters; a new string with equal text
                ' still notifies.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Precision", [Namespace]:="http://rendator.ca/services/iris/Precision"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Precision
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Precision's contract namespace follows the per-type pattern used by Conference, unlike
        ''' Tag's; keep both attribute strings unchanged, or serialized Precision data stops
        ''' matching.
        ''' </summary>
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
                ' Example: after Identifiant is set to 3, assigning 3 again is silent, and
                ' assigning 0 stores 0 and notifies even though 0 is also the default.
                If Not Me.IdentifiantField.Equals(value) Then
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
                ' Assigning the same string instance is silent; assigning Nothing over a set name
                ' clears it and notifies.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Region", [Namespace]:="http://rendator.ca/services/iris/Region"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Region
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Region has the same shape and notification rules as Tag and Precision, under its own
        ''' contract name and namespace.
        ''' </summary>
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
                ' Integer value comparison, so only a different number updates the field and
                ' raises Identifiant.
                If Not Me.IdentifiantField.Equals(value) Then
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
                ' The identity test lets two separately built strings with equal text count as a
                ' change.
                If (Object.ReferenceEquals(Me.NomField, value) <> true) Then
                    Me.NomField = value
                    Me.RaisePropertyChanged("Nom")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises with Me as sender, so a handler shared across several Region objects can tell
        ''' which one changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace

' Defines three data contracts, Reservation, Installation and PatronPeriodicite, that
' DataContractSerializer reads from and writes to a service. A Reservation refers to one
' Installation and one PatronPeriodicite, along with its scalar and array members, so serializing
' it writes the whole object graph in one pass. Every data member property works the same way: the
' getter returns a private backing field, and the setter stores a new value and raises
' PropertyChanged only when that value differs from the stored one, so bound views refresh. Each
' class keeps unrecognised incoming elements in ExtensionData, so data from a newer contract
' survives a read-modify-write round trip. Option Strict forbids implicit narrowing, so assigning
' a Long to an Integer member such as Type needs an explicit CType.
Option Strict On
Option Explicit On

Imports System

Namespace ServiceIris
    
    ''' <summary>
    ''' The attribute fixes the wire name and XML namespace, so renaming the class does not change
    ''' the element the serializer expects, but the namespace must match the service's for the
    ''' element to be recognised. Property names carry no explicit Name, so each property name is
    ''' its element name, and renaming a property breaks matching with the service. Deserialization
    ''' goes through the property setters without running a constructor. Because no handler is
    ''' attached at that point, the PropertyChanged events raised during loading reach nobody.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Reservation", [Namespace]:="http://irisreservation.ca/services/iris/Reservation"),  _
     System.SerializableAttribute()>  _
    Public Class Reservation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept out of binary serialization, so a binary copy of a Reservation drops any unknown
        ''' elements. Only the data contract serializer fills and reads this field, and it does so
        ''' through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a binary stream that lacks this field still deserialize, leaving the
        ''' field at its default. It has no effect on the XML contract, where a member is optional
        ''' because DataMember's IsRequired defaults to False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AccessibiliteField As Accessibilite
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AccreditationField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActivitePayanteField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CodeFacturationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CommentaireField As String
        
        ''' <summary>
        ''' Arrays are held by reference and the setter never copies them, so a caller that keeps
        ''' the array it assigned and edits its elements changes this Reservation's data directly.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConferencesTmsField() As Conference
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConferencierField As String
        
        ''' <summary>
        ''' Date is a value type, so XML that omits this element leaves Date.MinValue (0001-01-01
        ''' 00:00:00) rather than Nothing. Among the Reservation dates, only DateModification can
        ''' record absence.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateCreationField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateDebutField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateFinField As Date
        
        ''' <summary>
        ''' When Nothing, the serializer writes the element with xsi:nil="true" instead of omitting
        ''' it, and reading a nil element restores Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateModificationField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionAccreditationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionActivitePayanteField As String
        
        ''' <summary>
        ''' Nullable, unlike IdentifiantReservationPublic, so "no value" is distinguishable from 0
        ''' here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentifiantPontNationalField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Defaults to 0 when the element is absent, so 0 cannot be told apart from "not sent".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentifiantReservationPublicField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InstallationOrganisateurField As Installation
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ModeAffichageField As ModeAffichage
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NipPontNationalField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomInstallationOrganisateurAutreField As String
        
        ''' <summary>
        ''' Short bounds the value to -32768..32767. A count above 32767 cannot be assigned under
        ''' Option Strict without an explicit conversion, and that conversion throws
        ''' OverflowException.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NombrePatientField As System.Nullable(Of Short)
        
        ''' <summary>
        ''' The ? suffix makes this Nullable(Of Patient), which requires Patient to be a structure.
        ''' HasValue False is the empty state, and the Patient property exposes it with the same
        ''' nullable type.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PatientField? As Patient
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PatronField As PatronPeriodicite
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PersonnesField() As Personne
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PontNationalField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreTestField As PreTest
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProprietaireCourrielField As String
        
        ''' <summary>
        ''' Long, unlike the Integer identifiers, so values above 2147483647 fit here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProprietaireIdentifiantField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SystemesField() As SystemeParticipant
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SystemesExternesField() As SystemeExterne
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TagsField() As Tag
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TitreField As String
        
        ''' <summary>
        ''' A plain Integer rather than an enum, so any number is accepted and nothing in this class
        ''' limits the range.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeConnexionField As TypeConnexion
        
        ''' <summary>
        ''' Unlike the fields around it, this field and IdentifiantSpecialiteField carry no
        ''' OptionalField. A binary stream missing either one therefore fails to deserialize instead
        ''' of defaulting to 0.
        ''' </summary>
        Private IdentifiantActiviteField As Integer
        
        Private IdentifiantSpecialiteField As Integer
        
        ''' <summary>
        ''' Has OptionalField, like the earlier members, even though it follows the two required
        ''' identifiers in wire order.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrecisionsField() As Precision
        
        ''' <summary>
        ''' The serializer puts elements it cannot map to a DataMember here and writes them back out
        ''' on the next serialization. Clearing or replacing this value therefore discards them. The
        ''' setter raises no PropertyChanged, and Browsable(False) hides the property from property
        ''' grids.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Accessibilite() As Accessibilite
            Get
                Return Me.AccessibiliteField
            End Get
            Set
                ' Compares with Equals, so the event fires only on a real change. Assigning the
                ' value already stored stores nothing and notifies nobody. The same guard is used
                ' by every value-typed member.
                If (Me.AccessibiliteField.Equals(value) <> true) Then
                    Me.AccessibiliteField = value
                    Me.RaisePropertyChanged("Accessibilite")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Accreditation() As Boolean
            Get
                Return Me.AccreditationField
            End Get
            Set
                If (Me.AccreditationField.Equals(value) <> true) Then
                    Me.AccreditationField = value
                    Me.RaisePropertyChanged("Accreditation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ActivitePayante() As Boolean
            Get
                Return Me.ActivitePayanteField
            End Get
            Set
                If (Me.ActivitePayanteField.Equals(value) <> true) Then
                    Me.ActivitePayanteField = value
                    Me.RaisePropertyChanged("ActivitePayante")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CodeFacturation() As String
            Get
                Return Me.CodeFacturationField
            End Get
            Set
                ' Strings are compared by reference, not content. Assigning a different String
                ' instance with the same text, for example one built by concatenation, still
                ' replaces the field and raises PropertyChanged. Assigning Nothing over Nothing
                ' raises nothing.
                If (Object.ReferenceEquals(Me.CodeFacturationField, value) <> true) Then
                    Me.CodeFacturationField = value
                    Me.RaisePropertyChanged("CodeFacturation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Commentaire() As String
            Get
                Return Me.CommentaireField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CommentaireField, value) <> true) Then
                    Me.CommentaireField = value
                    Me.RaisePropertyChanged("Commentaire")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ConferencesTms() As Conference()
            Get
                Return Me.ConferencesTmsField
            End Get
            Set
                ' Reference comparison means that assigning the same array instance after editing
                ' its elements raises no event. Listeners see the change only when a new array is
                ' assigned.
                If (Object.ReferenceEquals(Me.ConferencesTmsField, value) <> true) Then
                    Me.ConferencesTmsField = value
                    Me.RaisePropertyChanged("ConferencesTms")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Conferencier() As String
            Get
                Return Me.ConferencierField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ConferencierField, value) <> true) Then
                    Me.ConferencierField = value
                    Me.RaisePropertyChanged("Conferencier")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateCreation() As Date
            Get
                Return Me.DateCreationField
            End Get
            Set
                ' DateTime.Equals compares ticks and ignores Kind. Assigning the same instant with
                ' Utc instead of Local Kind is treated as unchanged, so the old Kind is kept and
                ' no event fires. Kind matters because it decides the offset the serializer
                ' writes.
                If (Me.DateCreationField.Equals(value) <> true) Then
                    Me.DateCreationField = value
                    Me.RaisePropertyChanged("DateCreation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateDebut() As Date
            Get
                Return Me.DateDebutField
            End Get
            Set
                If (Me.DateDebutField.Equals(value) <> true) Then
                    Me.DateDebutField = value
                    Me.RaisePropertyChanged("DateDebut")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateFin() As Date
            Get
                Return Me.DateFinField
            End Get
            Set
                If (Me.DateFinField.Equals(value) <> true) Then
                    Me.DateFinField = value
                    Me.RaisePropertyChanged("DateFin")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateModification() As System.Nullable(Of Date)
            Get
                Return Me.DateModificationField
            End Get
            Set
                ' Nullable.Equals treats two Nothing values as equal and Nothing versus any date
                ' as different. Going from Nothing to a date, or from a date back to Nothing,
                ' raises PropertyChanged.
                If (Me.DateModificationField.Equals(value) <> true) Then
                    Me.DateModificationField = value
                    Me.RaisePropertyChanged("DateModification")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DescriptionAccreditation() As String
            Get
                Return Me.DescriptionAccreditationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescriptionAccreditationField, value) <> true) Then
                    Me.DescriptionAccreditationField = value
                    Me.RaisePropertyChanged("DescriptionAccreditation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DescriptionActivitePayante() As String
            Get
                Return Me.DescriptionActivitePayanteField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescriptionActivitePayanteField, value) <> true) Then
                    Me.DescriptionActivitePayanteField = value
                    Me.RaisePropertyChanged("DescriptionActivitePayante")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdentifiantPontNational() As System.Nullable(Of Integer)
            Get
                Return Me.IdentifiantPontNationalField
            End Get
            Set
                If (Me.IdentifiantPontNationalField.Equals(value) <> true) Then
                    Me.IdentifiantPontNationalField = value
                    Me.RaisePropertyChanged("IdentifiantPontNational")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdentifiantReservationPublic() As Integer
            Get
                Return Me.IdentifiantReservationPublicField
            End Get
            Set
                If (Me.IdentifiantReservationPublicField.Equals(value) <> true) Then
                    Me.IdentifiantReservationPublicField = value
                    Me.RaisePropertyChanged("IdentifiantReservationPublic")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InstallationOrganisateur() As Installation
            Get
                Return Me.InstallationOrganisateurField
            End Get
            Set
                If (Object.ReferenceEquals(Me.InstallationOrganisateurField, value) <> true) Then
                    Me.InstallationOrganisateurField = value
                    Me.RaisePropertyChanged("InstallationOrganisateur")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ModeAffichage() As ModeAffichage
            Get
                Return Me.ModeAffichageField
            End Get
            Set
                If (Me.ModeAffichageField.Equals(value) <> true) Then
                    Me.ModeAffichageField = value
                    Me.RaisePropertyChanged("ModeAffichage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NipPontNational() As String
            Get
                Return Me.NipPontNationalField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NipPontNationalField, value) <> true) Then
                    Me.NipPontNationalField = value
                    Me.RaisePropertyChanged("NipPontNational")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NomInstallationOrganisateurAutre() As String
            Get
                Return Me.NomInstallationOrganisateurAutreField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NomInstallationOrganisateurAutreField, value) <> true) Then
                    Me.NomInstallationOrganisateurAutreField = value
                    Me.RaisePropertyChanged("NomInstallationOrganisateurAutre")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NombrePatient() As System.Nullable(Of Short)
            Get
                Return Me.NombrePatientField
            End Get
            Set
                If (Me.NombrePatientField.Equals(value) <> true) Then
                    Me.NombrePatientField = value
                    Me.RaisePropertyChanged("NombrePatient")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Patient() As Patient?
            Get
                Return Me.PatientField
            End Get
            Set
                ' Uses Nullable.Equals, which first compares HasValue and then delegates to
                ' Patient's own Equals. Whether two Patient values count as equal therefore
                ' depends on that structure's Equals.
                If (Me.PatientField.Equals(value) <> true) Then
                    Me.PatientField = value
                    Me.RaisePropertyChanged("Patient")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Patron() As PatronPeriodicite
            Get
                Return Me.PatronField
            End Get
            Set
                ' A PatronPeriodicite is a class compared by reference. Editing the current
                ' pattern's properties raises events on the pattern itself, not a Patron change
                ' here, so a listener on Reservation alone misses those edits.
                If (Object.ReferenceEquals(Me.PatronField, value) <> true) Then
                    Me.PatronField = value
                    Me.RaisePropertyChanged("Patron")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other array members, Nothing and an empty array are distinct on the wire:
        ''' Nothing is written as nil and an empty array as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Personnes() As Personne()
            Get
                Return Me.PersonnesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PersonnesField, value) <> true) Then
                    Me.PersonnesField = value
                    Me.RaisePropertyChanged("Personnes")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PontNational() As Boolean
            Get
                Return Me.PontNationalField
            End Get
            Set
                If (Me.PontNationalField.Equals(value) <> true) Then
                    Me.PontNationalField = value
                    Me.RaisePropertyChanged("PontNational")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PreTest() As PreTest
            Get
                Return Me.PreTestField
            End Get
            Set
                If (Me.PreTestField.Equals(value) <> true) Then
                    Me.PreTestField = value
                    Me.RaisePropertyChanged("PreTest")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProprietaireCourriel() As String
            Get
                Return Me.ProprietaireCourrielField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ProprietaireCourrielField, value) <> true) Then
                    Me.ProprietaireCourrielField = value
                    Me.RaisePropertyChanged("ProprietaireCourriel")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProprietaireIdentifiant() As Long
            Get
                Return Me.ProprietaireIdentifiantField
            End Get
            Set
                If (Me.ProprietaireIdentifiantField.Equals(value) <> true) Then
                    Me.ProprietaireIdentifiantField = value
                    Me.RaisePropertyChanged("ProprietaireIdentifiant")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Systemes() As SystemeParticipant()
            Get
                Return Me.SystemesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SystemesField, value) <> true) Then
                    Me.SystemesField = value
                    Me.RaisePropertyChanged("Systemes")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SystemesExternes() As SystemeExterne()
            Get
                Return Me.SystemesExternesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SystemesExternesField, value) <> true) Then
                    Me.SystemesExternesField = value
                    Me.RaisePropertyChanged("SystemesExternes")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Tags() As Tag()
            Get
                Return Me.TagsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TagsField, value) <> true) Then
                    Me.TagsField = value
                    Me.RaisePropertyChanged("Tags")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Titre() As String
            Get
                Return Me.TitreField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TitreField, value) <> true) Then
                    Me.TitreField = value
                    Me.RaisePropertyChanged("Titre")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The property name Type shadows System.Type inside this class. Code here that needs the
        ''' framework type must qualify it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Type() As Integer
            Get
                Return Me.TypeField
            End Get
            Set
                If (Me.TypeField.Equals(value) <> true) Then
                    Me.TypeField = value
                    Me.RaisePropertyChanged("Type")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TypeConnexion() As TypeConnexion
            Get
                Return Me.TypeConnexionField
            End Get
            Set
                If (Me.TypeConnexionField.Equals(value) <> true) Then
                    Me.TypeConnexionField = value
                    Me.RaisePropertyChanged("TypeConnexion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes deserialization throw SerializationException when this element is
        ''' missing. Members without Order are written first, in alphabetical order, and then
        ''' ordered members by ascending Order, so this one follows every unordered member. The
        ''' element sequence must match what the service expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=34)>  _
        Public Property IdentifiantActivite() As Integer
            Get
                Return Me.IdentifiantActiviteField
            End Get
            Set
                If (Me.IdentifiantActiviteField.Equals(value) <> true) Then
                    Me.IdentifiantActiviteField = value
                    Me.RaisePropertyChanged("IdentifiantActivite")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Also required and written right after IdentifiantActivite, at Order 35. A value of 0 is
        ''' still emitted, because the default EmitDefaultValue of True keeps it in the output.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=35)>  _
        Public Property IdentifiantSpecialite() As Integer
            Get
                Return Me.IdentifiantSpecialiteField
            End Get
            Set
                If (Me.IdentifiantSpecialiteField.Equals(value) <> true) Then
                    Me.IdentifiantSpecialiteField = value
                    Me.RaisePropertyChanged("IdentifiantSpecialite")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Optional but ordered at 36, so when present it is the last element of a Reservation.
        ''' Placing it earlier in the XML would make the serializer skip it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=36)>  _
        Public Property Precisions() As Precision()
            Get
                Return Me.PrecisionsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PrecisionsField, value) <> true) Then
                    Me.PrecisionsField = value
                    Me.RaisePropertyChanged("Precisions")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised from inside each setter after the field is assigned, so a handler reading the
        ''' property sees the new value. Handlers run synchronously on the caller's thread.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters are safe to call before
        ''' any binding exists. Being Protected, this method lets a derived class raise
        ''' notifications for its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is allocated on every notification, carrying the
            ' property name exactly as the setter passed it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Serialized whenever a Reservation's InstallationOrganisateur is not Nothing, under its own
    ''' XML namespace, which differs from Reservation's. That namespace must also match the
    ''' service's for the element to be read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Installation", [Namespace]:="http://irisreservation.ca/services/iris/Installation"),  _
     System.SerializableAttribute()>  _
    Public Class Installation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from binary serialization for the same reason as in Reservation, so unknown
        ''' Installation elements survive only the XML path.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to 0 when absent, so an Installation built without this element cannot be told
        ''' apart from one whose identifier really is 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentifiantField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RegionField As Region
        
        ''' <summary>
        ''' Region and Ruis are both compared by reference in their setters, so replacing either
        ''' with an equal-looking new instance still raises PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RuisField As Ruis
        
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
                If (Me.IdentifiantField.Equals(value) <> true) Then
                    Me.IdentifiantField = value
                    Me.RaisePropertyChanged("Identifiant")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Reference comparison on strings applies here too: the same name read twice from the wire
        ''' produces two instances and raises PropertyChanged when the second is assigned.
        ''' </summary>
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
        Public Property Region() As Region
            Get
                Return Me.RegionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RegionField, value) <> true) Then
                    Me.RegionField = value
                    Me.RaisePropertyChanged("Region")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Ruis() As Ruis
            Get
                Return Me.RuisField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RuisField, value) <> true) Then
                    Me.RuisField = value
                    Me.RaisePropertyChanged("Ruis")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here are not told about changes made inside the Region or Ruis
        ''' objects, only about replacement of those references.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification helper as in Reservation, duplicated because each class implements
        ''' INotifyPropertyChanged on its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Its XML namespace is built from a CLR namespace path rather than a service URI, and it must
    ''' match the service's exactly for the element to be recognised.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PatronPeriodicite", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Modele.Periodicite"),  _
     System.SerializableAttribute()>  _
    Public Class PatronPeriodicite
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A required-looking start date that, as a non-nullable Date, defaults to Date.MinValue
        ''' when the element is missing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateDebutField As Date
        
        ''' <summary>
        ''' Nullable, so Nothing here is distinct from any actual date. A caller cannot tell "no
        ''' end" from "end not sent" on the wire, because both read back as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateFinField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The data contract serializer writes TimeSpan as an xs:duration string. For example, 1
        ''' hour 30 minutes becomes PT1H30M, and the service must parse that form.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DureeField As System.TimeSpan
        
        ''' <summary>
        ''' Each element is a full Date including its time of day. Two entries for the same day at
        ''' different times are different values, and the array is not checked for duplicates.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionDatesField() As Date
        
        ''' <summary>
        ''' A TimeSpan used as a start value, written as xs:duration like Duree. Nothing limits it
        ''' to under 24 hours, so 25 hours is accepted and serialized as P1DT1H.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HeureDebutField As System.TimeSpan
        
        ''' <summary>
        ''' Nullable, unlike HeureDebut, so Nothing is written as nil and is distinct from
        ''' TimeSpan.Zero (PT0S).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HeureFinField As System.Nullable(Of System.TimeSpan)
        
        ''' <summary>
        ''' Defaults to 0 when absent. No setter here rejects zero or negative values.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IntervalleField As Integer
        
        ''' <summary>
        ''' The value is compared with Equals like the other value members, so it must differ in at
        ''' least one bit to count as a change. This applies whether Periodes holds one value or
        ''' several combined ones.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MasquePeriodeField As Periodes
        
        ''' <summary>
        ''' Plain Integer that defaults to 0, with no range check in this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NombreInstancesField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PositionInstanceField As TypePositionInstance
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeFinField As TypeFin
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeFrequenceField As TypeFrequence
        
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
        Public Property DateDebut() As Date
            Get
                Return Me.DateDebutField
            End Get
            Set
                If (Me.DateDebutField.Equals(value) <> true) Then
                    Me.DateDebutField = value
                    Me.RaisePropertyChanged("DateDebut")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateFin() As System.Nullable(Of Date)
            Get
                Return Me.DateFinField
            End Get
            Set
                ' Because Nullable.Equals compares Kind-insensitive ticks once both sides have a
                ' value, switching only the Kind of the end date does not register as a change.
                If (Me.DateFinField.Equals(value) <> true) Then
                    Me.DateFinField = value
                    Me.RaisePropertyChanged("DateFin")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Duree() As System.TimeSpan
            Get
                Return Me.DureeField
            End Get
            Set
                ' TimeSpan.Equals compares ticks. Ten minutes given as 600 seconds equals
                ' TimeSpan.FromMinutes(10) and raises nothing.
                If (Me.DureeField.Equals(value) <> true) Then
                    Me.DureeField = value
                    Me.RaisePropertyChanged("Duree")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExceptionDates() As Date()
            Get
                Return Me.ExceptionDatesField
            End Get
            Set
                ' Assigning the same array after adding or removing exception dates in place keeps
                ' the reference, so no notification is sent. Replacing the array is the only way
                ' to notify listeners.
                If (Object.ReferenceEquals(Me.ExceptionDatesField, value) <> true) Then
                    Me.ExceptionDatesField = value
                    Me.RaisePropertyChanged("ExceptionDates")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HeureDebut() As System.TimeSpan
            Get
                Return Me.HeureDebutField
            End Get
            Set
                If (Me.HeureDebutField.Equals(value) <> true) Then
                    Me.HeureDebutField = value
                    Me.RaisePropertyChanged("HeureDebut")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HeureFin() As System.Nullable(Of System.TimeSpan)
            Get
                Return Me.HeureFinField
            End Get
            Set
                If (Me.HeureFinField.Equals(value) <> true) Then
                    Me.HeureFinField = value
                    Me.RaisePropertyChanged("HeureFin")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Intervalle() As Integer
            Get
                Return Me.IntervalleField
            End Get
            Set
                If (Me.IntervalleField.Equals(value) <> true) Then
                    Me.IntervalleField = value
                    Me.RaisePropertyChanged("Intervalle")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MasquePeriode() As Periodes
            Get
                Return Me.MasquePeriodeField
            End Get
            Set
                If (Me.MasquePeriodeField.Equals(value) <> true) Then
                    Me.MasquePeriodeField = value
                    Me.RaisePropertyChanged("MasquePeriode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NombreInstances() As Integer
            Get
                Return Me.NombreInstancesField
            End Get
            Set
                If (Me.NombreInstancesField.Equals(value) <> true) Then
                    Me.NombreInstancesField = value
                    Me.RaisePropertyChanged("NombreInstances")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PositionInstance() As TypePositionInstance
            Get
                Return Me.PositionInstanceField
            End Get
            Set
                If (Me.PositionInstanceField.Equals(value) <> true) Then
                    Me.PositionInstanceField = value
                    Me.RaisePropertyChanged("PositionInstance")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TypeFin() As TypeFin
            Get
                Return Me.TypeFinField
            End Get
            Set
                If (Me.TypeFinField.Equals(value) <> true) Then
                    Me.TypeFinField = value
                    Me.RaisePropertyChanged("TypeFin")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TypeFrequence() As TypeFrequence
            Get
                Return Me.TypeFrequenceField
            End Get
            Set
                If (Me.TypeFrequenceField.Equals(value) <> true) Then
                    Me.TypeFrequenceField = value
                    Me.RaisePropertyChanged("TypeFrequence")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each setter in this class raises this event only after storing the new value, so
        ''' handlers that re-read the pattern see a consistent field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed must match a property name exactly for bindings to refresh, because the
        ''' event carries only that string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace

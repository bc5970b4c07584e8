' Defines the client-side side of a remote reservation service: a serializable data type with
' change notification, a proxy class whose members forward each call to a channel, and a time zone
' enumeration sent as an argument. Callers build a ServiceIrisClient, call a synchronous or
' Task-returning member, and receive arrays of contract objects that the data contract serializer
' fills from the reply. The Type class carries ExtensionData so that members it does not declare
' survive a receive-then-send round trip. Its setters raise PropertyChanged only when the stored
' value changes, so bound views refresh without redundant notifications.
Namespace ServiceIris
    
    ''' <summary>
    ''' The contract Name and Namespace must match what the service sends, or the serializer will
    ''' not map incoming elements to this class. Inside this namespace the simple name Type resolves
    ''' to this class rather than System.Type, so code here that needs the framework type must
    ''' qualify it.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="Type", [Namespace]:="http://irisreservation.ca/services/iris/Type"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Class Type
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from the runtime's [Serializable] serialization; the data contract serializer
        ''' reaches this value only through the IExtensibleDataObject.ExtensionData property below.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets [Serializable] deserialization succeed when a stream lacks this
        ''' field, leaving it at 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentifiantField As Integer
        
        ''' <summary>
        ''' Likewise optional for [Serializable] deserialization; a missing value leaves it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NomField As String
        
        ''' <summary>
        ''' The data contract serializer stores here any elements it receives that this class does
        ''' not declare and writes them back out on the next send, so unknown data is not lost.
        ''' Hidden from property grids through Browsable(false).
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
        ''' Serialized under the member name Identifiant, since the attribute gives no Name;
        ''' renaming the property changes the wire name and breaks matching with the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Identifiant() As Integer
            Get
                Return Me.IdentifiantField
            End Get
            Set
                ' Integer equality suppresses the event on a no-op assignment: with the field at
                ' 7, setting 7 raises nothing, while setting 8 stores the value and raises
                ' PropertyChanged("Identifiant").
                If (Me.IdentifiantField.Equals(value) <> true) Then
                    Me.IdentifiantField = value
                    Me.RaisePropertyChanged("Identifiant")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized under the member name Nom; a Nothing value is the default for a missing
        ''' element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Nom() As String
            Get
                Return Me.NomField
            End Get
            Set
                ' The comparison is by reference, not by content: assigning the same string
                ' instance, or Nothing when the field is already Nothing, raises nothing, but
                ' assigning a different String object with identical text still stores it and
                ' raises PropertyChanged("Nom").
                If (Object.ReferenceEquals(Me.NomField, value) <> true) Then
                    Me.NomField = value
                    Me.RaisePropertyChanged("Nom")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners such as data-binding engines subscribe here; the property name in the event
        ''' args must match the property's exact name for them to refresh the right binding.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raising with no subscribed handler does nothing in Visual Basic, so setters may call
        ''' this unconditionally after a change. Protected so derived classes can signal their own
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Every operation delegates to the Channel property supplied by ClientBase for the
    ''' IServiceIris contract, so transport, binding and endpoint all come from the constructor
    ''' chosen. Being a ClientBase, an instance holds a communication object that callers are
    ''' expected to close or abort when done. Errors from the remote side surface from these calls
    ''' as the exceptions the channel raises.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ServiceIrisClient
        Inherits System.ServiceModel.ClientBase(Of ServiceIris.IServiceIris)
        Implements ServiceIris.IServiceIris
        
        ''' <summary>
        ''' Uses the single client endpoint in application configuration for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from application configuration when more than one is defined
        ''' for the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and settings from the named configuration endpoint but sends to the
        ''' given address string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, with the address given as an EndpointAddress object, which
        ''' can also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely; the caller supplies both the binding and the address in
        ''' code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sends one reservation plus the time zone to interpret its times in, and returns the
        ''' array the service replies with; the client itself does no validation or conversion
        ''' before forwarding.
        ''' </summary>
        Public Function Ajouter(ByVal reservation As ServiceIris.Reservation, ByVal fuseauHoraire As ServiceIris.FuseauHoraire) As ServiceIris.Reservation() Implements ServiceIris.IServiceIris.Ajouter
            Return MyBase.Channel.Ajouter(reservation, fuseauHoraire)
        End Function
        
        ''' <summary>
        ''' Returns the channel's Task directly without awaiting it, so faults appear when the
        ''' caller awaits or reads the Task's result.
        ''' </summary>
        Public Function AjouterAsync(ByVal reservation As ServiceIris.Reservation, ByVal fuseauHoraire As ServiceIris.FuseauHoraire) As System.Threading.Tasks.Task(Of ServiceIris.Reservation()) Implements ServiceIris.IServiceIris.AjouterAsync
            Return MyBase.Channel.AjouterAsync(reservation, fuseauHoraire)
        End Function
        
        ''' <summary>
        ''' Same arguments and return type as Ajouter, forwarded to the Modifier operation.
        ''' </summary>
        Public Function Modifier(ByVal reservation As ServiceIris.Reservation, ByVal fuseauHoraire As ServiceIris.FuseauHoraire) As ServiceIris.Reservation() Implements ServiceIris.IServiceIris.Modifier
            Return MyBase.Channel.Modifier(reservation, fuseauHoraire)
        End Function
        
        Public Function ModifierAsync(ByVal reservation As ServiceIris.Reservation, ByVal fuseauHoraire As ServiceIris.FuseauHoraire) As System.Threading.Tasks.Task(Of ServiceIris.Reservation()) Implements ServiceIris.IServiceIris.ModifierAsync
            Return MyBase.Channel.ModifierAsync(reservation, fuseauHoraire)
        End Function
        
        ''' <summary>
        ''' Forwarded to a distinct operation from Modifier with the same signature; which one is
        ''' called decides what the service acts on.
        ''' </summary>
        Public Function ModifierSerie(ByVal reservation As ServiceIris.Reservation, ByVal fuseauHoraire As ServiceIris.FuseauHoraire) As ServiceIris.Reservation() Implements ServiceIris.IServiceIris.ModifierSerie
            Return MyBase.Channel.ModifierSerie(reservation, fuseauHoraire)
        End Function
        
        Public Function ModifierSerieAsync(ByVal reservation As ServiceIris.Reservation, ByVal fuseauHoraire As ServiceIris.FuseauHoraire) As System.Threading.Tasks.Task(Of ServiceIris.Reservation()) Implements ServiceIris.IServiceIris.ModifierSerieAsync
            Return MyBase.Channel.ModifierSerieAsync(reservation, fuseauHoraire)
        End Function
        
        ''' <summary>
        ''' One-way in shape only for the caller: no value is returned, yet the call still blocks
        ''' until the channel completes the request.
        ''' </summary>
        Public Sub Supprimer(ByVal identifiantPublic As Integer) Implements ServiceIris.IServiceIris.Supprimer
            MyBase.Channel.Supprimer(identifiantPublic)
        End Sub
        
        ''' <summary>
        ''' Returns a plain Task, which completes once the remote call finishes and carries any
        ''' failure for the awaiting caller.
        ''' </summary>
        Public Function SupprimerAsync(ByVal identifiantPublic As Integer) As System.Threading.Tasks.Task Implements ServiceIris.IServiceIris.SupprimerAsync
            Return MyBase.Channel.SupprimerAsync(identifiantPublic)
        End Function
        
        ''' <summary>
        ''' Takes the same integer as Supprimer but is forwarded to the separate SupprimerSerie
        ''' operation.
        ''' </summary>
        Public Sub SupprimerSerie(ByVal identifiantPublic As Integer) Implements ServiceIris.IServiceIris.SupprimerSerie
            MyBase.Channel.SupprimerSerie(identifiantPublic)
        End Sub
        
        Public Function SupprimerSerieAsync(ByVal identifiantPublic As Integer) As System.Threading.Tasks.Task Implements ServiceIris.IServiceIris.SupprimerSerieAsync
            Return MyBase.Channel.SupprimerSerieAsync(identifiantPublic)
        End Function
        
        ''' <summary>
        ''' The two dates are passed unchanged; no time zone argument accompanies them, so their
        ''' Kind and value are whatever the caller supplies.
        ''' </summary>
        Public Function ObtenirReservationsPourUtilisateur(ByVal dateDebut As Date, ByVal dateFin As Date) As ServiceIris.Reservation() Implements ServiceIris.IServiceIris.ObtenirReservationsPourUtilisateur
            Return MyBase.Channel.ObtenirReservationsPourUtilisateur(dateDebut, dateFin)
        End Function
        
        Public Function ObtenirReservationsPourUtilisateurAsync(ByVal dateDebut As Date, ByVal dateFin As Date) As System.Threading.Tasks.Task(Of ServiceIris.Reservation()) Implements ServiceIris.IServiceIris.ObtenirReservationsPourUtilisateurAsync
            Return MyBase.Channel.ObtenirReservationsPourUtilisateurAsync(dateDebut, dateFin)
        End Function
        
        Public Function ObtenirReservation(ByVal identifiantReservationPublic As Integer) As ServiceIris.Reservation Implements ServiceIris.IServiceIris.ObtenirReservation
            Return MyBase.Channel.ObtenirReservation(identifiantReservationPublic)
        End Function
        
        Public Function ObtenirReservationAsync(ByVal identifiantReservationPublic As Integer) As System.Threading.Tasks.Task(Of ServiceIris.Reservation) Implements ServiceIris.IServiceIris.ObtenirReservationAsync
            Return MyBase.Channel.ObtenirReservationAsync(identifiantReservationPublic)
        End Function
        
        ''' <summary>
        ''' The identifier array and date range are sent as given; an empty or Nothing array is
        ''' forwarded to the service without any check here.
        ''' </summary>
        Public Function ObtenirReservationsPourSystemes(ByVal identifiantsSysteme() As String, ByVal dateDebut As Date, ByVal dateFin As Date) As ServiceIris.Reservation() Implements ServiceIris.IServiceIris.ObtenirReservationsPourSystemes
            Return MyBase.Channel.ObtenirReservationsPourSystemes(identifiantsSysteme, dateDebut, dateFin)
        End Function
        
        Public Function ObtenirReservationsPourSystemesAsync(ByVal identifiantsSysteme() As String, ByVal dateDebut As Date, ByVal dateFin As Date) As System.Threading.Tasks.Task(Of ServiceIris.Reservation()) Implements ServiceIris.IServiceIris.ObtenirReservationsPourSystemesAsync
            Return MyBase.Channel.ObtenirReservationsPourSystemesAsync(identifiantsSysteme, dateDebut, dateFin)
        End Function
        
        ''' <summary>
        ''' Same arguments as ObtenirReservationsPourSystemes, forwarded to the separate
        ''' ObtenirReservationsModifiesPourSystemes operation.
        ''' </summary>
        Public Function ObtenirReservationsModifiesPourSystemes(ByVal identifiantsSysteme() As String, ByVal dateDebut As Date, ByVal dateFin As Date) As ServiceIris.Reservation() Implements ServiceIris.IServiceIris.ObtenirReservationsModifiesPourSystemes
            Return MyBase.Channel.ObtenirReservationsModifiesPourSystemes(identifiantsSysteme, dateDebut, dateFin)
        End Function
        
        Public Function ObtenirReservationsModifiesPourSystemesAsync(ByVal identifiantsSysteme() As String, ByVal dateDebut As Date, ByVal dateFin As Date) As System.Threading.Tasks.Task(Of ServiceIris.Reservation()) Implements ServiceIris.IServiceIris.ObtenirReservationsModifiesPourSystemesAsync
            Return MyBase.Channel.ObtenirReservationsModifiesPourSystemesAsync(identifiantsSysteme, dateDebut, dateFin)
        End Function
        
        ''' <summary>
        ''' Parameterless lookups like this one return whatever array the service sends back for the
        ''' contract type.
        ''' </summary>
        Public Function ObtenirSystemes() As ServiceIris.Systeme() Implements ServiceIris.IServiceIris.ObtenirSystemes
            Return MyBase.Channel.ObtenirSystemes
        End Function
        
        Public Function ObtenirSystemesAsync() As System.Threading.Tasks.Task(Of ServiceIris.Systeme()) Implements ServiceIris.IServiceIris.ObtenirSystemesAsync
            Return MyBase.Channel.ObtenirSystemesAsync
        End Function
        
        ''' <summary>
        ''' Single-item lookup by string identifier; the identifier is forwarded unchanged.
        ''' </summary>
        Public Function ObtenirSysteme(ByVal identifiantSysteme As String) As ServiceIris.Systeme Implements ServiceIris.IServiceIris.ObtenirSysteme
            Return MyBase.Channel.ObtenirSysteme(identifiantSysteme)
        End Function
        
        Public Function ObtenirSystemeAsync(ByVal identifiantSysteme As String) As System.Threading.Tasks.Task(Of ServiceIris.Systeme) Implements ServiceIris.IServiceIris.ObtenirSystemeAsync
            Return MyBase.Channel.ObtenirSystemeAsync(identifiantSysteme)
        End Function
        
        Public Function ObtenirTags() As ServiceIris.Tag() Implements ServiceIris.IServiceIris.ObtenirTags
            Return MyBase.Channel.ObtenirTags
        End Function
        
        Public Function ObtenirTagsAsync() As System.Threading.Tasks.Task(Of ServiceIris.Tag()) Implements ServiceIris.IServiceIris.ObtenirTagsAsync
            Return MyBase.Channel.ObtenirTagsAsync
        End Function
        
        ''' <summary>
        ''' Takes an integer identifier and returns the Precision array the service replies with.
        ''' </summary>
        Public Function ObtenirPrecisionsPourSpecialite(ByVal identifiantSpecialite As Integer) As ServiceIris.Precision() Implements ServiceIris.IServiceIris.ObtenirPrecisionsPourSpecialite
            Return MyBase.Channel.ObtenirPrecisionsPourSpecialite(identifiantSpecialite)
        End Function
        
        Public Function ObtenirPrecisionsPourSpecialiteAsync(ByVal identifiantSpecialite As Integer) As System.Threading.Tasks.Task(Of ServiceIris.Precision()) Implements ServiceIris.IServiceIris.ObtenirPrecisionsPourSpecialiteAsync
            Return MyBase.Channel.ObtenirPrecisionsPourSpecialiteAsync(identifiantSpecialite)
        End Function
        
        Public Function ObtenirUtilisateurs() As ServiceIris.Utilisateur() Implements ServiceIris.IServiceIris.ObtenirUtilisateurs
            Return MyBase.Channel.ObtenirUtilisateurs
        End Function
        
        Public Function ObtenirUtilisateursAsync() As System.Threading.Tasks.Task(Of ServiceIris.Utilisateur()) Implements ServiceIris.IServiceIris.ObtenirUtilisateursAsync
            Return MyBase.Channel.ObtenirUtilisateursAsync
        End Function
        
        Public Function ObtenirActivitesSelonTypeActivite(ByVal identifiantTypeActivite As Integer) As ServiceIris.Activite() Implements ServiceIris.IServiceIris.ObtenirActivitesSelonTypeActivite
            Return MyBase.Channel.ObtenirActivitesSelonTypeActivite(identifiantTypeActivite)
        End Function
        
        Public Function ObtenirActivitesSelonTypeActiviteAsync(ByVal identifiantTypeActivite As Integer) As System.Threading.Tasks.Task(Of ServiceIris.Activite()) Implements ServiceIris.IServiceIris.ObtenirActivitesSelonTypeActiviteAsync
            Return MyBase.Channel.ObtenirActivitesSelonTypeActiviteAsync(identifiantTypeActivite)
        End Function
        
        Public Function ObtenirActivites() As ServiceIris.Activite() Implements ServiceIris.IServiceIris.ObtenirActivites
            Return MyBase.Channel.ObtenirActivites
        End Function
        
        Public Function ObtenirActivitesAsync() As System.Threading.Tasks.Task(Of ServiceIris.Activite()) Implements ServiceIris.IServiceIris.ObtenirActivitesAsync
            Return MyBase.Channel.ObtenirActivitesAsync
        End Function
        
        Public Function ObtenirSpecialites() As ServiceIris.Specialite() Implements ServiceIris.IServiceIris.ObtenirSpecialites
            Return MyBase.Channel.ObtenirSpecialites
        End Function
        
        Public Function ObtenirSpecialitesAsync() As System.Threading.Tasks.Task(Of ServiceIris.Specialite()) Implements ServiceIris.IServiceIris.ObtenirSpecialitesAsync
            Return MyBase.Channel.ObtenirSpecialitesAsync
        End Function
        
        ''' <summary>
        ''' Returns instances of the Type class above, each filled by the serializer and holding any
        ''' extra elements in ExtensionData.
        ''' </summary>
        Public Function ObtenirTypes() As ServiceIris.Type() Implements ServiceIris.IServiceIris.ObtenirTypes
            Return MyBase.Channel.ObtenirTypes
        End Function
        
        Public Function ObtenirTypesAsync() As System.Threading.Tasks.Task(Of ServiceIris.Type()) Implements ServiceIris.IServiceIris.ObtenirTypesAsync
            Return MyBase.Channel.ObtenirTypesAsync
        End Function
        
        Public Function ObtenirInstallations() As ServiceIris.Installation() Implements ServiceIris.IServiceIris.ObtenirInstallations
            Return MyBase.Channel.ObtenirInstallations
        End Function
        
        Public Function ObtenirInstallationsAsync() As System.Threading.Tasks.Task(Of ServiceIris.Installation()) Implements ServiceIris.IServiceIris.ObtenirInstallationsAsync
            Return MyBase.Channel.ObtenirInstallationsAsync
        End Function
        
        ''' <summary>
        ''' The last lookup pair follows the same pattern, forwarding straight to the channel with
        ''' no local caching, so each call makes a new remote request.
        ''' </summary>
        Public Function ObtenirRuis() As ServiceIris.Ruis() Implements ServiceIris.IServiceIris.ObtenirRuis
            Return MyBase.Channel.ObtenirRuis
        End Function
        
        Public Function ObtenirRuisAsync() As System.Threading.Tasks.Task(Of ServiceIris.Ruis()) Implements ServiceIris.IServiceIris.ObtenirRuisAsync
            Return MyBase.Channel.ObtenirRuisAsync
        End Function
    End Class
    
    ''' <summary>
    ''' Sent as the time zone argument to Ajouter, Modifier and ModifierSerie.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FuseauHoraire", [Namespace]:="http://irisreservation.ca/services/iris/FuseauHoraire")>  _
    Public Enum FuseauHoraire
        
        ''' <summary>
        ''' EnumMember with no Value puts the member name, not the number, on the wire, so renaming
        ''' a member breaks the contract while the numbers 0 to 5 matter only locally; an unassigned
        ''' variable of this type holds 0, which is Nst.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Nst = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Ast = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Est = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Cst = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Mst = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Pst = 5
    End Enum
End Namespace

Namespace ServiceIris
    
    ''' <summary>
    ''' ConfigurationName is the key looked up in the client endpoint configuration. The endpoint's
    ''' contract entry must read "ServiceIris.IServiceIris", and renaming the interface does not
    ''' change this key. Every Action below begins with the contract Namespace, so changing one
    ''' without the others makes the service reject the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServiceIris.IServiceIris", Namespace:="http://irisreservation.ca/services/iris/")>  _
    Public Interface IServiceIris
        
        ''' <summary>
        ''' Each operation is declared twice: this synchronous form, and a Task-returning Async form
        ''' with the same Action and ReplyAction. WCF treats the pair as one operation on the wire,
        ''' so both Action strings must stay identical. Faults declared here reach the caller as
        ''' FaultException(Of IrisException) or FaultException(Of SystemeIrisException). Any other
        ''' server failure arrives as a non-generic FaultException or a communication error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/Ajouter", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/AjouterResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/AjouterIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/AjouterSystemeIrisExceptionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function Ajouter(ByVal reservation As PrototypeServiceIris.ServiceIris.Reservation, ByVal fuseauHoraire As PrototypeServiceIris.ServiceIris.FuseauHoraire) As PrototypeServiceIris.ServiceIris.Reservation()
        
        ''' <summary>
        ''' This Async form carries no FaultContractAttribute and is matched to Ajouter only by its
        ''' Action. Awaiting the Task rethrows any fault the call receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/Ajouter", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/AjouterResponse")>  _
        Function AjouterAsync(ByVal reservation As PrototypeServiceIris.ServiceIris.Reservation, ByVal fuseauHoraire As PrototypeServiceIris.ServiceIris.FuseauHoraire) As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Reservation())
        
        ''' <summary>
        ''' Modifier has the same signature and array result as Ajouter. The two differ only in
        ''' their Action strings, so the Action alone tells the server which operation to run. If
        ''' the operation is renamed, its two fault Actions, which end in IrisExceptionFault and
        ''' SystemeIrisExceptionFault, must change with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/Modifier", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ModifierResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ModifierIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ModifierSystemeIrisExceptionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function Modifier(ByVal reservation As PrototypeServiceIris.ServiceIris.Reservation, ByVal fuseauHoraire As PrototypeServiceIris.ServiceIris.FuseauHoraire) As PrototypeServiceIris.ServiceIris.Reservation()
        
        ''' <summary>
        ''' Paired with Modifier through the identical Action and ReplyAction. If a caller blocks on
        ''' Result or Wait instead of awaiting, any fault arrives wrapped in an AggregateException
        ''' rather than as the FaultException itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/Modifier", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ModifierResponse")>  _
        Function ModifierAsync(ByVal reservation As PrototypeServiceIris.ServiceIris.Reservation, ByVal fuseauHoraire As PrototypeServiceIris.ServiceIris.FuseauHoraire) As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Reservation())
        
        ''' <summary>
        ''' ModifierSerie takes the same arguments as Modifier; only the Action decides whether the
        ''' server applies the change to the series or to the single reservation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ModifierSerie", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ModifierSerieResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ModifierSerieIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ModifierSerieSystemeIrisExcept"& _
            "ionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ModifierSerie(ByVal reservation As PrototypeServiceIris.ServiceIris.Reservation, ByVal fuseauHoraire As PrototypeServiceIris.ServiceIris.FuseauHoraire) As PrototypeServiceIris.ServiceIris.Reservation()
        
        ''' <summary>
        ''' This Action names ModifierSerie, not Modifier. The signatures are identical, so copying
        ''' Modifier's attribute here would still compile but would send series edits to the
        ''' single-reservation operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ModifierSerie", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ModifierSerieResponse")>  _
        Function ModifierSerieAsync(ByVal reservation As PrototypeServiceIris.ServiceIris.Reservation, ByVal fuseauHoraire As PrototypeServiceIris.ServiceIris.FuseauHoraire) As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Reservation())
        
        ''' <summary>
        ''' Supprimer and SupprimerSerie take the same single Integer, so only the Action decides
        ''' which one the server runs. Calling the wrong one with a valid identifier still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/Supprimer", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/SupprimerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/SupprimerIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/SupprimerSystemeIrisExceptio"& _
            "nFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Sub Supprimer(ByVal identifiantPublic As Integer)
        
        ''' <summary>
        ''' Returns a plain Task because Supprimer is a Sub. It still declares SupprimerResponse as
        ''' its ReplyAction, so the Task completes only when the server's empty reply arrives, not
        ''' when the request is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/Supprimer", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/SupprimerResponse")>  _
        Function SupprimerAsync(ByVal identifiantPublic As Integer) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' The SystemeIrisException fault Action is two string pieces joined with &amp;, which form
        ''' one constant. An edit must keep the joined text ending in
        ''' SupprimerSerieSystemeIrisExceptionFault, or that fault no longer matches its
        ''' declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/SupprimerSerie", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/SupprimerSerieResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/SupprimerSerieIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/SupprimerSerieSystemeIrisEx"& _
            "ceptionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Sub SupprimerSerie(ByVal identifiantPublic As Integer)
        
        ''' <summary>
        ''' Like SupprimerAsync, this yields no value. The outcome is known only by awaiting the
        ''' Task and seeing whether it completes or throws.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/SupprimerSerie", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/SupprimerSerieResponse")>  _
        Function SupprimerSerieAsync(ByVal identifiantPublic As Integer) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' No user identifier is passed here; the only arguments are the two dates.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsPourUtilisateur", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsPourUtilisateurResp"& _
            "onse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsPourUtilisateurIrisE"& _
            "xceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsPourUtilisateurSyst"& _
            "emeIrisExceptionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirReservationsPourUtilisateur(ByVal dateDebut As Date, ByVal dateFin As Date) As PrototypeServiceIris.ServiceIris.Reservation()
        
        ''' <summary>
        ''' The ReplyAction is split across two pieces here and must join to the same text as the
        ''' sync form's. Date is System.DateTime, and the serializer writes its Kind, so Local, Utc
        ''' and Unspecified values with the same clock time reach the server as different instants.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsPourUtilisateur", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsPourUtilisateurResp"& _
            "onse")>  _
        Function ObtenirReservationsPourUtilisateurAsync(ByVal dateDebut As Date, ByVal dateFin As Date) As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Reservation())
        
        ''' <summary>
        ''' A single Reservation is returned here, unlike the array-returning operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservation", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationSystemeIrisEx"& _
            "ceptionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirReservation(ByVal identifiantReservationPublic As Integer) As PrototypeServiceIris.ServiceIris.Reservation
        
        ''' <summary>
        ''' The result is a single Reservation, not an array. It shares ObtenirReservation's
        ''' ReplyAction, so both forms must keep the same reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservation", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationResponse")>  _
        Function ObtenirReservationAsync(ByVal identifiantReservationPublic As Integer) As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Reservation)
        
        ''' <summary>
        ''' identifiantsSysteme is a String array. Nothing is sent as a nil element and an empty
        ''' array as an empty element, so the server can tell the two apart. The identifiers here
        ''' are Strings, unlike the Integer reservation identifiers elsewhere.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsPourSystemes", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsPourSystemesRespo"& _
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsPourSystemesIrisExc"& _
            "eptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsPourSystemesSyst"& _
            "emeIrisExceptionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirReservationsPourSystemes(ByVal identifiantsSysteme() As String, ByVal dateDebut As Date, ByVal dateFin As Date) As PrototypeServiceIris.ServiceIris.Reservation()
        
        ''' <summary>
        ''' Parameter names become element names in the request body. Renaming identifiantsSysteme,
        ''' dateDebut or dateFin changes what the server reads, even though calls in VB still
        ''' compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsPourSystemes", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsPourSystemesRespo"& _
            "nse")>  _
        Function ObtenirReservationsPourSystemesAsync(ByVal identifiantsSysteme() As String, ByVal dateDebut As Date, ByVal dateFin As Date) As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Reservation())
        
        ''' <summary>
        ''' This has the same parameters as ObtenirReservationsPourSystemes; only the Action selects
        ''' this operation instead of that one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsModifiesPourSystemes", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsModifiesPourSystem"& _
            "esResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsModifiesPourSystem"& _
            "esIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsModifiesPourSy"& _
            "stemesSystemeIrisExceptionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirReservationsModifiesPourSystemes(ByVal identifiantsSysteme() As String, ByVal dateDebut As Date, ByVal dateFin As Date) As PrototypeServiceIris.ServiceIris.Reservation()
        
        ''' <summary>
        ''' Both the Action and ReplyAction are long enough to be split into pieces. When checking
        ''' that this pairs with the sync form, compare the joined strings, not any one piece.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsModifiesPourSystemes", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsModifiesPourSystem"& _
            "esResponse")>  _
        Function ObtenirReservationsModifiesPourSystemesAsync(ByVal identifiantsSysteme() As String, ByVal dateDebut As Date, ByVal dateFin As Date) As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Reservation())
        
        ''' <summary>
        ''' Takes no arguments. Its result type, Systeme, is also the return type of ObtenirSysteme,
        ''' which looks one up by a String identifier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSystemes", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSystemesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSystemesIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSystemesSystemeIrisExcep"& _
            "tionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirSystemes() As PrototypeServiceIris.ServiceIris.Systeme()
        
        ''' <summary>
        ''' The reply can deserialize to Nothing as well as to an empty array. Code that loops over
        ''' the awaited result therefore has two empty cases to handle.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSystemes", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSystemesResponse")>  _
        Function ObtenirSystemesAsync() As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Systeme())
        
        ''' <summary>
        ''' The identifier is a String, matching the element type of identifiantsSysteme in the
        ''' PourSystemes operations. Passing Nothing sends a nil element rather than an empty
        ''' string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSysteme", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSystemeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSystemeIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSystemeSystemeIrisExcep"& _
            "tionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirSysteme(ByVal identifiantSysteme As String) As PrototypeServiceIris.ServiceIris.Systeme
        
        ''' <summary>
        ''' Completes with a single Systeme. The faults declared on ObtenirSysteme surface when this
        ''' Task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSysteme", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSystemeResponse")>  _
        Function ObtenirSystemeAsync(ByVal identifiantSysteme As String) As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Systeme)
        
        ''' <summary>
        ''' Takes no filter, so any narrowing of the returned Tag array happens on the caller's
        ''' side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirTags", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirTagsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirTagsIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirTagsSystemeIrisExceptionF"& _
            "ault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirTags() As PrototypeServiceIris.ServiceIris.Tag()
        
        ''' <summary>
        ''' Shares ObtenirTags's Action and ReplyAction, and therefore runs the same server
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirTags", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirTagsResponse")>  _
        Function ObtenirTagsAsync() As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Tag())
        
        ''' <summary>
        ''' The specialty identifier is a plain Integer. Nothing in this contract ties it at compile
        ''' time to an entry returned by ObtenirSpecialites.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirPrecisionsPourSpecialite", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirPrecisionsPourSpecialiteResponse"& _
            ""),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirPrecisionsPourSpecialiteIrisE"& _
            "xceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirPrecisionsPourSpecialiteSy"& _
            "stemeIrisExceptionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirPrecisionsPourSpecialite(ByVal identifiantSpecialite As Integer) As PrototypeServiceIris.ServiceIris.Precision()
        
        ''' <summary>
        ''' Returns the same Precision array as the sync form. The ReplyAction is again built from
        ''' joined pieces and must stay identical to that form's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirPrecisionsPourSpecialite", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirPrecisionsPourSpecialiteResponse"& _
            "")>  _
        Function ObtenirPrecisionsPourSpecialiteAsync(ByVal identifiantSpecialite As Integer) As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Precision())
        
        ''' <summary>
        ''' No argument narrows the result. ObtenirReservationsPourUtilisateur likewise names no
        ''' user, so neither message carries a user identifier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirUtilisateurs", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirUtilisateursResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirUtilisateursIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirUtilisateursSystemeIrisExc"& _
            "eptionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirUtilisateurs() As PrototypeServiceIris.ServiceIris.Utilisateur()
        
        ''' <summary>
        ''' Paired with ObtenirUtilisateurs by Action. Its declared faults reach the caller when the
        ''' Task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirUtilisateurs", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirUtilisateursResponse")>  _
        Function ObtenirUtilisateursAsync() As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Utilisateur())
        
        ''' <summary>
        ''' ObtenirActivitesSelonTypeActivite filters by an Integer type identifier, whereas
        ''' ObtenirActivites takes no argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirActivitesSelonTypeActivite", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirActivitesSelonTypeActiviteRe"& _
            "sponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirActivitesSelonTypeActiviteIri"& _
            "sExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirActivitesSelonTypeActivit"& _
            "eSystemeIrisExceptionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirActivitesSelonTypeActivite(ByVal identifiantTypeActivite As Integer) As PrototypeServiceIris.ServiceIris.Activite()
        
        ''' <summary>
        ''' Takes the same Integer type identifier as its sync form. The element name in the request
        ''' is identifiantTypeActivite, so renaming the parameter changes the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirActivitesSelonTypeActivite", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirActivitesSelonTypeActiviteRe"& _
            "sponse")>  _
        Function ObtenirActivitesSelonTypeActiviteAsync(ByVal identifiantTypeActivite As Integer) As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Activite())
        
        ''' <summary>
        ''' Returns the same Activite element type as ObtenirActivitesSelonTypeActivite. The two
        ''' operations differ in their Action and in the missing type argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirActivites", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirActivitesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirActivitesIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirActivitesSystemeIrisExc"& _
            "eptionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirActivites() As PrototypeServiceIris.ServiceIris.Activite()
        
        ''' <summary>
        ''' Shares ObtenirActivites's Action, so it reaches the same server operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirActivites", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirActivitesResponse")>  _
        Function ObtenirActivitesAsync() As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Activite())
        
        ''' <summary>
        ''' Takes no argument and returns Specialite items. Only an Integer identifier reaches
        ''' ObtenirPrecisionsPourSpecialite, so a caller must take that value from a returned item.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSpecialites", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSpecialitesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSpecialitesIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSpecialitesSystemeIrisExce"& _
            "ptionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirSpecialites() As PrototypeServiceIris.ServiceIris.Specialite()
        
        ''' <summary>
        ''' Shares ObtenirSpecialites's Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSpecialites", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirSpecialitesResponse")>  _
        Function ObtenirSpecialitesAsync() As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Specialite())
        
        ''' <summary>
        ''' The return type is fully qualified because Type alone can be read as System.Type where
        ''' System is imported. Shortening it risks binding to the wrong type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirTypes", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirTypesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirTypesIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirTypesSystemeIrisExceptionF"& _
            "ault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirTypes() As PrototypeServiceIris.ServiceIris.Type()
        
        ''' <summary>
        ''' Keeps the same full qualification of Type as the sync form, for the same reason.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirTypes", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirTypesResponse")>  _
        Function ObtenirTypesAsync() As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Type())
        
        ''' <summary>
        ''' Here the IrisException fault Action is the one split across pieces, with the break
        ''' inside the word Fault. The joined text must read ObtenirInstallationsIrisExceptionFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirInstallations", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirInstallationsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirInstallationsIrisExceptionF"& _
            "ault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirInstallationsSystemeIris"& _
            "ExceptionFault", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirInstallations() As PrototypeServiceIris.ServiceIris.Installation()
        
        ''' <summary>
        ''' Paired with ObtenirInstallations by Action. Like every Async form in this interface, it
        ''' declares no FaultContractAttribute of its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirInstallations", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirInstallationsResponse")>  _
        Function ObtenirInstallationsAsync() As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Installation())
        
        ''' <summary>
        ''' Ruis is used as it stands, both as the operation name and as the element type of the
        ''' returned array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirRuis", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirRuisResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirRuisIrisExceptionFault", Name:="IrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"),  _
         System.ServiceModel.FaultContractAttribute(GetType(SystemeIrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirRuisSystemeIrisExceptionFa"& _
            "ult", Name:="SystemeIrisException", [Namespace]:="http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions")>  _
        Function ObtenirRuis() As PrototypeServiceIris.ServiceIris.Ruis()
        
        ''' <summary>
        ''' The last pair of the contract. An operation added after it needs both a sync and an
        ''' Async form with identical Action strings that start with the contract Namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirRuis", ReplyAction:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirRuisResponse")>  _
        Function ObtenirRuisAsync() As System.Threading.Tasks.Task(Of PrototypeServiceIris.ServiceIris.Ruis())
        
    End Interface
    
    ''' <summary>
    ''' Periodes is a bit mask in which each single day owns one power of two from 1 to 64. Combine
    ''' days with Or and test them with And. FlagsAttribute lets the serializer accept a combination
    ''' that has no member of its own, such as Lundi Or Mercredi (2 + 8 = 10). A bit above 64
    ''' matches no member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Periodes", [Namespace]:="http://irisreservation.ca/services/iris/Periodes"),  _
     System.FlagsAttribute()>  _
    Public Enum Periodes
        
        ''' <summary>
        ''' Aucune is 0 and cannot be detected with And, because x And 0 is always 0. Compare the
        ''' whole value to Aucune instead.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Aucune = 0
        
        ''' <summary>
        ''' Dimanche takes bit 0 and Samedi takes bit 6. Declaration order does not follow bit
        ''' order, since Samedi is declared after JoursSemaine.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Dimanche = 1
        
        ''' <summary>
        ''' Lundi is bit 1. The test (jours And Periodes.Lundi) &lt;&gt; 0 is True for JoursSemaine
        ''' (62 And 2 = 2) and False for JoursFinSemaine (65 And 2 = 0).
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Lundi = 2
        
        ''' <summary>
        ''' Mardi is bit 2 (4). Combine with Or, not +: Mardi Or Mardi stays 4, but Mardi + Mardi =
        ''' 8, which reads as Mercredi.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Mardi = 4
        
        ''' <summary>
        ''' Mercredi is bit 3 (8). Removing one day uses And Not: JoursSemaine And Not Mercredi = 62
        ''' And Not 8 = 54, which leaves Lundi, Mardi, Jeudi and Vendredi.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Mercredi = 8
        
        ''' <summary>
        ''' Jeudi is bit 4 (16). To require every day in a mask, compare (p And mask) = mask. With p
        ''' = 10 and mask = Lundi Or Jeudi = 18, 10 And 18 = 2, which is not 18, so Jeudi is absent.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Jeudi = 16
        
        ''' <summary>
        ''' Vendredi is bit 5 (32), the highest bit inside JoursSemaine.
        ''' JoursSemaine.HasFlag(Vendredi) is True because 62 And 32 = 32.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Vendredi = 32
        
        ''' <summary>
        ''' JoursSemaine is Lundi through Vendredi combined: 2 + 4 + 8 + 16 + 32 = 62. If any
        ''' single-day value changes without this sum being updated, it stops matching the days it
        ''' covers.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        JoursSemaine = 62
        
        ''' <summary>
        ''' Samedi lies outside JoursSemaine (62 And 64 = 0) but inside JoursFinSemaine and
        ''' ChaqueJour. ChaqueJour And Not Samedi = 63 has no member of its own, yet it is still a
        ''' valid combination.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Samedi = 64
        
        ''' <summary>
        ''' JoursFinSemaine is Dimanche Or Samedi: 1 + 64 = 65. These two bits sit at opposite ends
        ''' of the mask, so the value is not a contiguous run of bits the way JoursSemaine is.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        JoursFinSemaine = 65
        
        ''' <summary>
        ''' ChaqueJour sets all seven day bits: 1 + 2 + 4 + 8 + 16 + 32 + 64 = 127. That also equals
        ''' JoursSemaine Or JoursFinSemaine (62 Or 65).
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ChaqueJour = 127
    End Enum
    
    ''' <summary>
    ''' AvecPatient is 0, so a Patient field that is never set is sent as AvecPatient rather than
    ''' left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Patient", [Namespace]:="http://irisreservation.ca/services/iris/Patient")>  _
    Public Enum Patient
        
        ''' <summary>
        ''' Only 0 and 1 are declared. CType of any other Integer to Patient compiles, but gives a
        ''' value the serializer refuses to write.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AvecPatient = 0
        
        ''' <summary>
        ''' The wire form is the member name SansPatient, not the number 1. Renaming the member
        ''' changes what the server receives; renumbering it does not.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SansPatient = 1
    End Enum
    
    ''' <summary>
    ''' IPH323 is 0, so a Protocole field never assigned is sent as "IP/H323". Only the two members
    ''' with a Value have wire text that differs from their name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Protocole", [Namespace]:="http://irisreservation.ca/services/iris/Protocole")>  _
    Public Enum Protocole
        
        ''' <summary>
        ''' The value on the wire is the Value string "IP/H323", not the member name, because a
        ''' slash cannot appear in an identifier. The member can be renamed, but the Value must stay
        ''' exactly as it is.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="IP/H323")>  _
        IPH323 = 0
        
        ''' <summary>
        ''' SIP has no Value, so its member name is its wire text. Renaming it changes the message,
        ''' unlike renaming IPH323 or ISDNH320.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SIP = 1
        
        ''' <summary>
        ''' As with IPH323, the wire form is the Value string "ISDN/H320", not the member name.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute(Value:="ISDN/H320")>  _
        ISDNH320 = 2
    End Enum
    
    ''' <summary>
    ''' ServeurTms numbering starts at 1, and no member has the value 0. A field of this type left
    ''' at its default of 0 matches no EnumMember. The data contract serializer refuses to write
    ''' such a value, so a real member must be assigned before sending.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ServeurTms", [Namespace]:="http://irisreservation.ca/services/iris/ServeurTms")>  _
    Public Enum ServeurTms
        
        ''' <summary>
        ''' The serializer writes member names, so renumbering Laval would not change the wire text.
        ''' Giving any member the value 0 would change what an unset field sends.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Laval = 1
        
        ''' <summary>
        ''' The member name is the wire text, so Montreal must be spelled exactly as the server's
        ''' member is, without an accent.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Montreal = 2
        
        ''' <summary>
        ''' The values 1 through 6 have no gaps, so 1 &lt;= v &lt;= 6, or Enum.IsDefined, confirms
        ''' that an Integer can be sent before it is cast to ServeurTms.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Sherbrooke = 3
        
        ''' <summary>
        ''' UniversiteLaval (4) and Laval (1) are separate members. A string test such as
        ''' Contains("Laval") on the name matches both.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UniversiteLaval = 4
        
        ''' <summary>
        ''' Enum.Parse on "PontNational" gives 5. Parsing is case-sensitive unless the ignoreCase
        ''' argument is True.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PontNational = 5
        
        ''' <summary>
        ''' McGill is the highest value. A name the server sends that this enum lacks cannot be read
        ''' into it, so the reply fails to deserialize.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        McGill = 6
    End Enum
    
    ''' <summary>
    ''' PresenceContinue is 0, so it is what an unset field of this type sends.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ModeAffichage", [Namespace]:="http://irisreservation.ca/services/iris/ModeAffichage")>  _
    Public Enum ModeAffichage
        
        ''' <summary>
        ''' Values run from 0 to 2 without gaps. As with the other enums here, the names, not these
        ''' numbers, are what crosses the wire.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PresenceContinue = 0
        
        ''' <summary>
        ''' Enum.IsDefined(GetType(ModeAffichage), 3) is False. Any cast value above 2 cannot be
        ''' sent.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AmeliorationPresenceContinue = 1
        
        ''' <summary>
        ''' CommutationVocale is the last member. Its name, not the number 2, is what the server
        ''' receives.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        CommutationVocale = 2
    End Enum
    
    ''' <summary>
    ''' PreTest values are 0, then 5 through 30 in steps of 5, each equal to the number in its name
    ''' (Min15 = 15). Arithmetic on these values is only sendable when it lands on one of those
    ''' seven numbers; 35, for example, has no member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PreTest", [Namespace]:="http://irisreservation.ca/services/iris/PreTest")>  _
    Public Enum PreTest
        
        ''' <summary>
        ''' PreTest has no FlagsAttribute, so Or gives no real combination. Min05 Or Min10 = 15 only
        ''' happens to land on Min15, and Min10 Or Min20 = 30 lands on Min30.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Aucune = 0
        
        ''' <summary>
        ''' CType(5, PreTest) gives Min05. CType(7, PreTest) gives an unnamed value 7 that compiles
        ''' but cannot be serialized.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Min05 = 5
        
        ''' <summary>
        ''' Min10 is twice Min05 in value, so Min05 * 2 lands on a member. Min05 * 3 = 15 does too,
        ''' but that holds only up to 30.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Min10 = 10
        
        ''' <summary>
        ''' Min15 is the midpoint of the range, and Enum.GetValues returns the members in value
        ''' order, from Aucune through Min30.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Min15 = 15
        
        ''' <summary>
        ''' Subtraction stays sendable while it lands on a multiple of 5 from 0 to 30. For example,
        ''' Min20 - Min15 = 5 = Min05.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Min20 = 20
        
        ''' <summary>
        ''' Min25 - Min30 = -5 has no member. A negative result is no more sendable than a value
        ''' above 30.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Min25 = 25
        
        ''' <summary>
        ''' Min30 is the largest member. Min30 - Min05 = 25 lands on Min25, while Min30 + Min10 = 40
        ''' has none.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Min30 = 30
    End Enum
    
    ''' <summary>
    ''' Only Aucune is declared, so 0 is the one value this client can send. A reply holding any
    ''' other name for this type fails to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Accessibilite", [Namespace]:="http://irisreservation.ca/services/iris/Accessibilite")>  _
    Public Enum Accessibilite
        
        ''' <summary>
        ''' An unset Accessibilite field already holds Aucune, so assigning it explicitly sends the
        ''' same message.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Aucune = 0
    End Enum
    
    ''' <summary>
    ''' The DataContract Name is set explicitly, so renaming the VB enum leaves the wire name
    ''' TypeConnexion unchanged. The Namespace is specific to this type and must match the server's
    ''' exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeConnexion", [Namespace]:="http://irisreservation.ca/services/iris/TypeConnexion")>  _
    Public Enum TypeConnexion
        
        ''' <summary>
        ''' The member is spelled Aucun here but Aucune in Accessibilite and Direction. Each
        ''' spelling is wire text, so the two cannot be swapped.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Aucun = 0
    End Enum
    
    ''' <summary>
    ''' Like the other single-member enums, every field of this type can carry only 0. Any other
    ''' cast value stops the serializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypePositionInstance", [Namespace]:="http://irisreservation.ca/services/iris/TypePositionInstance")>  _
    Public Enum TypePositionInstance
        
        ''' <summary>
        ''' Aucun, with no final e, matches TypeConnexion's spelling. Since the name is what is
        ''' sent, a change in case or ending breaks the exchange.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Aucun = 0
    End Enum
    
    ''' <summary>
    ''' Declares only Aucun (0), so no other TypeFin value is sendable. CType(1, TypeFin) compiles
    ''' but cannot be written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeFin", [Namespace]:="http://irisreservation.ca/services/iris/TypeFin")>  _
    Public Enum TypeFin
        
        ''' <summary>
        ''' The only member, and the default, so a TypeFin field always sends Aucun whether or not
        ''' it is set.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Aucun = 0
    End Enum
    
    ''' <summary>
    ''' The namespace ends in /TypeFrequence, following the pattern of every enum here, each with
    ''' its own namespace instead of the interface's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeFrequence", [Namespace]:="http://irisreservation.ca/services/iris/TypeFrequence")>  _
    Public Enum TypeFrequence
        
        ''' <summary>
        ''' A reply that carries any name other than Aucun for this type cannot be read into this
        ''' enum.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Aucun = 0
    End Enum
    
    ''' <summary>
    ''' Spelled with the feminine Aucune, like Accessibilite. Any code that builds member names as
    ''' strings must use each enum's exact spelling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Direction", [Namespace]:="http://irisreservation.ca/services/iris/Direction")>  _
    Public Enum Direction
        
        ''' <summary>
        ''' The single member is 0. Enum.IsDefined(GetType(Direction), 1) is False, so 1 cannot be
        ''' sent.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Aucune = 0
    End Enum
    
    ''' <summary>
    ''' TypeSysteme holds only Aucun. Its DataContract Name and Namespace both end in TypeSysteme
    ''' and must stay paired with the server's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeSysteme", [Namespace]:="http://irisreservation.ca/services/iris/TypeSysteme")>  _
    Public Enum TypeSysteme
        
        ''' <summary>
        ''' Every TypeSysteme value is therefore Aucun. Only 0 passes Enum.IsDefined, so only the
        ''' default can be sent.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Aucun = 0
    End Enum
    
    ''' <summary>
    ''' The last enum here, also limited to its zero member. The explicit Name keeps the wire name
    ''' DomaineActiveDirectory even if the VB type is renamed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DomaineActiveDirectory", [Namespace]:="http://irisreservation.ca/services/iris/DomaineActiveDirectory")>  _
    Public Enum DomaineActiveDirectory
        
        ''' <summary>
        ''' Aucun is 0, so both an unset field and an explicit assignment send this same name.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Aucun = 0
    End Enum
End Namespace

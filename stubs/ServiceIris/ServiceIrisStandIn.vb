' Stand-in for the IRIS booking service, which can't be had here. It serves, over SOAP on the
' address of the program's client endpoint, only the operations that AccesServiceIris calls, and
' keeps its bookings in memory. Its reference data comes from DonneesServiceIris.txt.

''' <summary>
''' The part of the service contract that the program calls. Names and namespace are those of
''' ServiceIris.IServiceIris, so the actions and the messages are the same; the fault actions are
''' written out, as Mono's default for them differs from the client's.
''' </summary>
<ServiceContract(Name:="IServiceIris", [Namespace]:="http://irisreservation.ca/services/iris/")>
Public Interface IServiceIris

    <OperationContract, FaultContract(GetType(ServiceIris.IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/AjouterIrisExceptionFault",
                                      Name:="IrisException", [Namespace]:=ServiceIrisStandIn.EspaceNomsExceptions)>
    Function Ajouter(reservation As ServiceIris.Reservation, fuseauHoraire As ServiceIris.FuseauHoraire) As ServiceIris.Reservation()

    <OperationContract, FaultContract(GetType(ServiceIris.IrisException), Action:="http://irisreservation.ca/services/iris/IServiceIris/ObtenirReservationsPourSystemesIrisExceptionFault",
                                      Name:="IrisException", [Namespace]:=ServiceIrisStandIn.EspaceNomsExceptions)>
    Function ObtenirReservationsPourSystemes(identifiantsSysteme() As String, dateDebut As Date, dateFin As Date) As ServiceIris.Reservation()

    <OperationContract>
    Function ObtenirTypes() As ServiceIris.Type()

    <OperationContract>
    Function ObtenirSpecialites() As ServiceIris.Specialite()

    <OperationContract>
    Function ObtenirActivites() As ServiceIris.Activite()

    <OperationContract>
    Function ObtenirInstallations() As ServiceIris.Installation()

    <OperationContract>
    Function ObtenirSystemes() As ServiceIris.Systeme()
End Interface

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class ServiceIrisStandIn
    Implements IServiceIris

    Public Const EspaceNomsExceptions As String = "http://schemas.datacontract.org/2004/07/VALTAREX.QUANONEX.IRIS.Service.Exceptions"

    ' The most system identifiers that one search may hold.
    Private Const NombreMaximalSystemeRecherche As Integer = 25

    Private ReadOnly _listeRuis As New List(Of ServiceIris.Ruis)
    Private ReadOnly _listeInstallation As New List(Of ServiceIris.Installation)
    Private ReadOnly _listeSysteme As New List(Of ServiceIris.Systeme)
    Private ReadOnly _listeType As New List(Of ServiceIris.Type)
    Private ReadOnly _listeActivite As New List(Of ServiceIris.Activite)
    Private ReadOnly _listeSpecialite As New List(Of ServiceIris.Specialite)
    Private ReadOnly _listeReservation As New List(Of ServiceIris.Reservation)

    Public Shared Sub Main()
        Dim service As New ServiceIrisStandIn(File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DonneesServiceIris.txt")))

        Using hote = Heberger(service)
            Console.WriteLine("Service IRIS de remplacement à l'écoute sur " & hote.Description.Endpoints(0).Address.ToString())
            Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End Using
    End Sub

    ''' <summary>
    ''' Opens the service on the address of the client endpoint in this process's configuration.
    ''' </summary>
    Public Shared Function Heberger(service As ServiceIrisStandIn) As ServiceHost
        Dim sectionClient = CType(Configuration.ConfigurationManager.GetSection("system.serviceModel/client"), Configuration.ClientSection)
        Dim hote As New ServiceHost(service)

        hote.AddServiceEndpoint(GetType(IServiceIris), New BasicHttpBinding(), sectionClient.Endpoints(0).Address)
        hote.Open()

        Return hote
    End Function

    ''' <summary>
    ''' Reads the reference data, one item a line: ruis, installation, systeme, type, activite or
    ''' specialite, then its fields separated by ";". Empty lines and lines that begin with # are
    ''' skipped.
    ''' </summary>
    Public Sub New(lignes As IEnumerable(Of String))
        For Each ligne In lignes
            If ligne.Trim() = "" OrElse ligne.StartsWith("#") Then Continue For

            Dim champs = ligne.Split(";"c)
            Select Case champs(0)
                Case "ruis"
                    _listeRuis.Add(New ServiceIris.Ruis With {.Identifiant = CInt(champs(1)), .Nom = champs(2)})
                Case "installation"
                    _listeInstallation.Add(New ServiceIris.Installation With {.Identifiant = CInt(champs(1)), .Nom = champs(2),
                                                                              .Ruis = _listeRuis.First(Function(x) x.Identifiant = CInt(champs(3)))})
                Case "systeme"
                    _listeSysteme.Add(New ServiceIris.Systeme With {.Identifiant = champs(1), .Nom = champs(2),
                                                                    .Installation = _listeInstallation.First(Function(x) x.Identifiant = CInt(champs(3)))})
                Case "type"
                    _listeType.Add(New ServiceIris.Type With {.Identifiant = CInt(champs(1)), .Nom = champs(2)})
                Case "activite"
                    _listeActivite.Add(New ServiceIris.Activite With {.Identifiant = CInt(champs(1)), .Nom = champs(2)})
                Case "specialite"
                    _listeSpecialite.Add(New ServiceIris.Specialite With {.Identifiant = CInt(champs(1)), .Nom = champs(2)})
                Case Else
                    Throw New InvalidDataException("Ligne de données inconnue : " & ligne)
            End Select
        Next
    End Sub

    Public Function Ajouter(reservation As ServiceIris.Reservation, fuseauHoraire As ServiceIris.FuseauHoraire) As ServiceIris.Reservation() Implements IServiceIris.Ajouter
        If String.IsNullOrEmpty(reservation.Titre) Then
            Throw CreerRefus(1, "La réservation n'a pas de titre.")
        End If

        If reservation.DateFin <= reservation.DateDebut Then
            Throw CreerRefus(2, "La fin de la réservation doit suivre son début.")
        End If

        Dim installation = _listeInstallation.FirstOrDefault(Function(x) reservation.InstallationOrganisateur IsNot Nothing AndAlso
                                                                          x.Identifiant = reservation.InstallationOrganisateur.Identifiant)
        If installation Is Nothing Then
            Throw CreerRefus(3, "L'installation organisatrice est inconnue.")
        End If

        If reservation.Systemes Is Nothing Then reservation.Systemes = {}
        For Each unSysteme In reservation.Systemes
            If Not _listeSysteme.Any(Function(x) x.Identifiant = unSysteme.Identifiant) Then
                Throw CreerRefus(4, "Le système " & unSysteme.Identifiant & " est inconnu.")
            End If
        Next

        reservation.IdentifiantReservationPublic = _listeReservation.Count + 1
        reservation.InstallationOrganisateur = installation
        If reservation.ConferencesTms Is Nothing Then reservation.ConferencesTms = {}
        _listeReservation.Add(reservation)

        Return Repondre("Ajouter, identifiant " & reservation.IdentifiantReservationPublic, {reservation})
    End Function

    Public Function ObtenirReservationsPourSystemes(identifiantsSysteme() As String, dateDebut As Date, dateFin As Date) As ServiceIris.Reservation() Implements IServiceIris.ObtenirReservationsPourSystemes
        If identifiantsSysteme.Length > NombreMaximalSystemeRecherche Then
            Throw CreerRefus(5, "Une recherche compte au plus " & NombreMaximalSystemeRecherche & " systèmes.")
        End If

        Return Repondre("ObtenirReservationsPourSystemes",
                        _listeReservation.Where(Function(x) x.DateDebut < dateFin AndAlso x.DateFin > dateDebut AndAlso
                                                            x.Systemes.Any(Function(s) identifiantsSysteme.Contains(s.Identifiant))).ToArray())
    End Function

    Public Function ObtenirTypes() As ServiceIris.Type() Implements IServiceIris.ObtenirTypes
        Return Repondre("ObtenirTypes", _listeType.ToArray())
    End Function

    Public Function ObtenirSpecialites() As ServiceIris.Specialite() Implements IServiceIris.ObtenirSpecialites
        Return Repondre("ObtenirSpecialites", _listeSpecialite.ToArray())
    End Function

    Public Function ObtenirActivites() As ServiceIris.Activite() Implements IServiceIris.ObtenirActivites
        Return Repondre("ObtenirActivites", _listeActivite.ToArray())
    End Function

    Public Function ObtenirInstallations() As ServiceIris.Installation() Implements IServiceIris.ObtenirInstallations
        Return Repondre("ObtenirInstallations", _listeInstallation.ToArray())
    End Function

    Public Function ObtenirSystemes() As ServiceIris.Systeme() Implements IServiceIris.ObtenirSystemes
        Return Repondre("ObtenirSystemes", _listeSysteme.ToArray())
    End Function

    Private Shared Function Repondre(Of T)(operation As String, resultat As T()) As T()
        Console.WriteLine(operation & " : " & resultat.Length & " élément(s)")
        Return resultat
    End Function

    Private Shared Function CreerRefus(code As Integer, message As String) As FaultException(Of ServiceIris.IrisException)
        Return New FaultException(Of ServiceIris.IrisException)(New ServiceIris.IrisException With {.Code = code, .Message = message}, message)
    End Function
End Class

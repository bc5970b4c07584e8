' Fetches reservations from the ServiceIris web service through a single shared AccesServiceIris
' and prints them to the console. Main first submits one fixed test reservation, then runs a
' system query whose result is not used, then prints every reservation in a time window for the
' installations of one Ruis. That last path goes from installations to that Ruis's installations,
' then to their systems, then to reservations fetched in blocks of system identifiers and merged
' without duplicates. Type, activity and specialty names come from reference lists loaded once and
' looked up by identifier. Every helper reads _accesServiceIris, so Main must assign it before
' calling any of them.
Imports System.ServiceModel

Public Class ModulePrincipal

    Private Const IdentifiantRuisLaval As Integer = 1
    Private Const IdentifiantRuisMontreal As Integer = 2
    Private Const IdentifiantRuisSherbrooke As Integer = 3
    Private Const IdentifiantRuisMcGill As Integer = 4

    Private Const NombreMaximalSystemePermisRecherche As Integer = 25

    ''' <summary>
    ''' The organizer installation and the system used by the test reservation in
    ''' AjoutReservationIris.
    ''' </summary>
    Private Const IdentifiantEtablissement As Integer = 35
    Private Const IdentifiantSystemeExistant As String = "12-CH-HDL-521"
    Private Shared _accesServiceIris As AccesServiceIris

    ''' <summary>
    ''' The catch order matters: both typed FaultException handlers derive from Exception, so they
    ''' must come before the general handler or they would never be reached.
    ''' </summary>
    Public Shared Sub Main()
        Try
            _accesServiceIris = New AccesServiceIris
            AjoutReservationIris()
            ObtenirReservationsPourSysteme()
            ' The window runs from one hour before now to three hours after, in UTC.
            AlimenterBaseDonnees(Date.UtcNow.AddHours(-1), Date.UtcNow.AddHours(3))

        Catch ex As FaultException(Of ServiceIris.IrisException)
            Console.WriteLine("Code:" & ex.Detail.Code)
            Console.WriteLine("Message:" & ex.Detail.Message)

        Catch ex As FaultException(Of ServiceIris.SystemeIrisException)
            Console.WriteLine("Code:" & ex.Detail.Code)
            Console.WriteLine("Message:" & ex.Detail.Message)

        Catch ex As Exception
            Console.WriteLine(ex.ToString())
        End Try
    End Sub

    Private Shared Sub AlimenterBaseDonnees(dateDebut As Date, dateFin As Date)
        Dim listeReservation = ObtenirListeReservationPourRuisMcGill(dateDebut, dateFin)
        ' The three reference lists are loaded once here rather than once per reservation, then
        ' passed to every EcrireReservationEnSortie call.
        Dim listeType = _accesServiceIris.ObtenirListeType()
        Dim listeSpecialite = _accesServiceIris.ObtenirListeSpecialite()
        Dim listeActivite = _accesServiceIris.ObtenirListeActivite()

        For Each uneReservationIris In listeReservation
            EcrireReservationEnSortie(uneReservationIris, listeType, listeSpecialite, listeActivite)
        Next
    End Sub

    Private Shared Sub AjoutReservationIris()
        ' The start and end are derived from one captured instant, so the booking always lasts
        ' exactly one hour and begins one hour after its creation date.
        Dim dateCreation = Date.UtcNow
        Dim reservation = New ServiceIris.Reservation() With {
                             .Titre = "TITRE_DE_LA_RÉSERVATION",
                             .Type = 2,
                             .IdentifiantActivite = 1,
                             .IdentifiantSpecialite = 1,
                             .InstallationOrganisateur = New ServiceIris.Installation() With {
                                    .Identifiant = IdentifiantEtablissement
                                 },
                            .DateCreation = dateCreation,
                            .DateDebut = dateCreation.AddHours(1),
                            .DateFin = dateCreation.AddHours(2),
                             .Systemes = {ObtenirSystemeExistant()}
                         }

        ' The dates above are UTC values, while the call also passes the Est time zone.
        Dim identifiantReservation = _accesServiceIris.Ajouter(reservation, ServiceIris.FuseauHoraire.Est)
    End Sub

    Private Shared Sub ObtenirReservationsPourSysteme()
        Dim dateCourant = Date.UtcNow
        ' The service takes a list of system identifiers, so the single existing system is wrapped
        ' in a one-element list.
        Dim listeIdentifiantSysteme As New List(Of String)({IdentifiantSystemeExistant})

        Dim listeReservation = _accesServiceIris.ObtenirReservationsPourSystemes(listeIdentifiantSysteme,
                                                                                 dateCourant.AddHours(-1),
                                                                                 dateCourant.AddHours(3))
    End Sub

    Private Shared Function ObtenirSystemeExistant() As ServiceIris.SystemeParticipant
        Return New ServiceIris.SystemeParticipant() With {
              .Identifiant = IdentifiantSystemeExistant
        }
    End Function

    Private Shared Sub EcrireReservationEnSortie(reservation As ServiceIris.Reservation,
                                                 listeType As IEnumerable(Of ServiceIris.Type),
                                                 listeSpecialite As IEnumerable(Of ServiceIris.Specialite),
                                                 listeActivite As IEnumerable(Of ServiceIris.Activite))
        Console.WriteLine("DEBUT RÉSERVATION")


        ' Precisions may be Nothing, so it is checked first; ConferencesTms is iterated with no
        ' such check.
        If reservation.Precisions IsNot Nothing Then
            For Each unePrecision In reservation.Precisions
                Console.WriteLine("Précision: " & unePrecision.Nom)
            Next
        End If

        Console.WriteLine("No IRIS: " & reservation.IdentifiantReservationPublic)
        Console.WriteLine("No Pont National: " & If(reservation.IdentifiantPontNational.HasValue, reservation.IdentifiantPontNational.Value.ToString(), "NULL"))

        ' Any ServeurTms value that is not listed below matches no Case, so that conference prints
        ' nothing.
        For Each uneConference In reservation.ConferencesTms
            Select Case uneConference.IdentifiantServeurTms
                Case ServiceIris.ServeurTms.Laval
                    Console.WriteLine("No Réservation TMS Laval: " & uneConference.IdentifiantTms)
                Case ServiceIris.ServeurTms.McGill
                    Console.WriteLine("No Réservation TMS McGill: " & uneConference.IdentifiantTms)
                Case ServiceIris.ServeurTms.Montreal
                    Console.WriteLine("No Réservation TMS Montréal: " & uneConference.IdentifiantTms)
                Case ServiceIris.ServeurTms.PontNational
                    Console.WriteLine("No Réservation TMS Pont National: " & uneConference.IdentifiantTms)
                Case ServiceIris.ServeurTms.Sherbrooke
                    Console.WriteLine("No Réservation TMS Sherbrooke: " & uneConference.IdentifiantTms)
                Case ServiceIris.ServeurTms.UniversiteLaval
                    Console.WriteLine("No Réservation TMS Université Laval: " & uneConference.IdentifiantTms)
            End Select
        Next

        Console.WriteLine("Date début: " & reservation.DateDebut.ToString())
        Console.WriteLine("Date fin: " & reservation.DateFin.ToString())

        Console.WriteLine("Nom Installation Organisateur: " & reservation.InstallationOrganisateur.Nom)

        Console.WriteLine("NombrePatient: " & If(reservation.NombrePatient.HasValue, reservation.NombrePatient.Value.ToString(), "NULL"))

        ' First throws InvalidOperationException when no list entry matches the identifier; Main's
        ' general handler then catches it, and no later reservations are printed.
        Console.WriteLine("Nom Type: " & listeType.First(Function(x) x.Identifiant = reservation.Type).Nom)

        Console.WriteLine("Nom Activité: " & listeActivite.First(Function(x) x.Identifiant = reservation.IdentifiantActivite).Nom)

        Console.WriteLine("Nom Spécialité: " & listeSpecialite.First(Function(x) x.Identifiant = reservation.IdentifiantSpecialite).Nom)

        Console.WriteLine("Titre réservation: " & reservation.Titre)

        Console.WriteLine("FIN RÉSERVATION")

    End Sub

    ''' <summary>
    ''' Each stage returns the empty list as soon as it finds nothing: no installations, no
    ''' installations for this Ruis, or no systems on them. Reservations are queried only when there
    ''' is at least one system.
    ''' </summary>
    Private Shared Function ObtenirListeReservationPourRuisMcGill(dateDebut As Date, dateFin As Date) As IEnumerable(Of ServiceIris.Reservation)
        Dim listeInstallation = _accesServiceIris.ObtenirListeInstallation()

        Dim listeReservation As New List(Of ServiceIris.Reservation)

        If listeInstallation.Any Then
            Dim listeInstallationMcGill As List(Of ServiceIris.Installation) = ObtenirListeInstallationPourRuis(listeInstallation, IdentifiantRuisMcGill)

            If listeInstallationMcGill.Any() Then
                Dim listeSystemeCorrespondant = ObtenirListeSystemeSelonListeInstallation(listeInstallationMcGill)

                If listeSystemeCorrespondant.Any() Then
                    listeReservation = ObtenirListeReservationPourSystemeEnBloc(listeSystemeCorrespondant.Select(Function(systeme) systeme.Identifiant).ToList(), dateDebut, dateFin)
                End If
            End If
        End If

        Return listeReservation
    End Function

    ''' <summary>
    ''' The identifiers are sent in blocks of at most NombreMaximalSystemePermisRecherche (25), one
    ''' service call per block. The results are then concatenated and deduplicated, because the same
    ''' reservation can appear in more than one block's results.
    ''' </summary>
    Private Shared Function ObtenirListeReservationPourSystemeEnBloc(listeIdentifiantSysteme As List(Of String), dateDebut As Date, dateFin As Date) As List(Of ServiceIris.Reservation)
        Dim listeBloc = ScinderListeIdentifiantSystemeEnBloc(listeIdentifiantSysteme, NombreMaximalSystemePermisRecherche)

        Dim listeComplete As New List(Of ServiceIris.Reservation)

        For Each unBloc In listeBloc
            listeComplete.AddRange(_accesServiceIris.ObtenirReservationsPourSystemes(unBloc, dateDebut, dateFin))
        Next

        Return EliminerDoublonsReservation(listeComplete)
    End Function

    ''' <summary>
    ''' Keeps the first occurrence of each IdentifiantReservationPublic and preserves the input
    ''' order. Each check scans the whole filtered list, so the cost grows quadratically with the
    ''' number of reservations.
    ''' </summary>
    Private Shared Function EliminerDoublonsReservation(listeReservation As IEnumerable(Of ServiceIris.Reservation)) As List(Of ServiceIris.Reservation)
        Dim listeFiltre As New List(Of ServiceIris.Reservation)

        For Each uneReservation In listeReservation
            If Not listeFiltre.Any(Function(x) x.IdentifiantReservationPublic = uneReservation.IdentifiantReservationPublic) Then
                listeFiltre.Add(uneReservation)
            End If
        Next

        Return listeFiltre
    End Function

    ''' <summary>
    ''' A block is closed only when the next identifier does not fit. For example, 60 identifiers
    ''' with a block size of 25 give blocks of 25, 25 and 10, and 50 identifiers give two full
    ''' blocks.
    ''' </summary>
    Private Shared Function ScinderListeIdentifiantSystemeEnBloc(listeIdentifiantSysteme As IEnumerable(Of String), tailleBloc As Integer) As IEnumerable(Of List(Of String))
        Dim listeEnsemble As New List(Of List(Of String))

        Dim ensemble As New List(Of String)
        For Each identifiantSysteme In listeIdentifiantSysteme
            If ensemble.Count < tailleBloc Then
                ensemble.Add(identifiantSysteme)
            Else
                listeEnsemble.Add(ensemble)

                ' The identifier that overflowed the full block becomes the first element of the
                ' new block, so no identifier is lost.
                ensemble = New List(Of String)({identifiantSysteme})
            End If
        Next

        ' This adds the final partial block; it also makes an empty input return an empty list
        ' rather than a list holding one empty block.
        If ensemble.Any() Then
            listeEnsemble.Add(ensemble)
        End If

        Return listeEnsemble
    End Function

    Private Shared Function ObtenirListeInstallationPourRuis(listeInstallation As IEnumerable(Of ServiceIris.Installation), identifiantRuis As Integer) As List(Of ServiceIris.Installation)
        ' Each installation's Ruis is dereferenced for the comparison.
        Return (From x In listeInstallation Where x.Ruis.Identifiant = identifiantRuis).ToList()
    End Function

    Private Shared Function ObtenirListeSystemeSelonListeInstallation(listeInstallation As List(Of ServiceIris.Installation)) As List(Of ServiceIris.Systeme)
        ' Loads every system from the service and filters them locally, so the cost does not
        ' depend on how few installations were given.
        Dim listeCumulativeSysteme = _accesServiceIris.ObtenirToutSystemeIris()

        Return ObtenirListeSystemeSelonInstallation(listeCumulativeSysteme,
                                                    listeInstallation.Select(Function(installation) installation.Identifiant).ToList())
    End Function

    Private Shared Function ObtenirListeSystemeSelonInstallation(listeSysteme As List(Of ServiceIris.Systeme),
                                                                 listeIdentifiantInstallation As List(Of Integer)) As List(Of ServiceIris.Systeme)
        Dim listeSystemeFiltree As New List(Of ServiceIris.Systeme)

        For Each unSysteme In listeSysteme

            ' Contains is a linear search of the identifier list, and it runs once for each
            ' system.
            If listeIdentifiantInstallation.Contains(unSysteme.Installation.Identifiant) Then
                listeSystemeFiltree.Add(unSysteme)
            End If

        Next

        Return listeSystemeFiltree
    End Function
End Class

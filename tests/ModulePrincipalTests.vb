''' <summary>
''' Each test hosts the stand-in of the IRIS service on the address of this assembly's App.config,
''' runs ModulePrincipal.Main and reads what it prints. The tests share that port and the console,
''' so they stay in this one class, whose tests xunit runs one after another.
''' </summary>
Public Class ModulePrincipalTests

    ''' <summary>
    ''' Compared with Installation.Ruis.Identifiant of the systems read from DonneesServiceIris.txt,
    ''' so these values must match the ruis lines of that file.
    ''' </summary>
    Private Const IdentifiantRuisMontreal As Integer = 2
    Private Const IdentifiantRuisMcGill As Integer = 4

    ''' <summary>
    ''' Starts with no bookings, so the one booking found afterwards can only be the one Main added
    ''' over SOAP.
    ''' </summary>
    <Fact>
    Public Sub MainAjouteLaReservationEtLaRetrouve()
        Dim service As New ServiceIrisStandIn(LireDonnees())
        ' Taken before Main runs so that the asserted start time can be bounded: it must lie
        ' between avant plus one hour and the time of the check plus one hour.
        Dim avant = Date.UtcNow

        Dim sortie = ExecuterMain(service)

        Dim reservation = Assert.Single(service.ObtenirReservationsPourSystemes({"12-CH-HDL-521"}, Date.MinValue, Date.MaxValue))
        Assert.Equal("TITRE_DE_LA_RÉSERVATION", reservation.Titre)
        Assert.Equal(2, reservation.Type)
        Assert.Equal(1, reservation.IdentifiantActivite)
        Assert.Equal(1, reservation.IdentifiantSpecialite)
        Assert.Equal(35, reservation.InstallationOrganisateur.Identifiant)
        Assert.InRange(reservation.DateDebut, avant.AddHours(1), Date.UtcNow.AddHours(1))
        Assert.Equal(reservation.DateDebut.AddHours(1), reservation.DateFin)

        Assert.Equal(1, Occurrences(sortie, "Titre réservation: TITRE_DE_LA_RÉSERVATION"))
        Assert.Contains("Nom Installation Organisateur: Centre hospitalier du Mont-Royal", sortie)
        Assert.Contains("Nom Type: Administrative", sortie)
        Assert.Contains("Nom Activité: Consultation", sortie)
        Assert.Contains("Nom Spécialité: Cardiologie", sortie)
        Assert.Contains("No Pont National: NULL", sortie)
        Assert.Contains("NombrePatient: NULL", sortie)
    End Sub

    <Fact>
    Public Sub MainEcritChaqueReservationDuRuisMcGillUneFois()
        Dim service As New ServiceIrisStandIn(LireDonnees())
        Dim systemes = service.ObtenirSystemes()
        ' Keeps the order of the data file, which must hold at least 28 systems of this ruis,
        ' since index 27 is used below.
        Dim systemesMcGill = systemes.Where(Function(x) x.Installation.Ruis.Identifiant = IdentifiantRuisMcGill).Select(Function(x) x.Identifiant).ToList()
        Dim systemeMontreal = systemes.First(Function(x) x.Installation.Ruis.Identifiant = IdentifiantRuisMontreal).Identifiant
        Dim debut = Date.UtcNow.AddMinutes(30)

        ' The program asks for McGill's systems in blocks of 25: index 25 falls in the second.
        service.Ajouter(NouvelleReservation("Second bloc", debut, systemesMcGill(25)), ServiceIris.FuseauHoraire.Est)
        ' Has one system in each block of 25, so the single occurrence asserted later shows that a
        ' booking found by both searches is written only once.
        service.Ajouter(NouvelleReservation("Deux blocs", debut, systemesMcGill(1), systemesMcGill(27)), ServiceIris.FuseauHoraire.Est)
        Dim reservationTms = NouvelleReservation("Conférences TMS", debut, systemesMcGill(2))
        reservationTms.NombrePatient = 3
        reservationTms.ConferencesTms = {New ServiceIris.Conference With {.IdentifiantServeurTms = ServiceIris.ServeurTms.McGill, .IdentifiantTms = 1001},
                                         New ServiceIris.Conference With {.IdentifiantServeurTms = ServiceIris.ServeurTms.PontNational, .IdentifiantTms = 1002}}
        service.Ajouter(reservationTms, ServiceIris.FuseauHoraire.Est)
        ' Its only system belongs to another ruis, and the test asserts that it is not written.
        service.Ajouter(NouvelleReservation("Montréal seulement", debut, systemeMontreal), ServiceIris.FuseauHoraire.Est)
        ' Starts five hours after the others, and the test asserts that it is not written; Main's
        ' search window must therefore end before that start.
        service.Ajouter(NouvelleReservation("Hors période", debut.AddHours(5), systemesMcGill(3)), ServiceIris.FuseauHoraire.Est)

        Dim sortie = ExecuterMain(service)

        ' Four bookings: the three above on systems of this ruis plus the one Main adds, which is
        ' why the title loop includes TITRE_DE_LA_RÉSERVATION.
        Assert.Equal(4, Occurrences(sortie, "DEBUT RÉSERVATION"))
        For Each titre In {"Second bloc", "Deux blocs", "Conférences TMS", "TITRE_DE_LA_RÉSERVATION"}
            Assert.Equal(1, Occurrences(sortie, "Titre réservation: " & titre))
        Next
        Assert.Contains("No Réservation TMS McGill: 1001", sortie)
        Assert.Contains("No Réservation TMS Pont National: 1002", sortie)
        Assert.Contains("NombrePatient: 3", sortie)
        Assert.DoesNotContain("Montréal seulement", sortie)
        Assert.DoesNotContain("Hors période", sortie)
    End Sub

    <Fact>
    Public Sub MainEcritLeCodeEtLeMessageDUneFauteDuService()
        ' Dropping the line with that system makes Ajouter refuse Main's booking with code 4, the
        ' check on unknown systems.
        Dim service As New ServiceIrisStandIn(LireDonnees().Where(Function(x) Not x.Contains("12-CH-HDL-521")))

        Dim sortie = ExecuterMain(service)

        Assert.Contains("Code:4", sortie)
        Assert.Contains("Message:Le système 12-CH-HDL-521 est inconnu.", sortie)
        Assert.DoesNotContain("DEBUT RÉSERVATION", sortie)
    End Sub

    <Fact>
    Public Sub MainEcritLErreurQuandLeServiceNeRepondPas()
        ' No host is opened, so nothing listens on the configured address; the output must name
        ' EndpointNotFoundException and must not be written as a service fault with a code.
        Dim sortie = ExecuterMain(Nothing)

        Assert.Contains("EndpointNotFoundException", sortie)
        Assert.DoesNotContain("Code:", sortie)
    End Sub

    Private Shared Function LireDonnees() As String()
        Return File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DonneesServiceIris.txt"))
    End Function

    Private Shared Function NouvelleReservation(titre As String, debut As Date, ParamArray identifiantsSysteme() As String) As ServiceIris.Reservation
        Return New ServiceIris.Reservation With {
            .Titre = titre, .Type = 2, .IdentifiantActivite = 1, .IdentifiantSpecialite = 1,
            .InstallationOrganisateur = New ServiceIris.Installation With {.Identifiant = 35},
            .DateDebut = debut, .DateFin = debut.AddHours(1),
            .Systemes = identifiantsSysteme.Select(Function(x) New ServiceIris.SystemeParticipant With {.Identifiant = x}).ToArray()
        }
    End Function

    ''' <summary>
    ''' Runs Main with the service hosted, or with nothing listening when service is Nothing, and
    ''' returns what was printed meanwhile, the stand-in's own lines among it.
    ''' </summary>
    Private Shared Function ExecuterMain(service As ServiceIrisStandIn) As String
        Dim sortie As New StringWriter()
        Dim sortieOriginale = Console.Out
        Console.SetOut(TextWriter.Synchronized(sortie))
        Try
            If service Is Nothing Then
                ModulePrincipal.Main()
            Else
                ' Heberger opens the host on the first client endpoint of this assembly's
                ' configuration, the same address that Main's client uses; Using closes it so the
                ' next test can open the port again.
                Using hote = ServiceIrisStandIn.Heberger(service)
                    ModulePrincipal.Main()
                End Using
            End If
        Finally
            ' In Finally, so the console is restored even when Main or Heberger throws.
            Console.SetOut(sortieOriginale)
        End Try
        Return sortie.ToString()
    End Function

    Private Shared Function Occurrences(sortie As String, texte As String) As Integer
        ' Counts by splitting. "a X b X" split on "X" gives three pieces, hence two occurrences;
        ' matches that overlap are counted once.
        Return sortie.Split({texte}, StringSplitOptions.None).Length - 1
    End Function
End Class

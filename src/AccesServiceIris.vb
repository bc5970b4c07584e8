''' <summary>
''' Every call to the IRIS service goes through here. A faulted ServiceIrisClient can't be reused,
''' so each call opens a client of its own, closes it after the call and aborts it when the call
''' throws; the exception reaches the caller as it came.
''' </summary>
Public Class AccesServiceIris

    Public Function Ajouter(reservation As ServiceIris.Reservation, fuseauHoraire As ServiceIris.FuseauHoraire) As Integer
        Return Appeler(Function(client) client.Ajouter(reservation, fuseauHoraire)).First().IdentifiantReservationPublic
    End Function

    Public Function ObtenirReservationsPourSystemes(listeIdentifiantSysteme As List(Of String), dateDebut As Date, dateFin As Date) As List(Of ServiceIris.Reservation)
        Return Appeler(Function(client) client.ObtenirReservationsPourSystemes(listeIdentifiantSysteme.ToArray(), dateDebut, dateFin)).ToList()
    End Function

    Public Function ObtenirListeType() As List(Of ServiceIris.Type)
        Return Appeler(Function(client) client.ObtenirTypes()).ToList()
    End Function

    Public Function ObtenirListeSpecialite() As List(Of ServiceIris.Specialite)
        Return Appeler(Function(client) client.ObtenirSpecialites()).ToList()
    End Function

    Public Function ObtenirListeActivite() As List(Of ServiceIris.Activite)
        Return Appeler(Function(client) client.ObtenirActivites()).ToList()
    End Function

    Public Function ObtenirListeInstallation() As List(Of ServiceIris.Installation)
        Return Appeler(Function(client) client.ObtenirInstallations()).ToList()
    End Function

    Public Function ObtenirToutSystemeIris() As List(Of ServiceIris.Systeme)
        Return Appeler(Function(client) client.ObtenirSystemes()).ToList()
    End Function

    Private Shared Function Appeler(Of T)(appel As Func(Of ServiceIris.ServiceIrisClient, T)) As T
        Dim client As New ServiceIris.ServiceIrisClient()
        Try
            Dim resultat = appel(client)
            client.Close()
            Return resultat
        Catch
            client.Abort()
            Throw
        End Try
    End Function
End Class

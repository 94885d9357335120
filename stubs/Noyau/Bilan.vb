' Stand-in shared by the two calculation engines that cannot be had here (the compiled MATLAB
' kernel cesci_m.exe and TRNSYS): a plain monthly energy balance of a collective solar hot-water
' installation, worked out hour by hour from the weather file that Evredex writes (meteo.txt).
Imports System.Globalization
Imports System.IO

''' <summary>The installation as both engines receive it.</summary>
Public Class Installation
    Public Surface, Eta0, A1, A2, Pente, Azimut, Latitude, TconsECS, TconsAppoint As Double
    ''' <summary>Per dwelling category: count, hot-water use (l/day each), tank loss UA (W/K).</summary>
    Public Nombre(3), Conso(3), UA(3) As Double
End Class

Public Module Bilan

    ' Share of the collector gain that reaches the tanks; the rest is lost in the loop.
    Private Const RendementBoucle As Double = 0.95
    ' Room temperature around the tanks and the tanks' reference storage temperature (°C).
    Private Const TAmbiance As Double = 20
    Private Const TReference As Double = 60

    ''' <summary>
    ''' Reads the hourly rows of a weather file (first line: station and latitude; then hour, day,
    ''' global and diffuse horizontal irradiance, outdoor temperature, humidity, cold water).
    ''' </summary>
    Public Function LireMeteo(ByVal chemin As String) As List(Of Double())
        Dim lignes As New List(Of Double())
        For Each ligne In File.ReadAllLines(chemin).Skip(1)
            If ligne.Trim() = "" Then Continue For
            lignes.Add(ligne.Split(ControlChars.Tab).Select(Function(v) Double.Parse(v, CultureInfo.InvariantCulture)).ToArray())
        Next
        If lignes.Count < 8760 Then Throw New InvalidDataException(chemin & " : " & lignes.Count & " heures au lieu de 8760.")
        Return lignes
    End Function

    ''' <summary>
    ''' Monthly figures (index 0 to 11) and the year (index 12), in kWh, under the names of
    ''' Evredex's Resultat; irr is the irradiation on the collector plane in kWh/m², and
    ''' perte_ref the tanks' losses at the reference temperature. progression gets 0 to 100.
    ''' </summary>
    Public Function Calculer(ByVal inst As Installation, ByVal meteo As List(Of Double()), ByVal progression As Action(Of Integer)) As Dictionary(Of String, Double())
        Dim noms = {"irr", "besoin_ECS_theo", "besoin_ECS_reel", "perte_ballon", "apport_solaire_ballon", "apport_solaire", "appoint_ballon", "perte_tuyaux", "fsol_in", "fsol_out", "EnergieSolaireUtile", "perte_ref"}
        Dim r = noms.ToDictionary(Function(n) n, Function(n) New Double(12) {})
        Dim jours = {31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
        Dim phi = inst.Latitude * Math.PI / 180, beta = inst.Pente * Math.PI / 180, gamma = inst.Azimut * Math.PI / 180
        Dim litres As Double = 0, ua As Double = 0
        For i = 0 To 3
            litres += inst.Nombre(i) * inst.Conso(i)
            ua += inst.Nombre(i) * inst.UA(i)
        Next
        progression(0)
        Dim h = 0
        For mois = 0 To 11
            For jour = 1 To jours(mois)
                Dim capte As Double = 0, incident As Double = 0, besoin As Double = 0
                Dim pertes = ua * (inst.TconsAppoint - TAmbiance) * 24 / 1000
                For heure = 0 To 23
                    Dim m = meteo(h)
                    Dim it = Inclinee(m(2), m(1), m(3), phi, beta, gamma, heure + 0.5)
                    incident += it / 1000
                    If it > 0 Then
                        Dim ecart = (m(6) + inst.TconsECS) / 2 - m(4)
                        Dim eta = inst.Eta0 - inst.A1 * ecart / it - inst.A2 * ecart * ecart / it
                        If eta > 0 Then capte += eta * it * inst.Surface / 1000
                    End If
                    besoin += litres / 24 * 1.163 * (inst.TconsECS - m(6)) / 1000
                    h += 1
                Next
                ' The collectors stop once the tanks take no more: the day's demand and losses.
                Dim solaire = Math.Min(capte, (besoin + pertes) / RendementBoucle)
                r("irr")(mois) += incident
                r("besoin_ECS_theo")(mois) += besoin
                r("besoin_ECS_reel")(mois) += besoin
                r("perte_ballon")(mois) += pertes
                r("perte_ref")(mois) += ua * (TReference - TAmbiance) * 24 / 1000
                r("apport_solaire")(mois) += solaire
                r("apport_solaire_ballon")(mois) += solaire * RendementBoucle
                r("appoint_ballon")(mois) += Math.Max(0, besoin + pertes - solaire * RendementBoucle)
            Next
            progression((mois + 1) * 100 \ 12)
        Next
        For Each n In noms
            r(n)(12) = r(n).Take(12).Sum()
        Next
        ' Half of the tank losses above 18 °C warm the dwellings and count as useful.
        Dim utiles = ua * 0.5 * (inst.TconsAppoint - 18) / 1000
        For i = 0 To 12
            r("perte_tuyaux")(i) = r("apport_solaire")(i) - r("apport_solaire_ballon")(i)
            r("fsol_in")(i) = Fraction(r("apport_solaire_ballon")(i), r("apport_solaire_ballon")(i) + r("appoint_ballon")(i))
            r("fsol_out")(i) = 1 - Fraction(r("appoint_ballon")(i), r("besoin_ECS_reel")(i) + r("perte_ballon")(i))
            Dim heures = If(i = 12, 8760, jours(i) * 24)
            r("EnergieSolaireUtile")(i) = r("besoin_ECS_reel")(i) - Math.Max(0, r("appoint_ballon")(i) - utiles * heures)
        Next
        Return r
    End Function

    Private Function Fraction(ByVal a As Double, ByVal b As Double) As Double
        Return If(b > 0, a / b, 0)
    End Function

    ''' <summary>
    ''' Irradiance on the collector plane (W/m²): beam from the sun's position at that solar hour,
    ''' isotropic diffuse, and ground reflection (albedo 0.2). Azimuth 0 faces south.
    ''' </summary>
    Private Function Inclinee(ByVal globale As Double, ByVal jour As Double, ByVal diffuse As Double, ByVal phi As Double, ByVal beta As Double, ByVal gamma As Double, ByVal heureSolaire As Double) As Double
        If globale <= 0 Then Return 0
        Dim delta = 23.45 * Math.PI / 180 * Math.Sin(2 * Math.PI * (285 + jour) / 365)
        Dim omega = (heureSolaire - 12) * 15 * Math.PI / 180
        Dim cosZenith = Math.Sin(phi) * Math.Sin(delta) + Math.Cos(phi) * Math.Cos(delta) * Math.Cos(omega)
        Dim sinZenith = Math.Sqrt(Math.Max(0, 1 - cosZenith * cosZenith))
        Dim azimutSoleil = Math.Sign(omega) * Math.Acos(Math.Max(-1, Math.Min(1, (cosZenith * Math.Sin(phi) - Math.Sin(delta)) / Math.Max(0.0001, sinZenith * Math.Cos(phi)))))
        Dim cosIncidence = cosZenith * Math.Cos(beta) + sinZenith * Math.Sin(beta) * Math.Cos(azimutSoleil - gamma)
        Dim directe = If(cosZenith > 0.05, (globale - diffuse) * Math.Min(5, Math.Max(0, cosIncidence) / cosZenith), 0)
        Return directe + diffuse * (1 + Math.Cos(beta)) / 2 + globale * 0.2 * (1 - Math.Cos(beta)) / 2
    End Function

End Module

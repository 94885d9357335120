' Stand-in for cesci_m.exe, the compiled MATLAB calculation kernel of Evredex, which cannot be had
' here. Started in the Calcul folder, it reads the study (FichierMatlab.xml, the serialized Project)
' and the weather (meteo.txt), reports its progress in Avancement.xml, and writes the monthly and
' yearly results in Resultat.xml, computed by the plain energy balance of Bilan.vb.
Imports System.Globalization
Imports System.IO
Imports System.Xml.Linq

Module Noyau

    Function Main() As Integer
        Try
            If Not File.Exists("FichierMatlab.xml") OrElse Not File.Exists("meteo.txt") Then Throw New FileNotFoundException("FichierMatlab.xml ou meteo.txt manque dans " & Directory.GetCurrentDirectory())
            Dim projet = XDocument.Load("FichierMatlab.xml").Root
            Dim valeur = Function(partie As String, nom As String) Double.Parse(projet.Element(partie).Element(nom).Value, CultureInfo.InvariantCulture)
            Dim inst As New Installation With {
                .Surface = valeur("Collector", "SEntree") * valeur("Collector", "Nombre"),
                .Eta0 = valeur("Collector", "eta0_SE"), .A1 = valeur("Collector", "a1_SE"), .A2 = valeur("Collector", "a2_SE"),
                .Pente = valeur("Collector", "Slope"), .Azimut = valeur("Collector", "Azim"),
                .Latitude = valeur("Meteo", "Latitude"), .TconsECS = valeur("Building", "TconsECS"),
                .TconsAppoint = valeur("Logement1", "TconsAppoint")}
            For i = 0 To 3
                inst.Nombre(i) = valeur("Building", "NbLogement" & (i + 1))
                inst.Conso(i) = valeur("Logement" & (i + 1), "ConsoRef")
                inst.UA(i) = valeur("Logement" & (i + 1), "UA_bal")
            Next

            Dim r = Calculer(inst, LireMeteo("meteo.txt"), Sub(p) File.WriteAllText("Avancement.xml", "<root><avancement>" & p & "</avancement></root>"))

            ' MATLAB counts the tank losses as negative; Evredex turns the sign and derives perte_tuyaux.
            r("perte_ballon") = r("perte_ballon").Select(Function(v) -v).ToArray()
            Dim resultat As New XElement("root")
            For Each nom In {"irr", "besoin_ECS_theo", "besoin_ECS_reel", "perte_ballon", "apport_solaire_ballon", "apport_solaire", "appoint_ballon", "perte_tuyaux", "fsol_in", "fsol_out", "EnergieSolaireUtile"}
                resultat.Add(New XElement(nom, r(nom).Select(Function(v) New XElement("item", v.ToString("R", CultureInfo.InvariantCulture)))))
            Next
            resultat.Save("Resultat.xml")
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine("cesci_m : " & ex.Message)
            Return 1
        End Try
    End Function

End Module

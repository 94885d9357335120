' Stand-in for TRNSYS (TRNEXE.EXE), the simulation program that Evredex runs on the deck it writes,
' which cannot be had here. Called as TRNEXE <deck> /n, it reads the deck's CONSTANT lines
' ("name = value", text after "!" is a comment, "x*3.6" is a product) and, when Meteo = 1, the
' weather file meteo.txt beside the deck; it computes the monthly balance of Bilan.vb, shared with
' the MATLAB kernel's stand-in, and writes CESCI.txt beside the deck: a title, a header, then 12
' months and the year.
Imports System.Globalization
Imports System.IO

Module Trnsys

    Function Main(ByVal args As String()) As Integer
        Try
            If args.Length = 0 OrElse Not File.Exists(args(0)) Then Throw New FileNotFoundException("Deck introuvable : " & String.Join(" ", args))
            Dim dossier = Path.GetDirectoryName(Path.GetFullPath(args(0)))
            Dim constantes As New Dictionary(Of String, Double)(StringComparer.OrdinalIgnoreCase)
            For Each ligne In File.ReadAllLines(args(0))
                Dim texte = ligne.Split("!"c)(0)
                If Not texte.Contains("=") Then Continue For
                Dim parties = texte.Split("="c)
                constantes(parties(0).Trim()) = parties(1).Split("*"c).Aggregate(1.0, Function(p, f) p * Double.Parse(f.Trim(), CultureInfo.InvariantCulture))
            Next
            If constantes("Meteo") <> 1 Then Throw New NotSupportedException("Le générateur météo (Type 54) n'est pas disponible : Meteo = 1 attendu.")

            Dim inst As New Installation With {
                .Surface = constantes("Surf"), .Eta0 = constantes("Eta0"), .A1 = constantes("a1"), .A2 = constantes("a2"),
                .Pente = constantes("Slope"), .Azimut = constantes("Azim"), .Latitude = constantes("Latitude"),
                .TconsECS = constantes("TconsECS"), .TconsAppoint = constantes("TConsCombi")}
            For i = 0 To 3
                inst.Nombre(i) = constantes("NbF" & (i + 1))
                inst.Conso(i) = constantes("AConsoF" & (i + 1))
                inst.UA(i) = constantes("CESol_F" & (i + 1))
            Next
            Dim r = Calculer(inst, LireMeteo(Path.Combine(dossier, "meteo.txt")), Sub(p) Console.WriteLine("TRNSYS : " & p & " %"))

            Dim heures = {744, 1416, 2160, 2880, 3624, 4344, 5088, 5832, 6552, 7296, 8016, 8760, 8760}
            Using sortie As New StreamWriter(Path.Combine(dossier, "CESCI.txt"))
                sortie.WriteLine("CESCI : bilans mensuels (kWh), puis l'annee")
                sortie.WriteLine("TIME MONTH QIRR QCOLL QPIPE QTANK QAUX QDHW QDHWTHEO QLOSSREF")
                For i = 0 To 12
                    Dim valeurs = {"irr", "apport_solaire", "perte_tuyaux", "perte_ballon", "appoint_ballon", "besoin_ECS_reel", "besoin_ECS_theo", "perte_ref"}.Select(Function(n) Math.Round(r(n)(i)).ToString(CultureInfo.InvariantCulture))
                    sortie.WriteLine(heures(i) & " " & (i + 1) & " " & String.Join(" ", valeurs))
                Next
            End Using
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine("TRNSYS : " & ex.Message)
            Return 1
        End Try
    End Function

End Module

''' <summary>
''' Holds one Capteur record in public fields, not properties, so property-based data binding cannot
''' see them. The dates are kept as unchecked strings.
''' </summary>
<Serializable()>
Public Class Capteur
    Public IdCapteur As Integer
    Public Fabricant As String
    Public NomProduit As String
    Public TypeCapteur As String
    Public SHorsTout As Single
    Public SEntree As Single
    Public eta0_SE As Single
    Public a1_SE As Single
    Public a2_SE As Single
    Public C_SE As Single
    Public b0 As Single
    Public CertificatKeymark As String
    Public DateKeymark As String
    Public AvisTechnique As String
    Public DateAvisTechnique As String

End Class

Imports System.IO
Imports Org.BouncyCastle.Crypto
Imports Org.BouncyCastle.Crypto.Parameters
Imports Org.BouncyCastle.Security
Imports Org.BouncyCastle.X509
Imports Utilities

''' <summary>
''' The station's certificates (a .cer X.509 certificate and its .key PKCS#8 private key, as the
''' portal issues them) and the sending of the volumetric files to the receiving service.
''' </summary>
Public Class Utilerias

    Public Const RegistryKey As String = "Software\VB and VBA Program Settings\PS2\Ini"

    ''' <summary>
    ''' Throws unless rutaCER holds a readable X.509 certificate (DER or PEM) and rutaKEY a PKCS#8
    ''' private key that clavePrivada opens and whose public part is the certificate's. The keys of
    ''' the client and the portal and the last argument are not part of the check.
    ''' </summary>
    Public Shared Sub ValidaCertificados(ByVal rutaCER As String, ByVal rutaKEY As String, ByVal clavePrivada As String, ByVal claveCliente As String, ByVal clavePortal As String, ByVal x As String)
        Dim certificado As X509Certificate = LeeCertificado(rutaCER)
        Dim llave As AsymmetricKeyParameter = LeeLlave(rutaKEY, clavePrivada)
        Dim publica As RsaKeyParameters = TryCast(certificado.GetPublicKey(), RsaKeyParameters)
        Dim privada As RsaKeyParameters = TryCast(llave, RsaKeyParameters)
        If publica Is Nothing OrElse privada Is Nothing OrElse Not publica.Modulus.Equals(privada.Modulus) Then
            Throw New Exception("La llave privada no corresponde al certificado")
        End If
    End Sub

    Private Shared Function LeeCertificado(ByVal rutaCER As String) As X509Certificate
        Dim certificado As X509Certificate = Nothing
        Try
            certificado = New X509CertificateParser().ReadCertificate(File.ReadAllBytes(rutaCER))
        Catch ex As Exception
            Throw New Exception("No se pudo leer el certificado " & rutaCER & ": " & ex.Message)
        End Try
        If certificado Is Nothing Then Throw New Exception("El archivo " & rutaCER & " no es un certificado")
        Return certificado
    End Function

    Private Shared Function LeeLlave(ByVal rutaKEY As String, ByVal clavePrivada As String) As AsymmetricKeyParameter
        Try
            Return PrivateKeyFactory.DecryptKey(clavePrivada.ToCharArray(), File.ReadAllBytes(rutaKEY))
        Catch ex As Exception
            Throw New Exception("La clave privada no abre la llave " & rutaKEY & ": " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Posts one file (multipart/form-data, field "archivo") to the receiving service named by the
    ''' registry value urlenvio, with the portal user and password, the client key and the file's
    ''' SHA-1. With certificates configured (rutaCER, rutaKEY, ClavePrivada) the SHA-1 is also sealed
    ''' with the private key (SHA1withRSA) and sent with the certificate. Returns the service's
    ''' answer; a service that can't be reached throws.
    ''' </summary>
    Public Shared Function EnviaArchivo(ByVal archivo As String, ByVal usuario As String, ByVal password As String, ByVal claveCliente As String) As String
        Dim reg As New Registry(RegistryKey)
        Dim url As Object = reg.GetKeyValue("urlenvio")
        If url Is Nothing OrElse url.ToString() = "" Then url = "http://recepcion.example/controlvolumetrico/recibir.php"
        Dim sha1 As String = SHA1Class.FileHashString(archivo)
        Dim post As New PostSubmitter(url.ToString())
        post.AddPostParameter("usuario", usuario)
        post.AddPostParameter("password", password)
        post.AddPostParameter("clavecliente", claveCliente)
        post.AddPostParameter("sha1", sha1)
        Dim rutaCER As Object = reg.GetKeyValue("rutaCER")
        If rutaCER IsNot Nothing AndAlso rutaCER.ToString() <> "" Then
            Dim certificado As X509Certificate = LeeCertificado(rutaCER.ToString())
            Dim firma As ISigner = SignerUtilities.GetSigner("SHA1withRSA")
            firma.Init(True, LeeLlave(reg.GetKeyValue("rutaKEY").ToString(), reg.GetKeyValue("ClavePrivada").ToString()))
            Dim datos As Byte() = System.Text.Encoding.ASCII.GetBytes(sha1)
            firma.BlockUpdate(datos, 0, datos.Length)
            post.AddPostParameter("sello", Convert.ToBase64String(firma.GenerateSignature()))
            post.AddPostParameter("certificado", Convert.ToBase64String(certificado.GetEncoded()))
        End If
        Try
            Return post.PostMultiPartData("archivo", archivo)
        Finally
            post.Close()
        End Try
    End Function

End Class

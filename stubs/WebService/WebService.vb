' Local stand-in for the licence, account and cloud-profile web service that frmMain.Validation.CallWebService
' calls at WebserviceUrl. It serves the service's WSDL and answers its methods over SOAP 1.1 on 127.0.0.1.
' Sign-in and licence answers always refuse and no licence is ever issued; the password calls and LoadMyProfile
' answer as a service that knows no account; the cloud profile methods store, list, return and delete each
' user's profiles for real, one file per user in the folder given on the command line.
' Start: mono WebService.exe PORT FOLDER   (then WEBSERVICE_URL=http://127.0.0.1:PORT/LicenseValidator.asmx)
Imports System.Net
Imports System.Text
Imports System.Web.Services
Imports System.Web.Services.Description
Imports System.Xml

Module Program
    Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Sub Main(ByVal args As String())
        WProfileData.Folder = args(1)
        Directory.CreateDirectory(WProfileData.Folder)
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Listening on http://127.0.0.1:" & args(0) & "/")
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Answer(context)
            Catch ex As Exception
                Console.WriteLine(ex.ToString)
            End Try
            context.Response.Close()
        Loop
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        context.Response.ContentType = "text/xml; charset=utf-8"
        If context.Request.HttpMethod = "GET" Then
            ' The callers ask for "?WSDL": the description is made from the WProfileData class below.
            Dim reflector As New ServiceDescriptionReflector
            reflector.Reflect(GetType(WProfileData), context.Request.Url.GetLeftPart(UriPartial.Path))
            reflector.ServiceDescriptions(0).Write(context.Response.OutputStream)
            Return
        End If

        Dim request As New XmlDocument
        request.Load(context.Request.InputStream)
        Dim body As XmlElement = request.GetElementsByTagName("Body", SoapNs)(0)
        Dim callElement As XmlElement = body.SelectSingleNode("*")
        Dim method = GetType(WProfileData).GetMethod(callElement.LocalName)
        Dim values As New List(Of Object)
        For Each parameter In method.GetParameters()
            Dim argument As XmlElement = callElement(parameter.Name, WProfileData.Tempuri)
            values.Add(If(argument Is Nothing, Nothing, argument.InnerText))
        Next
        Console.WriteLine(method.Name)

        Dim settings As New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)}
        Using w = XmlWriter.Create(context.Response.OutputStream, settings)
            w.WriteStartElement("soap", "Envelope", SoapNs)
            w.WriteStartElement("soap", "Body", SoapNs)
            Dim result As Object
            Try
                result = method.Invoke(New WProfileData, values.ToArray())
            Catch ex As Reflection.TargetInvocationException
                ' A refused call goes back as a SOAP fault carrying the method's message.
                context.Response.StatusCode = 500
                w.WriteStartElement("soap", "Fault", SoapNs)
                w.WriteElementString("faultcode", "soap:Server")
                w.WriteElementString("faultstring", ex.InnerException.Message)
                w.WriteEndDocument()
                Return
            End Try
            w.WriteStartElement(method.Name & "Response", WProfileData.Tempuri)
            w.WriteStartElement(method.Name & "Result", WProfileData.Tempuri)
            If TypeOf result Is DataTable Then
                CType(result, DataTable).WriteXmlSchema(w)
                CType(result, DataTable).WriteXml(w, XmlWriteMode.DiffGram)
            Else
                w.WriteString(result)
            End If
            w.WriteEndDocument()
        End Using
    End Sub
End Module

<WebService(Namespace:=WProfileData.Tempuri)>
Public Class WProfileData
    Public Const Tempuri As String = "http://tempuri.org/"
    Public Shared Folder As String

    ' Sign-in and licence: every login is refused, so no licence reaches the caller.
    <WebMethod()>
    Public Function ValidateCredentials(ByVal Email As String, ByVal Password As String) As String
        Return "Invalid"
    End Function

    ' Password and account calls: no account is known here.
    <WebMethod()>
    Public Function RequestPasswordReset(ByVal Email As String) As String
        Return "NotFound"
    End Function

    <WebMethod()>
    Public Function ResetPasswordWithCode(ByVal Email As String, ByVal SecCode As String, ByVal NewP As String) As String
        Return "-1"
    End Function

    <WebMethod()>
    Public Function ChangePassword(ByVal Username As String, ByVal OldPW As String, ByVal NewPW As String) As String
        Return "False"
    End Function

    <WebMethod()>
    Public Function LoadMyProfile(ByVal user As String, ByVal pass As String) As DataTable
        Dim table As New DataTable("Profile")
        For Each name In {"FullName", "Phone", "Fax", "Email", "Address", "Province", "Country", "Company"}
            table.Columns.Add(name)
        Next
        Return table
    End Function

    ' Cloud profiles, per user.
    <WebMethod()>
    Public Function WebpProfile(ByVal Username As String, ByVal Password As String, ByVal ProfileName As String, ByVal Duration As String, ByVal Modified As String, ByVal BatchSize As String, ByVal CupScore As String, ByVal LoadTemp As String, ByVal DumpTemp As String, ByVal ProfData As String) As String
        Dim table = Profiles(Username)
        If table.Select("ProfileName = '" & ProfileName.Replace("'", "''") & "'").Length > 0 Then Return "NameExists"
        Dim id As Integer = 1
        For Each row As DataRow In table.Rows
            id = Math.Max(id, CInt(row("ID")) + 1)
        Next
        table.Rows.Add(id, ProfileName, Duration, Modified, BatchSize, CupScore, LoadTemp, DumpTemp, Date.Now.ToString("yyyy-MM-dd HH:mm:ss"), ProfData)
        table.WriteXml(ProfileFile(Username), XmlWriteMode.WriteSchema)
        Return "Success"
    End Function

    ' ProfileID -1 lists the user's profiles (columns 0 to 8); any other ID returns that profile's data in row 0, column 0.
    <WebMethod()>
    Public Function ReadProfiles(ByVal Username As String, ByVal Password As String, ByVal ProfileID As String) As DataTable
        Dim table = Profiles(Username)
        If ProfileID = "-1" Then
            table.Columns.Remove("ProfData")
            Return table
        End If
        Dim data As New DataTable("ProfData")
        data.Columns.Add("ProfData")
        For Each row In table.Select("ID = " & CInt(ProfileID))
            data.Rows.Add(row("ProfData"))
        Next
        Return data
    End Function

    <WebMethod()>
    Public Function WDeleteProfile(ByVal Username As String, ByVal Password As String, ByVal ProfileID As String) As String
        Dim table = Profiles(Username)
        Dim found = table.Select("ID = " & CInt(ProfileID))
        If found.Length = 0 Then Return "Error"
        found(0).Delete()
        table.WriteXml(ProfileFile(Username), XmlWriteMode.WriteSchema)
        Return "Success"
    End Function

    ' The load and dump temperatures of the given profile, or of the last one uploaded when no ID is given.
    <WebMethod()>
    Public Function WGetTempInfo(ByVal Username As String, ByVal Password As String, ByVal ProfileID As String) As String
        Dim table = Profiles(Username)
        Dim found = If(ProfileID Is Nothing, table.Select("", "ID DESC"), table.Select("ID = " & CInt(ProfileID)))
        If found.Length = 0 Then Return "Error"
        Return found(0)("LoadTemp") & vbTab & found(0)("DumpTemp")
    End Function

    Private Function ProfileFile(ByVal Username As String) As String
        Return Path.Combine(Folder, Uri.EscapeDataString(Username) & ".xml")
    End Function

    Private Function Profiles(ByVal Username As String) As DataTable
        If String.IsNullOrEmpty(Username) Then Throw New Exception("Invalid Login")
        Dim table As New DataTable("Profiles")
        If File.Exists(ProfileFile(Username)) Then
            table.ReadXml(ProfileFile(Username))
        Else
            table.Columns.Add("ID", GetType(Integer))
            For Each name In {"ProfileName", "Duration", "Modified", "BatchSize", "CupScore", "LoadTemp", "DumpTemp", "Uploaded", "ProfData"}
                table.Columns.Add(name)
            Next
        End If
        Return table
    End Function
End Class

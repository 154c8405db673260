' Sends roast-profile writes, profile deletes and temperature-info requests to a SOAP web service,
' and checks a local file for a system clock that has been set back. WP, DP and STI all pass a
' method name and a positional argument array to CallWebService under the service class
' "WProfileData". CallWebService downloads the WSDL, generates a client proxy, compiles it in
' memory and invokes the method by reflection, all on every call. When a call throws, each wrapper
' shows a message box for non-404 errors and returns Nothing. HasTimeBeenHacked keeps one
' encrypted "LASTTIME=" line in a file and rewrites it with the current UTC time on each check.
Option Strict On
Imports System.IO.Ports
Imports ZylSoft.Serial
Imports System.Security.Cryptography
Imports System.IO
Imports System.Web.Services
Imports System.Web.Services.Description
Imports System.CodeDom
Imports System.CodeDom.Compiler
Imports System.Reflection
Imports System.Xml.Serialization
Imports System.Globalization
Partial Public Class frmMain
    Inherits Form

    Partial Public Class Validation
        ''' <summary>
        ''' Only ProfData is encrypted before sending; the other fields go as plain strings. The
        ''' array order must match WebpProfile's parameter order, because Invoke binds arguments by
        ''' position.
        ''' </summary>
        Public Function WP(ByVal Username As String, ByVal Password As String, ByVal ProfileName As String, ByVal Duration As String, ByVal Modified As String, ByVal BatchSize As String, ByVal CupScore As String, ByVal LoadTemp As String, ByVal DumpTemp As String, ByVal ProfData As String) As String

            ' If CallWebService throws, returnText is never assigned, so the caller receives
            ' Nothing.
            Dim returnText As String
            Try
                returnText = CStr(CallWebService(WebserviceUrl, "WProfileData", "WebpProfile", New String() {Username, Password, ProfileName, Duration, Modified, BatchSize, CupScore, LoadTemp, DumpTemp, Encrypt(ProfData, "CNG2Bw84AOkjfys6#C1")}))
            Catch ex As Exception
                Dim errorMessage As String = ex.Message
                ' The two texts are the WebClient and SOAP-proxy wordings of an HTTP 404, which is
                ' returned as Nothing without a message box. The match is on exact English text,
                ' so a localized exception message would still be shown.
                If (errorMessage <> "The remote server returned an error: (404) Not Found." AndAlso errorMessage <> "The request failed with HTTP status 404: Not Found.") Then
                    ' The inner message is preferred because reflection's Invoke wraps an
                    ' exception thrown by the web method in a TargetInvocationException.
                    MsgBox("Error Writing Profile Data: " & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message))
                End If
            End Try
            Return returnText
        End Function
        Public Function DP(ByVal Username As String, ByVal Password As String, ByVal ProfileID As String) As String
            Dim returnText As String
            Try
                ' The argument order is username, password, then profile ID, matching
                ' WDeleteProfile's parameters by position.
                returnText = CStr(CallWebService(WebserviceUrl, "WProfileData", "WDeleteProfile", New String() {Username, Password, ProfileID}))
            Catch ex As Exception
                Dim errorMessage As String = ex.Message
                If (errorMessage <> "The remote server returned an error: (404) Not Found." AndAlso errorMessage <> "The request failed with HTTP status 404: Not Found.") Then
                    MsgBox("Error Deleting Profile Data: " & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message))
                End If
            End Try
            Return returnText
        End Function

        Public Function STI(ByVal Username As String, ByVal Password As String, ProfileID As String) As String
            Dim returnText As String
            Try
                ' The array still has three slots, since the invoked proxy method expects three
                ' positional arguments.
                returnText = CStr(CallWebService(WebserviceUrl, "WProfileData", "WGetTempInfo", New String() {Username, Password, Nothing}))
            Catch ex As Exception
                Dim errorMessage As String = ex.Message
                If (errorMessage <> "The remote server returned an error: (404) Not Found." AndAlso errorMessage <> "The request failed with HTTP status 404: Not Found.") Then
                    MsgBox("Error Getting Temp Info: " & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message))
                End If
            End Try
            Return returnText
        End Function
        ''' <summary>
        ''' Calls a web service method.
        ''' </summary>
        ''' <param name="webServiceAsmxUrl">URL of the .asmx web service.</param>
        ''' <param name="serviceName">Name of the service to call.</param>
        ''' <param name="methodName">Name of the method to call.</param>
        ''' <param name="args">Array of arguments to pass to the method.</param>
        ''' <returns>Object returned by the web method.</returns>
        Public Function CallWebService(ByVal webServiceAsmxUrl As String, ByVal serviceName As String, ByVal methodName As String,
                                       ByVal args As Object()) As Object
            ' Nothing is cached, so every call repeats the download, code generation and
            ' compilation steps.
            Try
                '--Get WSDL from web service 
                Dim description As ServiceDescription = Nothing
                Using client As New Net.WebClient
                    ' Appending "?WSDL" to an .asmx address makes the service return its
                    ' description document, which ServiceDescription.Read parses.
                    Using wsdlStream As Stream = client.OpenRead(webServiceAsmxUrl & "?WSDL")
                        description = ServiceDescription.Read(wsdlStream)
                    End Using
                End Using
                '--Initialize a service description importer.
                Dim importer As New ServiceDescriptionImporter
                importer.ProtocolName = "Soap" '--Use SOAP 1.1
                importer.AddServiceDescription(description, Nothing, Nothing)
                ' Client style generates proxy classes that send requests, rather than server-side
                ' stubs.
                importer.Style = ServiceDescriptionImportStyle.Client
                importer.CodeGenerationOptions = CodeGenerationOptions.GenerateProperties
                '--Generate a proxy client.
                Dim nmspace As New CodeNamespace
                Dim unit As New CodeCompileUnit
                unit.Namespaces.Add(nmspace)
                ' Import returns warning flags. The proxy is compiled only when no flag is set;
                ' any warning makes the method return Nothing instead of throwing.
                Dim warning As ServiceDescriptionImportWarnings = importer.Import(nmspace, unit)
                If warning = 0 Then
                    '--Compile proxy client
                    Dim provider As CodeDom.Compiler.CodeDomProvider = CodeDom.Compiler.CodeDomProvider.CreateProvider("VB")

                    ' These assemblies must be referenced for the generated proxy code to compile.
                    Dim compileParameter As New CodeDom.Compiler.CompilerParameters(New String() {"System.dll", _
                                                                                                     "System.Web.Services.dll", "System.Xml.dll", _
                                                                                                     "System.Data.dll"})
                    ' The assembly is loaded straight into the process without a file on disk, and
                    ' each call loads a new one.
                    compileParameter.GenerateInMemory = True
                    Dim results As CodeDom.Compiler.CompilerResults = _
                           provider.CompileAssemblyFromDom(compileParameter, unit)

                    If results.Errors.Count > 0 Then
                        For Each oops As CodeDom.Compiler.CompilerError In results.Errors
                            Debug.WriteLine(oops.ToString)
                        Next
                        ' The compiler errors go only to debug output; the caller sees just this
                        ' generic message.
                        Throw New System.Exception("Web Service could not be resolved.")
                    Else
                        '--Inovke Webservices
                        Dim objService As Object = results.CompiledAssembly.CreateInstance(serviceName)
                        ' The CodeNamespace has no name, so the proxy classes are in the global
                        ' namespace and serviceName needs no qualifier. If no class has that name,
                        ' CreateInstance returns Nothing and the GetType call throws.
                        Return objService.GetType.GetMethod(methodName).Invoke(objService, args)
                    End If
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                ' This rethrows the exception to the caller, such as WP, DP or STI, which handles
                ' it.
                Throw ex
            End Try
        End Function

        Private Sub WriteEncryptedFile(ByVal TempFile As String, ByVal pData As String)
            If (Not File.Exists(TempFile)) Then
                ' Creating and disposing the file releases its handle before the StreamWriter
                ' opens it.
                File.Create(TempFile).Dispose()
            End If
            Dim ToTime As String = Encrypt(pData, "CNG2B2")
            ' With append set to False, the file ends up holding only the new encrypted line.
            Dim fWriter As New StreamWriter(TempFile, False)
            Try
                fWriter.WriteLine(ToTime)
                fWriter.Close()
                fWriter.Dispose()
            Catch
                fWriter.Close()
                fWriter.Dispose()
            End Try
        End Sub
        ''' <summary>
        ''' Returns True when the stored time is later than the current UTC time, or when the file
        ''' was missing, or could not be read, decrypted or parsed.
        ''' </summary>
        Public Function HasTimeBeenHacked(ByVal TimeFile As String) As Boolean
            HasTimeBeenHacked = False
            Dim localCurrentDateTime As Date
            localCurrentDateTime = Date.Now
            ' Comparing in UTC means time-zone or daylight-saving changes do not look like the
            ' clock moving back.
            Dim nowutc As Date = localCurrentDateTime.ToUniversalTime
            If (Not File.Exists(TimeFile)) Then
                File.Create(TimeFile).Dispose()
                Dim tsw As New StreamWriter(TimeFile, False)
                ' The "u" format writes "yyyy-MM-dd HH:mm:ssZ", which ParseExact reads back below
                ' with the same pattern.
                tsw.WriteLine(Encrypt("LASTTIME=" & nowutc.ToString("u"), "BDBF90B62F0E61"))
                tsw.Close()
                tsw.Dispose()
                HasTimeBeenHacked = True
            End If
            Try
                Dim fWriter As New StreamReader(TimeFile)
                Dim fromTime As String = ""
                Dim TimeText As String = ""
                fromTime = fWriter.ReadToEnd()
                fWriter.Close()
                fWriter.Dispose()
                Try
                    ' If decryption fails, TimeText stays empty. Split then yields one element,
                    ' ArrT(1) throws, and the outer Catch handles it.
                    TimeText = Decrypt(fromTime, "BDBF90B62F0E61")
                Catch
                    HasTimeBeenHacked = True
                End Try
                ' A limit of -1 splits at every "=". The "u" timestamp contains none, so element 1
                ' is the whole timestamp.
                Dim ArrT() As String = Strings.Split(TimeText, "=", -1)

                ' The timestamp must follow the first "=" (LASTTIME=) in "u" format. Text without a
                ' "=" makes this index throw, which is handled as tampering.
                Dim PTime As DateTime = DateTime.ParseExact(ArrT(1), "u", CultureInfo.InvariantCulture)
                Dim NTIME As DateTime = nowutc
                ' For example, if the stored time is 10:00:00Z and now is 09:30:00Z, then PTime is
                ' greater than NTIME, so the result is True.
                If (PTime > NTIME) Then
                    HasTimeBeenHacked = True
                End If
                ' The file is rewritten even when tampering is detected, so the next check
                ' compares against this run's time.
                File.Delete(TimeFile)
                File.Create(TimeFile).Dispose()
                Dim tsw As New StreamWriter(TimeFile, False)
                tsw.WriteLine(Encrypt("LASTTIME=" & nowutc.ToString("u"), "BDBF90B62F0E61"))
                tsw.Close()
                tsw.Dispose()
            Catch ex As Exception
                HasTimeBeenHacked = True
                ' Deleting the file makes the next call recreate it, and that call also returns
                ' True.
                File.Delete(TimeFile)
            End Try
        End Function


        ''' <summary>
        ''' A plain data holder with public fields and no behaviour of its own.
        ''' </summary>
        Public Class LICENSEDETAILS

            Public Header As String 'holds the license header
            Public UserID As String 'holds the user id of the license 
            Public ModuleID As String 'holds the moduleid of the license
            Public SerialKey As String 'holds the serial key of license
            Public ExpiryDate As Date 'holds the expiry date of the license
            Public CurrentDate As Date 'represent the current date of the device
        End Class
    End Class
    ''' <summary>
    ''' The values are explicit and skip 3 and 6, so each member keeps its written number regardless
    ''' of where it sits in the list.
    ''' </summary>
    Enum CHIPMENUS
        StartMenu = 0
        SetupMenu = 1
        RunMenu = 2
        LoadMenu = 4
        AutoRunMenu = 5
        AutoPreheat = 7
        ManualPreheat = 8
        OptionsMenu = 9
        ProfileWork = 10
        MixerSetings = 11
        EndRoast = 12
    End Enum
    ''' <summary>
    ''' Values are implicit from 0 in declaration order, so inserting a member shifts every later
    ''' value.
    ''' </summary>
    ' The values of tempUnit (AppS.TemperatureUnit), as CDat.Temp numbers them.
    Public Enum TemperatureUnit
        ''' <summary>
        ''' Each member takes its value from CDat.Temp, so the two enums convert to each other
        ''' without a lookup.
        ''' </summary>
        Celsius = CDat.Temp.Celsius
        Fahrenheit = CDat.Temp.farenheit
    End Enum

    ''' <summary>
    ''' The values are implicit from 0 in declaration order. For example, NotConnected is 0 and
    ''' AutoRun is 4, so inserting a member renumbers every member after it.
    ''' </summary>
    Enum ChipProp
        NotConnected
        JustConnected
        SetupMode
        'AutoRun and Hybrid share the same process - bHybrid decide which process  is active
        StartingAutoRun
        AutoRun
        HybridMode
        'limited tweaking for main temps during autorun
        ChangingMaxTemps
        StartingManualRoast
        ManualRoast
        Connected
        'DB reposne process connected to open and but waiting to transmit or receive data
        Waiting
        SaveRoastMenu
        AutoPreHeat
        ManualPreHeat
        ProfileMode
        'Get and Save/Delete Profile Data remotely
        ReadingProfile
        WritingProfile
        BeginProfileWrite
        MainMenu
        OptionsMenu
        CoolingDestoning
    End Enum
    ''' <summary>
    ''' These delegate types match the signatures of the connection, UI-update and data-received
    ''' handlers, so a method with one of those signatures can be wrapped and invoked through them.
    ''' </summary>
    Private Delegate Sub ConnectionChangedCallback(ByVal sender As Object, ByVal e As ConnectionEventArgs)
    Private Delegate Sub UpdateUICallback()
    Private Delegate Sub DataReceivedCallback(ByVal sender As Object, ByVal e As DataEventArgs)
End Class

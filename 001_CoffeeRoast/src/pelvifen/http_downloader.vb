' Downloads a list of HTTP items one after another. Each item is saved to a temporary dl_-prefixed
' file in its resolved folder, and that file then replaces the target file. Download drives the
' loop, raising events and updating an optional ProgressBar as chunks arrive. TranslatePath turns
' each item's Folder into a directory path and creates any missing directories. Cancel sets a
' shared flag that the read loop checks after each chunk, and the Application.DoEvents calls let
' that click be handled mid-download.
Imports system
Imports System.IO
Imports System.Net
Imports System.ComponentModel
Namespace pelvifen
Public Class http_downloader : Inherits Component

#Region " Events "

    Public Event DownloadFailed(ByVal DownloadURLItem As http_downloaderItem, ByVal DownloadError As String)
    Public Event StartedFileDownload(ByVal DownloadURLItem As http_downloaderItem)
    Public Event EndFileDownload(ByVal DownloadURLItem As http_downloaderItem)
    Public Event BytesReceived(ByVal DownloadURLItem As http_downloaderItem, ByVal Bytes As Integer, ByVal TotalBytes As Integer)
    Public Event DownloadComplete()
    Public Event OnCanel()

#End Region

#Region " Properties "

    Private pDownloadPB As ProgressBar
    Public Property ProgressBar() As ProgressBar
        Get
            Return pDownloadPB
        End Get
        Set(ByVal Value As ProgressBar)
            pDownloadPB = Value
        End Set
    End Property

    ''' <summary>
    ''' Set by Cancel and read by Download after every chunk and every item; once it is True,
    ''' Download stops and throws instead of raising DownloadComplete.
    ''' </summary>
    Private pCancel As Boolean = False

    ''' <summary>
    ''' Items that Download walks in order; the attribute makes the designer serialize the
    ''' collection's contents rather than the collection reference.
    ''' </summary>
    Private pURLlist As New http_collection
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property DownloadURLitems() As http_collection
        Get
            Return pURLlist
        End Get
    End Property

#End Region

#Region " Component Designer "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

#End Region

#Region " Methods "

    ''' <summary>
    ''' Only sets the flag; a running Download notices it at its next chunk boundary, which is
    ''' reached because the loop calls DoEvents so this handler can run.
    ''' </summary>
    Public Sub Cancel()
        pCancel = True
        RaiseEvent OnCanel()

    End Sub

    ''' <summary>
    ''' Returns True only when no item threw; a failed item is reported through DownloadFailed and
    ''' the loop moves on to the next item.
    ''' </summary>
    Public Function Download() As Boolean
        ' An upper bound of 999 gives a 1000-byte buffer, matching the count passed to Read.
        Dim strData As Byte() = New Byte(999) {}
        Dim intBytesRead As Integer = Nothing
        Dim intBytesReadTotal As Integer = Nothing
        Dim intBytesLength As Integer = Nothing
        Dim objDownloadURL As http_downloaderItem
        Dim objWebResponse As HttpWebResponse = Nothing
        Dim strFileStream As System.IO.FileStream = Nothing
        Dim strLocalStream As System.IO.Stream = Nothing
        Dim blnErrorFound As Boolean = False
        Dim blnAnyError As Boolean

        For Each objDownloadURL In pURLlist
            Try
                blnErrorFound = False
                intBytesReadTotal = 0

                RaiseEvent StartedFileDownload(objDownloadURL)

                If pDownloadPB IsNot Nothing Then pDownloadPB.Value = 0

                Dim req As System.Net.HttpWebRequest
                req = WebRequest.Create(objDownloadURL.DownloadURL)
                req.UserAgent = "User-Agent: Coffee_Roast"

                objWebResponse = req.GetResponse
                ' Data is written to a dl_-prefixed file first, so an existing target stays
                ' untouched if the transfer fails.
                strFileStream = New System.IO.FileStream(TranslatePath(objDownloadURL.Folder) & "\dl_" & objDownloadURL.Filename, System.IO.FileMode.Create)
                strLocalStream = req.GetResponse.GetResponseStream
                If pDownloadPB IsNot Nothing Then pDownloadPB.Minimum = 0
                Console.WriteLine(objWebResponse.ContentLength)
                If pDownloadPB IsNot Nothing Then
                    ' ContentLength is -1 when the server sends no length, so the bar's Maximum
                    ' falls back to 0 in that case.
                    If objWebResponse.ContentLength > 0 Then pDownloadPB.Maximum = objWebResponse.ContentLength Else pDownloadPB.Maximum = 0
                End If

                ' Passed as TotalBytes to BytesReceived, so handlers can receive -1 when the
                ' length is unknown.
                intBytesLength = objWebResponse.ContentLength

                Do
                    ' Read returns 0 at the end of the stream, which ends the loop after a
                    ' harmless zero-length write.
                    intBytesRead = strLocalStream.Read(strData, 0, 1000)
                    strFileStream.Write(strData, 0, intBytesRead)

                    intBytesReadTotal += intBytesRead
                    RaiseEvent BytesReceived(objDownloadURL, intBytesReadTotal, intBytesLength)

                    If pDownloadPB IsNot Nothing Then
                        ' Clamps the bar: with Maximum 2500 and Value 2000, a 1000-byte chunk
                        ' would give 3000, so Value is set to 2500 instead.
                        If pDownloadPB.Value + intBytesRead <= pDownloadPB.Maximum Then pDownloadPB.Value += intBytesRead Else pDownloadPB.Value = pDownloadPB.Maximum
                    End If

                    ' Lets the form repaint and handle a Cancel click between chunks.
                    Application.DoEvents()
                Loop Until intBytesRead = 0 Or pCancel

                intBytesRead = 0

            Catch ex As Exception
                ' Err.Description carries the caught exception's message at this point.
                RaiseEvent DownloadFailed(objDownloadURL, Err.Description)

                Application.DoEvents()

                blnErrorFound = True
                blnAnyError = True
            Finally
                If strFileStream IsNot Nothing Then strFileStream.Close()
                If strLocalStream IsNot Nothing Then strLocalStream.Close()
                If objWebResponse IsNot Nothing Then objWebResponse.Close()
            End Try

            ' Only a finished, uncancelled item replaces its target: the old file is deleted and
            ' the temporary file is renamed over it, while a cancelled item leaves its partial dl_
            ' file behind.
            If Not blnErrorFound AndAlso Not pCancel Then
                Application.DoEvents()

                ' File.Delete does not throw when the file is absent, so a first-time download
                ' passes through.
                System.IO.File.Delete(TranslatePath(objDownloadURL.Folder) & objDownloadURL.Filename)
                System.IO.File.Move(TranslatePath(objDownloadURL.Folder) & "\dl_" & objDownloadURL.Filename,
                            TranslatePath(objDownloadURL.Folder) & objDownloadURL.Filename)

                RaiseEvent EndFileDownload(objDownloadURL)

                Application.DoEvents()
            End If

            If pCancel Then Exit For
        Next

        If pCancel Then
            ' Cancellation surfaces as an exception, so DownloadComplete is not raised and no
            ' Boolean is returned.
            Throw New Exception("Download canceled by user request.")
        End If

        RaiseEvent DownloadComplete()

        If blnAnyError Then Return False Else Return True
    End Function

    'accept the certificate only when it validated without errors
    Public Function AcceptAllCertifications(ByVal sender As Object, ByVal certification As System.Security.Cryptography.X509Certificates.X509Certificate,
    ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain, ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean

        ' The signature matches RemoteCertificateValidationCallback; nothing in this class
        ' registers it.
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function

#End Region

#Region " HtmlFunctions "

    ''' <summary>
    ''' Turns a Folder value into a directory path ending in a separator, creating missing
    ''' directories along the way. A value without a backslash is taken relative to the application
    ''' folder, and an empty value gives the application folder itself.
    ''' </summary>
    Private Function TranslatePath(ByVal FilePath As String) As String
        If Len(FilePath) > 0 Then
            If InStr(FilePath, "\") > 0 Then
                'path present and valid
                Dim arylPath() As String = Split(FilePath, "\")
                Dim lngIndex As Integer
                Dim strPath As String

                ' Always true here, because a string containing a backslash splits into at least
                ' two parts.
                If UBound(arylPath) > 0 Then
                    'OK, valid path found

                    strPath = arylPath(0) & "\"

                    For lngIndex = 1 To UBound(arylPath)
                        ' Empty segments from doubled or trailing backslashes are skipped.
                        If Len(arylPath(lngIndex)) > 0 Then
                            strPath &= arylPath(lngIndex) & "\"

                            'does directory exist?
                            If Not System.IO.Directory.Exists(strPath) Then
                                'create directory
                                System.IO.Directory.CreateDirectory(strPath)
                            End If
                        End If
                    Next

                    ' For "C:\Data\Sub" this builds and creates C:\Data\ and C:\Data\Sub\, then
                    ' returns C:\Data\Sub\\ with one more separator appended.
                    Return strPath & "\"
                End If
            Else
                'place file in application directory
                Dim arylPath() As String = Split(FilePath, "\")
                Dim lngIndex As Integer
                Dim strPath As String

                strPath = Application.StartupPath & "\"

                For lngIndex = 0 To UBound(arylPath)
                    If Len(arylPath(lngIndex)) > 0 Then
                        strPath &= arylPath(lngIndex) & "\"

                        'does directory exist?
                        If Not System.IO.Directory.Exists(strPath) Then
                            'create directory
                            System.IO.Directory.CreateDirectory(strPath)
                        End If
                    End If
                Next

                Return strPath & "\"
            End If
        Else
            'place file in application directory
            Return Application.StartupPath & "\"
        End If
    End Function

#End Region

End Class
End Namespace

' Downloads a list of URLs over HTTP into local folders, reporting progress through events and an
' optional ProgressBar. http_downloader walks its http_collection of http_downloaderItem entries
' in order. Each response is streamed in 1000-byte chunks into a "temp" subfolder of the item's
' folder. Only when a file completes without error or cancel is it moved over any existing file of
' the same name. UI pumping through DoEvents inside the loop lets a Cancel call from the same UI
' thread set the shared cancel flag mid-download.
Imports System.Net
Imports System.ComponentModel
Imports System.Windows.Forms


Namespace pelvifen
Public Class http_downloader
    Inherits Component

    ''' <summary>
    ''' Per-item URL, file name and folder used by Download, in insertion order.
    ''' </summary>
    Private m_DownloadURLItems As New http_collection
    Private m_ProgressBar As ProgressBar
    ''' <summary>
    ''' Set by Cancel and checked after every chunk and after every item; only this method changes
    ''' it.
    ''' </summary>
    Private m_OnCancel As Boolean = False

    Private components As System.ComponentModel.IContainer

    'Occurs when an error is encountered while downloading a specific file
    Public Event DownloadFailed(ByVal DownloadURLItem As http_downloaderItem, ByVal DownloadError As String)

    'Occurs when file download begings
    Public Event StartedFileDownload(ByVal DownloadURLItem As http_downloaderItem)

    'occurs when a file has finished downloading
    Public Event EndFileDownload(ByVal DownloadURLItem As http_downloaderItem)

    'Occurs each time bytes bytes are received from the server to update a progress bar
    Public Event BytesReceived(ByVal DownloadURLItem As http_downloaderItem, ByVal Bytes As Integer, ByVal TotalBytes As Integer)

    'Occurs when all of the files have been downloaded
    Public Event DownloadComplete()

    Public Event OnCanel()

    Public Property ProgressBar() As ProgressBar
        Get
            Return m_ProgressBar
        End Get
        Set(ByVal value As ProgressBar)
            m_ProgressBar = value
        End Set
    End Property
    ''' <summary>
    ''' Makes the designer serialize the items inside the collection rather than the collection
    ''' reference itself.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DownloadURLitems() As http_collection
        Get
            Return m_DownloadURLItems
        End Get
    End Property

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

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

    ''' <summary>
    ''' Download stops after the current chunk, keeps the partial file in the temp folder, skips the
    ''' move, and throws a "Canceled" exception instead of raising DownloadComplete.
    ''' </summary>
    Public Sub Cancel()
        m_OnCancel = True
        RaiseEvent OnCanel()
    End Sub
    'Downloads each file to the specified filename
    Public Function Download() As Boolean
        Dim buf(999) As Byte
        Dim BytesDownloaded, FileSize, BytesRead, arg As Integer
        Dim FileWrite As System.IO.FileStream
        Dim DownloadFile As System.IO.Stream
        Dim HttpResponse As HttpWebResponse
        Dim ErrorOccured As Boolean = False
        For Each DownloadURLItem As http_downloaderItem In m_DownloadURLItems
            Try
                ' Reset per item so one failure only suppresses the move for that item, while arg
                ' keeps the overall failure for the return value.
                ErrorOccured = False
                FileWrite = Nothing
                HttpResponse = Nothing
                BytesDownloaded = 0
                RaiseEvent StartedFileDownload(DownloadURLItem)
                If m_ProgressBar IsNot Nothing Then
                    m_ProgressBar.Value = 0
                End If


                Dim HttpRequest As HttpWebRequest = WebRequest.Create(DownloadURLItem.DownloadURL)
                HttpRequest.UserAgent = "Mozilla/4.0 (compatible; MSIE 7.0; Windows NT 6.0)"

                HttpResponse = HttpRequest.GetResponse()

                ' Writing into a "temp" subfolder first means a failed or cancelled download never
                ' overwrites the existing file at the final path.
                System.IO.Directory.CreateDirectory(GetLastFolder(DownloadURLItem.Folder) & "temp\")
                FileWrite = New System.IO.FileStream(GetLastFolder(DownloadURLItem.Folder) & "temp\" & DownloadURLItem.Filename, System.IO.FileMode.Create)

                DownloadFile = HttpRequest.GetResponse.GetResponseStream

                If m_ProgressBar IsNot Nothing Then
                    m_ProgressBar.Minimum = 0
                End If
                Console.WriteLine(HttpResponse.ContentLength)
                ' ContentLength is -1 when the server sends no length, so Maximum becomes 0. The
                ' clamp below then pins Value at 0 for the whole download.
                If m_ProgressBar IsNot Nothing AndAlso HttpResponse.ContentLength > 0 Then
                    m_ProgressBar.Maximum = CType(HttpResponse.ContentLength, Integer)
                ElseIf m_ProgressBar IsNot Nothing Then
                    m_ProgressBar.Maximum = 0
                End If


                ' Conversion of the Long length to Integer throws for files over Integer.MaxValue
                ' bytes, which lands in the Catch as a failed item; an unknown length reaches
                ' BytesReceived as -1.
                FileSize = CType(HttpResponse.ContentLength, Integer)

                Do

                    'Read in the next 1000 bytes from the DownloadFile stream
                    BytesRead = DownloadFile.Read(buf, 0, 1000)
                    'Write the bytes just read to the FileWrite stream
                    FileWrite.Write(buf, 0, BytesRead)
                    'Increase the BytesDownloaded by the number of bytes read
                    'during the previous Read() call
                    BytesDownloaded += BytesRead

                    RaiseEvent BytesReceived(DownloadURLItem, BytesDownloaded, FileSize)
                    If m_ProgressBar IsNot Nothing Then
                        ' Clamps Value so it never exceeds Maximum. With Maximum 2500, after
                        ' chunks of 1000, 1000 and 1000 the third sets Value to 2500 rather than
                        ' 3000.
                        If m_ProgressBar.Value + BytesRead <= m_ProgressBar.Maximum Then
                            m_ProgressBar.Value += BytesRead
                        Else
                            m_ProgressBar.Value = m_ProgressBar.Maximum
                        End If
                    End If

                    ' Pumps UI messages on this thread so the form repaints and a Cancel click can
                    ' be handled between chunks.
                    System.Windows.Forms.Application.DoEvents()
                Loop While Not (BytesRead = 0 Or m_OnCancel)

                'Reset the variables to download the next file
                BytesRead = 0


            Catch ex As Exception
                ' Inside a Catch, the VB Err object holds this exception, so Description is its
                ' message.
                RaiseEvent DownloadFailed(DownloadURLItem, Err.Description)
                System.Windows.Forms.Application.DoEvents()
                ErrorOccured = True
                arg = 1
            Finally
                ' Runs on success, failure and cancel alike, so the file handle is released before
                ' the move below.
                If FileWrite IsNot Nothing Then FileWrite.Close()
                If HttpResponse IsNot Nothing Then HttpResponse.Close()
            End Try
            ' Both the temp file and its final path come from GetLastFolder, so the two paths
            ' share one base folder.
            If Not ErrorOccured AndAlso Not m_OnCancel Then
                System.Windows.Forms.Application.DoEvents()
                ' The existing target is removed first because File.Move will not overwrite an
                ' existing file.
                System.IO.File.Delete(GetLastFolder(DownloadURLItem.Folder) & DownloadURLItem.Filename)
                System.IO.File.Move(GetLastFolder(DownloadURLItem.Folder) & "temp\" & DownloadURLItem.Filename, GetLastFolder(DownloadURLItem.Folder) & DownloadURLItem.Filename)
                RaiseEvent EndFileDownload(DownloadURLItem)
                System.Windows.Forms.Application.DoEvents()
            End If

            If m_OnCancel Then Exit For
        Next
        If m_OnCancel Then
            Throw New Exception("Canceled")
        End If
        RaiseEvent DownloadComplete()
        If arg = 1 Then
            Return False
        Else
            Return True
        End If
    End Function
    Public Function AcceptAllCertifications(ByVal sender As Object, _
     ByVal certification As System.Security.Cryptography. _
     X509Certificates.X509Certificate, _
     ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain, _
     ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean
        ' Accepts a certificate only when there are no policy errors.
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function
    ''' <summary>
    ''' Builds the folder path, creating each missing level along the way, and returns it with a
    ''' trailing backslash. "C:\data\x" yields "C:\data\x\\" after creating "C:\data\" and
    ''' "C:\data\x\". An empty or Nothing path gives the application startup folder.
    ''' </summary>
    Private Function GetLastFolder(ByVal Path As String) As String
        If Len(Path) > 0 Then
            If InStr(Path, "\") > 0 Then
                Dim arrPaths() As String = Split(Path, "\")
                If UBound(arrPaths) > 0 Then
                    Dim sLastFolder = arrPaths(0) & "\"
                    For i = 1 To UBound(arrPaths)
                        ' Empty segments from doubled or trailing backslashes are skipped, so
                        ' "C:\data\\" creates only "C:\data\".
                        If Len(arrPaths(i)) > 0 Then
                            sLastFolder = sLastFolder + arrPaths(i) & "\"
                            If System.IO.Directory.Exists(sLastFolder) = False Then
                                System.IO.Directory.CreateDirectory(sLastFolder)
                            End If
                        End If
                    Next
                    GetLastFolder = sLastFolder & "\"
                End If

            Else
                ' A path with no backslash is treated as relative to the startup folder: "files"
                ' becomes StartupPath & "\files\" plus one more backslash.
                Dim arrPaths() As String = Split(Path, "\")
                Dim sLastFolder = Application.StartupPath & "\"
                For i = 0 To UBound(arrPaths)
                    If Len(arrPaths(i)) > 0 Then
                        sLastFolder = sLastFolder + arrPaths(i) & "\"
                        If System.IO.Directory.Exists(sLastFolder) = False Then
                            System.IO.Directory.CreateDirectory(sLastFolder)
                        End If
                    End If
                Next
                GetLastFolder = sLastFolder & "\"
            End If
        Else
            GetLastFolder = Application.StartupPath & "\"
        End If


    End Function
End Class

'Collection holds one or more Download URL Items
Public Class http_collection
    Inherits CollectionBase

    Public Function Add(ByVal Item As http_downloaderItem) As Integer
        Return List.Add(Item)
    End Function

    ''' <summary>
    ''' Wraps a bare URL in a new item whose Folder is Nothing, so Download saves it under the
    ''' application folder; the returned value is the new index.
    ''' </summary>
    Public Function Add(ByVal DownloadURL As String) As Integer
        Dim Item As New http_downloaderItem
        Item.DownloadURL = DownloadURL
        Return List.Add(Item)
    End Function

    Public Sub Remove(ByVal Item As http_downloaderItem)
        List.Remove(Item)
    End Sub

    Public Function IndexOf(ByVal Item As http_downloaderItem) As Integer
        Return List.IndexOf(Item)
    End Function

    Default Public Property Items(ByVal Index As Integer) As http_downloaderItem
        Get
            Return DirectCast(List.Item(Index), http_downloaderItem)
        End Get
        Set(ByVal Value As http_downloaderItem)
            List(Index) = Value
        End Set
    End Property
End Class
''' <summary>
''' One download entry; Filename is derived from DownloadURL and cannot be set directly.
''' </summary>
<ToolboxItem(False)> _
<DesignTimeVisible(False)> _
<DefaultProperty("Header")> _
Public Class http_downloaderItem
    Inherits Component

    Private m_DownloadURL As String
    Private m_Filename As String
    Private m_Folder As String = Nothing

    Public Property DownloadURL() As String
        Get
            Return m_DownloadURL
        End Get
        Set(ByVal value As String)
            If InStr(value, "/") > 0 Then
                Dim arrDownloadPath() As String = Split(value, "/")
                m_Filename = arrDownloadPath(UBound(arrDownloadPath))
                m_DownloadURL = value
            Else
                Throw New Exception("Invalid URL Path")
            End If
        End Set
    End Property
    Public ReadOnly Property Filename() As String
        Get
            Return m_Filename
        End Get
    End Property
    ''' <summary>
    ''' Blank or Nothing makes GetLastFolder fall back to the application startup folder; a value
    ''' without a backslash is created under that folder.
    ''' </summary>
    <System.ComponentModel.Category("Folder to save file to blank for application folder")> _
    <System.ComponentModel.Description("Folder to save file to blank for application folder")> _
        Public Property Folder() As String
        Get
            Return m_Folder
        End Get
        Set(ByVal value As String)
            m_Folder = value
        End Set
    End Property
End Class

End Namespace

Imports System.IO
Imports System.ComponentModel

Namespace pelvifen
''' <summary>
''' Collection class for http download items.
''' </summary>
Public Class http_collection
    Inherits System.Collections.CollectionBase

    ''' <summary>
    ''' Adds a http_downloaderItem to the collection.
    ''' </summary>
    ''' <param name="Item">http_downloaderItem to add</param>
    ''' <returns>position in collection</returns>
    Public Function Add(ByVal Item As http_downloaderItem) As Integer
        ' Returns the zero-based index the item was stored at.
        Return Me.List.Add(Item)
    End Function

    ''' <summary>
    ''' Adds a http_downloaderItem to the collection.
    ''' </summary>
    ''' <param name="DownloadURL">URL to download</param>
    ''' <returns>position in collection</returns>
    Public Function Add(ByVal DownloadURL As String) As Integer
        ' An invalid address throws here, before anything is added to the collection.
        Dim added_Item As New http_downloaderItem
        added_Item.DownloadURL = DownloadURL
        Return Me.List.Add(added_Item)
    End Function

    ''' <summary>
    ''' Removes a http_downloaderItem from the collection.
    ''' </summary>
    ''' <param name="Item">item to remove</param>
    Public Sub Remove(ByVal Item As http_downloaderItem)
        Me.List.Remove(Item)
    End Sub

    ''' <summary>
    ''' Returns index of item
    ''' </summary>
    ''' <param name="Item">item to look for</param>
    Public Function IndexOf(ByVal Item As http_downloaderItem) As Integer
        Return Me.List.IndexOf(Item)
    End Function

    ''' <summary>
    ''' Returns http_downloaderItem item from collection
    ''' </summary>
    ''' <param name="Index">Index to retrieve</param>
    Default Public Property Items(ByVal Index As Integer) As http_downloaderItem
        Get
            Return CType(Me.List.Item(Index), http_downloaderItem)
        End Get
        Set(ByVal Value As http_downloaderItem)
            Me.List.Item(Index) = Value
        End Set
    End Property
End Class

<ToolboxItem(False), DesignTimeVisible(False), DefaultProperty("Header")> _
Public Class http_downloaderItem
    Inherits Component
    Private _downloadURL As String
    Private _filename As String
    ''' <summary>
    ''' Nothing means the application folder.
    ''' </summary>
    Private _folder As String = Nothing
    Public Property DownloadURL() As String
        Get
            Return _downloadURL
        End Get
        Set(ByVal Value As String)
            If InStr(Value, "http://") > 0 OrElse InStr(Value, "https://") > 0 Then
                Dim pres() As String = Split(Value, "/")
                _filename = pres(UBound(pres))
                _downloadURL = Value
            Else
                Throw New Exception("Non Valid URL")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Set only through DownloadURL; Nothing until an address is assigned.
    ''' </summary>
    Public ReadOnly Property Filename() As String
        Get
            Return _filename
        End Get
    End Property
    ''' <summary>
    ''' Folder to save file to blank for app folder
    ''' </summary>
    <Description("Folder to save file to blank for application folder"), Category("Folder to save file to blank for application folder")> _
    Public Property Folder() As String
        Get
            Return _folder
        End Get
        Set(ByVal value As String)
            _folder = value
        End Set
    End Property
End Class

End Namespace

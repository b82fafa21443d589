' Stand-in for the scanner that turbo04 reaches through WIA (the COM device manager and its
' interop types WIA.Device and WIA.WiaDeviceType), which can't be had here. It scans nothing:
' each folder under WIA in the current folder is a scanner named by the folder, and the .bmp
' files in it are the pages waiting in it. A scan takes the first page (by name) out of the
' folder and hands back its bytes; with no page left the scan fails, as a scanner does.
' CreateObject("WIA.DeviceManager") finds DeviceManager by its ProgId.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Global.WIA

    Public Enum WiaDeviceType
        UnspecifiedDeviceType = 0
        ScannerDeviceType = 1
        CameraDeviceType = 2
        VideoDeviceType = 3
    End Enum

    <ComVisible(True), ProgId("WIA.DeviceManager")>
    Public Class DeviceManager
        Public ReadOnly Property DeviceInfos As New DeviceInfos
    End Class

    Public Class DeviceInfos
        Private ReadOnly Folders As String() = If(Directory.Exists("WIA"), Directory.GetDirectories("WIA"), New String() {})

        Public ReadOnly Property Count As Integer
            Get
                Return Folders.Length
            End Get
        End Property

        ' 1-based, as in COM.
        Default Public ReadOnly Property Item(Index As Object) As DeviceInfo
            Get
                Return New DeviceInfo(Folders(CInt(Index) - 1))
            End Get
        End Property
    End Class

    Public Class DeviceInfo
        Private ReadOnly Folder As String

        Public Sub New(Folder As String)
            Me.Folder = Folder
            Properties("Name").Value = Path.GetFileName(Folder)
        End Sub

        Public ReadOnly Property Type As WiaDeviceType = WiaDeviceType.ScannerDeviceType
        Public ReadOnly Property Properties As New Properties

        Public Function Connect() As Device
            Return New Device(Folder)
        End Function
    End Class

    Public Class Device
        Public ReadOnly Property Items As Items

        Public Sub New(Folder As String)
            Items = New Items(Folder)
        End Sub
    End Class

    Public Class Items
        Private ReadOnly Folder As String

        Public Sub New(Folder As String)
            Me.Folder = Folder
        End Sub

        ' The scanner's one item, its flatbed.
        Default Public ReadOnly Property Item(Index As Object) As Item
            Get
                Return New Item(Folder)
            End Get
        End Property
    End Class

    Public Class Item
        Private ReadOnly Folder As String

        Public Sub New(Folder As String)
            Me.Folder = Folder
        End Sub

        ' Resolution and the like: kept, not used.
        Public ReadOnly Property Properties As New Properties

        ' Takes the next page out of the scanner; fails when there is none.
        Public Function Transfer(Optional FormatID As String = "") As Object
            Dim Page As String = Directory.GetFiles(Folder, "*.bmp").OrderBy(Function(f) f, StringComparer.Ordinal).FirstOrDefault()
            If Page Is Nothing Then Throw New COMException("No page in the scanner " & Folder)
            Dim Image As New ImageFile(File.ReadAllBytes(Page))
            File.Delete(Page)
            Return Image
        End Function
    End Class

    Public Class ImageFile
        Private ReadOnly Bytes As Byte()

        Public Sub New(Bytes As Byte())
            Me.Bytes = Bytes
        End Sub

        Public Sub SaveFile(Filename As String)
            File.WriteAllBytes(Filename, Bytes)
        End Sub
    End Class

    Public Class Properties
        Private ReadOnly Values As New Dictionary(Of String, [Property])

        Default Public ReadOnly Property Item(Index As Object) As [Property]
            Get
                If Not Values.ContainsKey(CStr(Index)) Then Values(CStr(Index)) = New [Property]
                Return Values(CStr(Index))
            End Get
        End Property
    End Class

    Public Class [Property]
        Public Property Value As Object
    End Class
End Namespace

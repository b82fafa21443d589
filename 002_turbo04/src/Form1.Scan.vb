Partial Class Form1

    ''' <summary>
    ''' Scans one page with the WIA scanner whose name holds Scaner, as Form1_Load looks it up,
    ''' at Dpi into scan.bmp in the scan folder (PathName in the registry, as turbo06 keeps it,
    ''' else c:\turbo\bmp), and sets FileName to it. With no such scanner or no page, FileName is
    ''' "" and Form1_Load ends.
    ''' </summary>
    Private Sub ScanWiaScaner()
        Const wiaFormatBMP As String = "{B96B3CAB-0728-11D3-9D7B-0000F81EF32E}"
        Dim Device As WIA.Device = Nothing
        Dim objWia As Object = CreateObject("WIA.DeviceManager")
        Dim Item, Image As Object
        Dim Folder As String
        Dim i As Integer
        FileName = ""
        For i = 1 To objWia.DeviceInfos.Count
            If objWia.DeviceInfos(i).Type = WIA.WiaDeviceType.ScannerDeviceType Then
                If InStr(objWia.DeviceInfos(i).Properties("Name").Value, Scaner) Then
                    Device = objWia.DeviceInfos(i).Connect
                    Exit For
                End If
            End If
        Next
        If Device Is Nothing Then Exit Sub
        Folder = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", Nothing)
        If Folder = "" Then Folder = "c:\turbo\bmp"
        Try
            Item = Device.Items(1)
            Item.Properties("Horizontal Resolution").Value = Dpi
            Item.Properties("Vertical Resolution").Value = Dpi
            Image = Item.Transfer(wiaFormatBMP)
            Image.SaveFile(Folder & "\scan.bmp")
            FileName = Folder & "\scan.bmp"
        Catch
        End Try
    End Sub
End Class

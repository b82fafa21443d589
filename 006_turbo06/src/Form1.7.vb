' Form1 stamps fixed square patches of colour bytes into an already-open bitmap file at grid
' positions looked up in W360XYcordinat, and works out a day number from a JSON programme list
' downloaded at run time. Each Sine routine sizes its square from Dpi and the
' pixels-per-millimetre fields, centres it on the grid cell, then writes bytes from its own number
' array straight into file FreeFl. This relies on FileSize and WidthBytes already describing that
' file. The My.Resources and My.Settings modules give lazy access to two bitmap resources and to
' the settings object, which is saved on shutdown.
Imports System.ComponentModel
Imports System.IO
Imports System.Configuration
Imports System.Web.Script.Serialization


Imports System.Drawing.Imaging

Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Indexed as (x, y, axis): axis 0 holds the centre pixel column of cell (x, y) and axis 1 its
    ''' centre pixel row. It is declared here but not allocated, so it must be filled before any
    ''' Sine routine runs.
    ''' </summary>
    Dim W360XYcordinat As Integer(,,)


    ''' <summary>
    ''' Writes the bytes of Sine1Nums into the square centred on cell (x, y). The square spans
    ''' size\2 pixels on each side of the centre, so it is 2*(size\2)+1 pixels wide. A size of 10 or
    ''' 11 both give 11 pixels, which uses 11*11*3 = 363 array entries, and the array must hold at
    ''' least that many.
    ''' </summary>
    Public Sub Sine1(x As Integer, y As Integer)
        ' The square edge in millimetres is 255/Dpi. For example, Dpi 300 gives 0.85 mm, which is
        ' then scaled by the pixels-per-millimetre factors.
        InSquareInMilimeter = 255 / Dpi
        InHorizSquareInPixels = CInt(HorizPixelsPerMlimeter * InSquareInMilimeter)
        InVerticalSquareInPixels = VerticalPixelsPerMlimeter * InSquareInMilimeter

        InXUpLeftInPixels = W360XYcordinat(x, y, 0) - InHorizSquareInPixels \ 2
        InYUpLeftInPixels = W360XYcordinat(x, y, 1) - InVerticalSquareInPixels \ 2

        InXRightDownInPixels = W360XYcordinat(x, y, 0) + InHorizSquareInPixels \ 2
        InYRightDownInPixels = W360XYcordinat(x, y, 1) + InVerticalSquareInPixels \ 2

        Dim Bytenum As Integer
        Dim ByteNumColor As Integer
        Dim ColorChar As Char
        Dim YPixel As Integer
        Dim XPixel As Integer
        Dim SineIndex As Integer
        SineIndex = 0
        ' Rows run from the bottom edge up and each row runs left to right, three bytes per pixel.
        ' SineIndex therefore reads the array in that bottom-up, row-major order.
        For YPixel = InYRightDownInPixels To InYUpLeftInPixels Step -1
            For XPixel = InXUpLeftInPixels To InXRightDownInPixels
                For ByteNumColor = 1 To 3
                    ' Rows are located backwards from the end of the file, one WidthBytes per row.
                    ' With FileSize 1000, WidthBytes 30, YPixel 2, XPixel 1 and ByteNumColor 1,
                    ' the position is 1000-60+0+1 = 941. Higher YPixel values therefore land
                    ' earlier in the file.
                    Bytenum = FileSize - (YPixel * WidthBytes) + ((XPixel - 1) * 3) + ByteNumColor
                    ColorChar = Chr256(Sine1Nums(SineIndex))
                    ' Writes ColorChar at byte position Bytenum of the open file number FreeFl.
                    ' The file must already be open for this to work.
                    FilePut(FreeFl, ColorChar, Bytenum, True)
                    SineIndex = SineIndex + 1
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Identical to Sine1 except that the bytes come from SinexNums. Any change to the geometry or
    ''' byte positions should be kept in step across all four routines.
    ''' </summary>
    Public Sub SineX(x As Integer, y As Integer)
        InSquareInMilimeter = 255 / Dpi
        InHorizSquareInPixels = CInt(HorizPixelsPerMlimeter * InSquareInMilimeter)
        InVerticalSquareInPixels = VerticalPixelsPerMlimeter * InSquareInMilimeter

        InXUpLeftInPixels = W360XYcordinat(x, y, 0) - InHorizSquareInPixels \ 2
        InYUpLeftInPixels = W360XYcordinat(x, y, 1) - InVerticalSquareInPixels \ 2

        InXRightDownInPixels = W360XYcordinat(x, y, 0) + InHorizSquareInPixels \ 2
        InYRightDownInPixels = W360XYcordinat(x, y, 1) + InVerticalSquareInPixels \ 2

        Dim Bytenum As Integer
        Dim ByteNumColor As Integer
        Dim ColorChar As Char
        Dim YPixel As Integer
        Dim XPixel As Integer
        Dim SineIndex As Integer
        SineIndex = 0
        For YPixel = InYRightDownInPixels To InYUpLeftInPixels Step -1
            For XPixel = InXUpLeftInPixels To InXRightDownInPixels
                For ByteNumColor = 1 To 3
                    Bytenum = FileSize - (YPixel * WidthBytes) + ((XPixel - 1) * 3) + ByteNumColor
                    ColorChar = Chr256(SinexNums(SineIndex))
                    FilePut(FreeFl, ColorChar, Bytenum, True)
                    SineIndex = SineIndex + 1
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Identical to Sine1 except that the bytes come from Sine2Nums.
    ''' </summary>
    Public Sub Sine2(x As Integer, y As Integer)
        InSquareInMilimeter = 255 / Dpi
        InHorizSquareInPixels = CInt(HorizPixelsPerMlimeter * InSquareInMilimeter)
        InVerticalSquareInPixels = VerticalPixelsPerMlimeter * InSquareInMilimeter

        InXUpLeftInPixels = W360XYcordinat(x, y, 0) - InHorizSquareInPixels \ 2
        InYUpLeftInPixels = W360XYcordinat(x, y, 1) - InVerticalSquareInPixels \ 2

        InXRightDownInPixels = W360XYcordinat(x, y, 0) + InHorizSquareInPixels \ 2
        InYRightDownInPixels = W360XYcordinat(x, y, 1) + InVerticalSquareInPixels \ 2

        Dim Bytenum As Integer
        Dim ByteNumColor As Integer
        Dim ColorChar As Char
        Dim YPixel As Integer
        Dim XPixel As Integer
        Dim SineIndex As Integer
        SineIndex = 0
        For YPixel = InYRightDownInPixels To InYUpLeftInPixels Step -1
            For XPixel = InXUpLeftInPixels To InXRightDownInPixels
                For ByteNumColor = 1 To 3
                    Bytenum = FileSize - (YPixel * WidthBytes) + ((XPixel - 1) * 3) + ByteNumColor
                    ColorChar = Chr256(Sine2Nums(SineIndex))
                    FilePut(FreeFl, ColorChar, Bytenum, True)
                    SineIndex = SineIndex + 1
                Next
            Next
        Next

    End Sub


    ''' <summary>
    ''' Identical to Sine1 except that the bytes come from SineSTNums.
    ''' </summary>
    Public Sub SineST(x As Integer, y As Integer)
        InSquareInMilimeter = 255 / Dpi
        InHorizSquareInPixels = CInt(HorizPixelsPerMlimeter * InSquareInMilimeter)
        InVerticalSquareInPixels = VerticalPixelsPerMlimeter * InSquareInMilimeter

        InXUpLeftInPixels = W360XYcordinat(x, y, 0) - InHorizSquareInPixels \ 2
        InYUpLeftInPixels = W360XYcordinat(x, y, 1) - InVerticalSquareInPixels \ 2

        InXRightDownInPixels = W360XYcordinat(x, y, 0) + InHorizSquareInPixels \ 2
        InYRightDownInPixels = W360XYcordinat(x, y, 1) + InVerticalSquareInPixels \ 2

        Dim Bytenum As Integer
        Dim ByteNumColor As Integer
        Dim ColorChar As Char
        Dim YPixel As Integer
        Dim XPixel As Integer
        Dim SineIndex As Integer
        SineIndex = 0
        For YPixel = InYRightDownInPixels To InYUpLeftInPixels Step -1
            For XPixel = InXUpLeftInPixels To InXRightDownInPixels
                For ByteNumColor = 1 To 3
                    Bytenum = FileSize - (YPixel * WidthBytes) + ((XPixel - 1) * 3) + ByteNumColor
                    ColorChar = Chr256(SineSTNums(SineIndex))
                    FilePut(FreeFl, ColorChar, Bytenum, True)
                    SineIndex = SineIndex + 1
                Next
            Next
        Next
    End Sub


    ''' <summary>
    ''' Returns through DayOfTochnia a day number from 1 to 7. It starts from today and, when the
    ''' registry flag allows, moves back to the nearest day marked active in the downloaded list.
    ''' Any failure inside the Try leaves today's value in place.
    ''' </summary>
    Public Sub BringTochniaNumber(ByRef DayOfTochnia As Integer)
        ' Slots 1 to 7 are used as day flags. A value of -1 marks a day as active and 0 leaves it
        ' inactive.
        Dim DayOfWeekActive As Integer() = New Integer(8) {}
        ' DayOfWeek counts Sunday as 0, so this gives 1 for Sunday through 7 for Saturday.
        DayOfTochnia = Date.Today.DayOfWeek + 1
        Dim InternetState As Integer
        Dim reg_reade As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "InterNet", Nothing))
        ' A missing registry value reads as an empty string and is treated as 0, which skips the
        ' download entirely.
        If reg_reade = "" Then
            InternetState = 0
        Else
            InternetState = Val(reg_reade)
        End If
        If InternetState <> 0 Then
            Try
                Try
                    ' Deletes the previous copy so that a failed download cannot leave stale data
                    ' to be parsed. An error from the delete, such as the file not existing, is
                    ' ignored.
                    Kill("c:\turbo007\RPMProgrammList_1_06.json")

                Catch ex As Exception
                End Try

                ' The list's address is the registry value ProgrammListUrl when it is set (a run or test
                ' points it at this machine), else the published list.
                Dim ListUrl As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "ProgrammListUrl", Nothing))
                If ListUrl = "" Then ListUrl = "https://affiliates-xml.winner.co.il/xmls/RPMProgrammList_1.json"
                My.Computer.Network.DownloadFile(ListUrl, "c:\turbo007\RPMProgrammList_1_06.json")

                Application.DoEvents()
                Dim ln As String = ""
                Using sr As StreamReader = New StreamReader("c:\turbo007\RPMProgrammList_1_06.json")
                    ln = sr.ReadToEnd
                End Using
                ' The top level of the JSON is read as a dictionary, and only its "array" entry is
                ' used.
                Dim obj As Object = serializer.Deserialize(Of Object)(ln)
                Dim prett As String = serializer.Serialize(obj)
                Dim dict As New Dictionary(Of String, Object)()
                Dim arrayLevel1 As New ArrayList
                Dim arrayLevel2 As New ArrayList

                Dim dt As New DataTable
                Dim n As Integer
                Dim rpmProgrammeId_NUM_s As String
                Dim templateId_NUM_s As String
                Dim templateIndex_NUM_s As String
                For Each item1 As KeyValuePair(Of String, Object) In obj
                    If item1.Key = "array" Then
                        dt = New DataTable(item1.Key)
                        For Each value As Dictionary(Of String, Object) In item1.Value
                            ' Columns are created from the keys of the first element only. A later
                            ' element with a key the first lacks makes newRow(v.Key) raise, and
                            ' the outer Catch then abandons the whole lookup.
                            If dt.Rows.Count = 0 Then
                                For Each kvp In value.Keys
                                    dt.Columns.Add(kvp, GetType(Object))

                                Next
                            End If
                            Dim newRow As DataRow = dt.NewRow
                            For Each v As KeyValuePair(Of String, Object) In value
                                newRow(v.Key) = v.Value
                                If v.Key = "rpmProgrammeTemplates" Then
                                End If
                            Next
                            dt.Rows.Add(newRow)

                        Next

                    End If

                Next

                ' For each row, templates are read at n2 = 0, 1, 2 and so on until an index or key
                ' lookup raises. The raise ends that row's scan, so it doubles as the loop's end
                ' condition.
                For n = 0 To dt.Rows.Count - 1

                    Dim n2 As Integer = 0

                    Do
                        Try

                            arrayLevel1 = New ArrayList
                            arrayLevel1.Add(dt.Rows(n).Item("rpmProgrammeTemplates")(n2))
                            ' Str puts a leading space before non-negative numbers, and Mid from
                            ' position 2 strips it. For example, Str(3) is " 3", which becomes
                            ' "3".
                            templateId_NUM_s = Mid(Str(arrayLevel1(0)("templateId")), 2)
                            templateIndex_NUM_s = Mid(Str(arrayLevel1(0)("templateIndex")), 2)

                            arrayLevel2 = New ArrayList
                            ' A template without a first rpmProgrammes entry raises here, which
                            ' also stops the scan of the remaining templates in that row.
                            arrayLevel2.Add(arrayLevel1(0)("rpmProgrammes")(0))
                            rpmProgrammeId_NUM_s = Mid(Str(arrayLevel2(0)("rpmProgrammeId")), 2)

                            Dim closeDateTime_str As String = arrayLevel2(0)("closeDateTime")


                            If dt.Rows(n).Item("gameName") = "Line" Then

                                ' Only "Line" rows whose templateIndex is from 1 to 7 mark a day,
                                ' so other indices cannot reach outside the flag array.
                                If Val(templateIndex_NUM_s) > 0 And Val(templateIndex_NUM_s) < 8 Then
                                    DayOfWeekActive(Val(templateIndex_NUM_s)) = -1

                                End If
                            End If
                            n2 = n2 + 1
                        Catch ex As Exception
                            Exit Do
                        End Try
                    Loop
                Next n

                Dim nStep As Integer
                ' Walks back from today over seven days, adding 7 to values below 1, and stops at
                ' the first active day. With today 4 and only day 6 active, the walk goes 4, 3, 2,
                ' 1, 0→7, -1→6 and stops at 6.
                For n3 = DayOfTochnia To DayOfTochnia - 6 Step -1
                    nStep = n3

                    If nStep < 1 Then
                        nStep = 7 + (nStep)
                    Else
                        nStep = nStep
                    End If
                    If DayOfWeekActive(nStep) Then
                        Exit For
                    End If
                Next
                ' If no day is active, nStep keeps its last value, today-6 wrapped. That is the
                ' day after today, so 3 gives 4 and 7 gives 1.
                DayOfTochnia = nStep

            Catch ex As Exception
            End Try

        End If
    End Sub


End Class
Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        ''' <summary>
        ''' Created on first use of ResourceManager and then reused for every lookup.
        ''' </summary>
        Private resourceMan As Global.System.Resources.ResourceManager

        ''' <summary>
        ''' While this is Nothing, lookups use the current thread's UI culture.
        ''' </summary>
        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("turbo06.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the "Audio" image from the resources. If no such resource exists, GetObject
        ''' returns Nothing and so does this property.
        ''' </summary>
        Friend ReadOnly Property Audio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Audio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        ''' Returns the "NoAudio" image, with the same Nothing result when the resource is absent.
        ''' </summary>
        Friend ReadOnly Property NoAudio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NoAudio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' One shared, synchronized settings instance is used by every caller.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            ' Settings are saved on shutdown only when the application's save-on-exit option is
            ' enabled.
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
                ' Checks the flag both outside and inside the lock so that the Shutdown handler is
                ' attached exactly once, even when several threads first read Default at the same
                ' moment.
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.turbo06.My.MySettings
            Get
                ' Forwards to the shared instance, so the first read of My.Settings also attaches
                ' the save-on-shutdown handler.
                Return Global.turbo06.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

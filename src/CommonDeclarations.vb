' Module-level globals hold state shared across the program: user-role and product flags, the OLE
' DB connection string for the Jet database, serial-port and Modbus settings, and one ZalrinexHost
' instance whose ShowFeedback event is copied into gCurrentTime. The module also declares Win32
' P/Invoke signatures for device-change notification, setup-API device-interface enumeration and
' BitBlt, plus the sequential-layout classes and structures passed to them. gConnectionString is
' built from GetDBPath while the module's fields initialize, so the saved database location must
' be in place before the module is first touched.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Module CommonDeclarations

    ''' <summary>
    ''' Each level has an explicit integer from 0 to 7, so reordering the members does not change
    ''' the number behind any name.
    ''' </summary>
    Public Enum RegisteredUser
        Development = 0
        FullFactory = 1
        RestrictedFactory = 2
        FullService = 3
        RestrictedService = 4
        SingleUser = 5
        Distrubutor = 6
        Unregistered = 7
    End Enum

    ''' <summary>
    ''' Explicit values 0 to 5; gUserType below starts at StandardUser (5).
    ''' </summary>
    Public Enum UserType
        ProductionUser = 0
        ServiceUser = 1
        DistributionUser = 2
        EngineerUser = 3
        SalesUser = 4
        StandardUser = 5
    End Enum


    ''' <summary>
    ''' Evaluated once, when the module's fields are initialized, by calling GetDBPath. With no
    ''' saved setting the file is looked for in CommonAppDataPath plus "\Database". A later change
    ''' to the setting is not seen until the module is initialized again. The file name here is
    ''' written out separately from gDBName, so the two must be kept in step.
    ''' </summary>
    Public gConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & CommonDeclarations.GetDBPath() & "\ZALRINEXLinearisationsProdRelease.mdb"
    Public gDBName As String = "ZALRINEXLinearisationsProdRelease.mdb"
    Public gProductionUser As Boolean = False
    Public gServiceUser As Boolean = False
    Public gDistributionUser As Boolean = False
    Public gEngineerUser As Boolean = False
    Public gSalesUser As Boolean = False
    Public gStandardUser As Boolean = False
    Public gViewOnlyUser As Boolean = False
    Public gRenriren As Boolean = False
    Public gDraravo As Boolean = False
    Public gDalneVan As Boolean = False
    Public gCynorel As Boolean = False
    Public gNORLALIX As Boolean = False
    Public gMelvelio As Boolean = False
    Public gValidLicense As Boolean = False
    Public gUseSQL As Boolean = True
    Public gUserType As UserType = UserType.StandardUser
    Public gFullDataPoints As Integer = 0 'Number of datapoints being recorded at the present time
    Public gChannelsHaveLoaded As Boolean = False 'Use to determine if the channels have loaded and controls are accepting values
    Public gUserDescription As String = String.Empty
    Public gLanguage As String = String.Empty
    Public gSomethingHasChanged As Boolean = False


    Public gChartIsUsed As Boolean = False 'var which determines wether the chart is currently being used or not
    Public gSerialNumber As String = String.Empty
    Public gPortName As String = String.Empty
    Public gModbusAddress As Integer = 0
    Public gFullAddressScan As Integer = 0
    Public gStopOnFirst As Integer = 0
    Public gUnitPercentageOfRange As Boolean = False
    ''' <summary>
    ''' WithEvents is what lets the Handles clause on gZalrinexLayer_ShowFeedback attach to this
    ''' instance, which is created during module initialization.
    ''' </summary>
    Public WithEvents gZalrinexLayer As New ZalrinexHost()
    Public gInstrumentSelected As Boolean = False
    Public gInitialCalibration As Boolean = False
    Public gPerformingMaintenance As Boolean = False


    ''' <summary>
    ''' flags selects whether recipient is a window handle (DeviceNotifyWindowHandle, 0) or a
    ''' service handle (DeviceNotifyServiceHandle, 1), optionally combined with
    ''' DeviceNotifyAllInterfaceClasses. notificationFilter points to a structure that starts with
    ''' the broadcast header below. The returned handle is released with
    ''' UnregisterDeviceNotification.
    ''' </summary>
    <DllImport("user32.dll", CharSet:=CharSet.Auto, EntryPoint:="RegisterDeviceNotification")> _
    Public Function RegisterDeviceNotification(ByVal recipient As IntPtr, ByVal notificationFilter As IntPtr, ByVal flags As Integer) As IntPtr
    End Function
    <DllImport("setupapi.dll", EntryPoint:="SetupCreateDeviceInfoList")> _
    Public Function SetupCreateDeviceInfoList(ByRef deviceKey As Guid, ByVal windowParent As Integer) As Integer
    End Function
    <DllImport("setupapi.dll", EntryPoint:="SetupDestroyDeviceInfoList")> _
    Public Function SetupDestroyDeviceInfoList(ByVal deviceInformationSet As IntPtr) As Integer
    End Function
    ''' <summary>
    ''' Called with memberIndex 0, 1, 2 and so on; it returns False once the index passes the last
    ''' interface. DataSize in the DeviceInterfaceData passed in has to be set to the structure's
    ''' size before the call.
    ''' </summary>
    <DllImport("setupapi.dll", EntryPoint:="SetupEnumDeviceInterfaces")> _
    Public Function SetupEnumDeviceInterfaces(ByVal deviceInformationSet As IntPtr, ByVal deviceInformationData As Integer, ByRef interfaceKey As Guid, ByVal _
    memberIndex As Integer, ByRef deviceInterfaceDataInstance As DeviceInterfaceData) As Boolean
    End Function
    ''' <summary>
    ''' flags is normally built from DeviceInterfacePresent (&amp;H2) and
    ''' DeviceInterfaceDeviceInterface (&amp;H10) declared below. The returned set is released with
    ''' SetupDestroyDeviceInfoList.
    ''' </summary>
    <DllImport("setupapi.dll", CharSet:=CharSet.Auto, EntryPoint:="SetupGetClassDevs")> _
    Public Function SetupGetClassDevs(ByRef deviceKey As Guid, ByVal enumerator As String, ByVal windowParent As Integer, ByVal flags As Integer) As IntPtr
    End Function
    ''' <summary>
    ''' The usual pattern is two calls: the first with a null detail pointer and size 0 only fills
    ''' requiredSize, and the second passes a buffer of that size to receive the device path.
    ''' </summary>
    <DllImport("setupapi.dll", CharSet:=CharSet.Auto, EntryPoint:="SetupGetDeviceInterfaceDetail")> _
    Public Function SetupGetDeviceInterfaceDetail(ByVal deviceInformationSet As IntPtr, _
    ByRef deviceInterfaceDataInstance As DeviceInterfaceData, ByVal deviceInterfaceDetailData As IntPtr, ByVal _
    deviceInterfaceDetailDataSize As Integer, ByRef requiredSize As Integer, ByVal deviceInfoData As IntPtr) As Boolean
    End Function
    <DllImport("user32.dll", EntryPoint:="UnregisterDeviceNotification")> _
    Public Function UnregisterDeviceNotification(ByVal handle As IntPtr) As Boolean
    End Function
    ''' <summary>
    ''' The first two are WM_DEVICECHANGE wParam values (arrival and removal complete); that message
    ''' is WindowsMessageDeviceChange (&amp;H219). The DeviceNotify* values are header device types
    ''' (port 3, interface 5, handle 6) and RegisterDeviceNotification flags.
    ''' </summary>
    Public Const BroadcastDeviceArrival As Integer = &H8000
    Public Const DeviceNotifyRemoveComplete As Integer = &H8004
    Public Const DeviceNotifyPort As Integer = &H3
    Public Const DeviceNotifyInterface As Integer = &H5
    Public Const DeviceNotifyHandle As Integer = &H6
    Public Const DeviceNotifyAllInterfaceClasses As Integer = &H4
    Public Const DeviceNotifyServiceHandle As Integer = &H1
    Public Const DeviceNotifyWindowHandle As Integer = &H0
    Public Const WindowsMessageDeviceChange As Integer = &H219
    Public Const gOffset As Integer = 0
    ''' <summary>
    ''' Overwritten with the latest status integer each time gZalrinexLayer raises ShowFeedback.
    ''' </summary>
    Public gCurrentTime As Integer = 0

    Public Enum InputType
        eHex
        eByte
        eInt8
        eInt16
        eInt32
        eInt64
        eUInt8
        eUInt16
        eUInt32
        eUInt64
        eSingle
        eDouble
        eDate
        eString
    End Enum


    ''' <summary>
    ''' The fields must stay in this order to match the native interface notification. DeviceName is
    ''' a single Short, so it holds only the first UTF-16 unit of the name that follows in memory.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Public Class DeviceBroadcastDeviceInterface
        Public DeviceSize As Integer
        Public DeviceType As Integer
        Public DeviceReserved As Integer
        Public DeviceIdentifier As Guid
        Public DeviceName As Short
    End Class
    <StructLayout(LayoutKind.Sequential)> _
    Public Class DeviceBroadcastDevicePort
        Public DeviceSize As Integer
        Public DeviceType As Integer
        Public DeviceReserved As Integer
        Public DeviceName() As Char
    End Class
    ''' <summary>
    ''' Unlike the class above, the identifier is 16 raw bytes (the size of a Guid) and the name is
    ''' a fixed 255-character Unicode buffer. That lets a single marshal copy bring out the whole
    ''' null-terminated device path of a notification.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Unicode)> _
    Public Class DeviceBroadcastDeviceInterfaceMarshalled
        Public DeviceSize As Integer
        Public DeviceType As Integer
        Public DeviceReserved As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16, ArraySubType:=UnmanagedType.U1)> _
        Public DeviceIdentifier() As Byte
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=255)> _
        Public DeviceName() As Char
    End Class
    <StructLayout(LayoutKind.Sequential)> _
    Public Class DeviceBroadcastHandle
        Public HandleSize As Integer
        Public HandleType As Integer
        Public HandleReserved As Integer
        Public HandleHandle As Integer
        Public HandleNotify As Integer
    End Class
    ''' <summary>
    ''' Shared first three fields of every device notification. HeaderDeviceType is read first to
    ''' choose which of the layouts above to marshal the rest into.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Public Class DeviceBroadcastHeader
        Public HeaderSize As Integer
        Public HeaderDeviceType As Integer
        Public HeaderReserved As Integer
    End Class
    Public Structure DeviceInformationData
        Dim InfoSize As Integer
        Dim InfoIdentifier As Guid
        Dim InfoDeviceInstance As Integer
        Dim InfoReserved As Integer
    End Structure
    ''' <summary>
    ''' DataSize must hold the structure's size before it is passed to SetupEnumDeviceInterfaces or
    ''' SetupGetDeviceInterfaceDetail.
    ''' </summary>
    Public Structure DeviceInterfaceData
        Dim DataSize As Integer
        Dim DataInterfaceIdentifier As Guid
        Dim DataFlags As Integer
        Dim DataReserved As Integer
    End Structure
    Public Structure DeviceInterfaceDetailData
        Dim DetailSize As Integer
        Dim DetailDevicePath As String
    End Structure
    Public Const DeviceInterfacePresent As Short = &H2
    Public Const DeviceInterfaceDeviceInterface As Short = &H10
    ''' <summary>
    ''' Returns False on failure; because SetLastError is True, Marshal.GetLastWin32Error then gives
    ''' the reason.
    ''' </summary>
    <DllImport("gdi32.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    End Function

    'Utility method to search for the location of the database
    Public Function GetDBPath() As String
        'alter this next function depending on where the database is located
        Dim databasesetting As String = String.Empty
        Try
            ' GetSetting reads the VB program-settings registry area under the product name and
            ' the "settings" section. It returns the default path when DatabaseName has never been
            ' saved.
            databasesetting = GetSetting(Application.ProductName, "settings", "DatabaseName", Application.CommonAppDataPath & "\Database")
        Catch ex As Exception
            ' If reading the setting throws, the same default path is used, so the function never
            ' returns an empty string.
            databasesetting = Application.CommonAppDataPath & "\Database"
        Finally
            ' Assigning to the function name inside Finally sets the return value on both the
            ' success path and the exception path.
            GetDBPath = databasesetting
        End Try
    End Function

    ''' <summary>
    ''' Copies the integer raised by ShowFeedback into gCurrentTime. The empty Catch keeps any
    ''' exception from leaving the handler and reaching the code that raised the event.
    ''' </summary>
    Private Sub gZalrinexLayer_ShowFeedback(ByVal thestatus As Integer) Handles gZalrinexLayer.ShowFeedback
        Try
            gCurrentTime = thestatus
        Catch ex As Exception

        End Try
    End Sub
End Module

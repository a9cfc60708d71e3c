Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DAS5.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property Accu() As String
            Get
                Return ResourceManager.GetString("Accu", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AddCustomerFirst() As String
            Get
                Return ResourceManager.GetString("AddCustomerFirst", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AnalogValue1() As String
            Get
                Return ResourceManager.GetString("AnalogValue1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AnalogValue2() As String
            Get
                Return ResourceManager.GetString("AnalogValue2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AsOwner() As String
            Get
                Return ResourceManager.GetString("AsOwner", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property At() As String
            Get
                Return ResourceManager.GetString("At", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AtCustomer() As String
            Get
                Return ResourceManager.GetString("AtCustomer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AtMeasuringPlace() As String
            Get
                Return ResourceManager.GetString("AtMeasuringPlace", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Baud() As String
            Get
                Return ResourceManager.GetString("Baud", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BezugsO2() As String
            Get
                Return ResourceManager.GetString("BezugsO2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BluetoothDeviceString() As String
            Get
                Return ResourceManager.GetString("BluetoothDeviceString", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Cancel() As String
            Get
                Return ResourceManager.GetString("Cancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Cellphone() As String
            Get
                Return ResourceManager.GetString("Cellphone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property City() As String
            Get
                Return ResourceManager.GetString("City", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ClearOnlinedisplayQuestion() As String
            Get
                Return ResourceManager.GetString("ClearOnlinedisplayQuestion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CO() As String
            Get
                Return ResourceManager.GetString("CO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CO1() As String
            Get
                Return ResourceManager.GetString("CO1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CO2() As String
            Get
                Return ResourceManager.GetString("CO2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property COEinheit1() As String
            Get
                Return ResourceManager.GetString("COEinheit1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Comment() As String
            Get
                Return ResourceManager.GetString("Comment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Connect() As String
            Get
                Return ResourceManager.GetString("Connect", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ConnectedOn() As String
            Get
                Return ResourceManager.GetString("ConnectedOn", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ConnectingToDeviceOn() As String
            Get
                Return ResourceManager.GetString("ConnectingToDeviceOn", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ConnectWithDevice() As String
            Get
                Return ResourceManager.GetString("ConnectWithDevice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Contact() As String
            Get
                Return ResourceManager.GetString("Contact", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContinousMeasurement() As String
            Get
                Return ResourceManager.GetString("ContinousMeasurement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContinueString() As String
            Get
                Return ResourceManager.GetString("ContinueString", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ContinuousMeasurementActive() As String
            Get
                Return ResourceManager.GetString("ContinuousMeasurementActive", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CreateEmptyMeasurements() As String
            Get
                Return ResourceManager.GetString("CreateEmptyMeasurements", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CSVFilter() As String
            Get
                Return ResourceManager.GetString("CSVFilter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomerNumber() As String
            Get
                Return ResourceManager.GetString("CustomerNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomersSuccessfullyTransfered() As String
            Get
                Return ResourceManager.GetString("CustomersSuccessfullyTransfered", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CxHy() As String
            Get
                Return ResourceManager.GetString("CxHy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DAS5Graphics() As String
            Get
                Return ResourceManager.GetString("DAS5Graphics", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DAS5Tableprint() As String
            Get
                Return ResourceManager.GetString("DAS5Tableprint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Data() As String
            Get
                Return ResourceManager.GetString("Data", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DatabaseCouldntBeRestoredFrom() As String
            Get
                Return ResourceManager.GetString("DatabaseCouldntBeRestoredFrom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DatabaseCouldntBeSaved() As String
            Get
                Return ResourceManager.GetString("DatabaseCouldntBeSaved", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DatabaseRestoredFrom() As String
            Get
                Return ResourceManager.GetString("DatabaseRestoredFrom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DatabaseSavedTo() As String
            Get
                Return ResourceManager.GetString("DatabaseSavedTo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataDeleted() As String
            Get
                Return ResourceManager.GetString("DataDeleted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DatarowsFound() As String
            Get
                Return ResourceManager.GetString("DatarowsFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DatarowsImported() As String
            Get
                Return ResourceManager.GetString("DatarowsImported", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DegreesC() As String
            Get
                Return ResourceManager.GetString("DegreesC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteMarkedRows() As String
            Get
                Return ResourceManager.GetString("DeleteMarkedRows", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeletionQuestion() As String
            Get
                Return ResourceManager.GetString("DeletionQuestion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEMO() As String
            Get
                Return ResourceManager.GetString("DEMO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DEMOCSV() As String
            Get
                Return ResourceManager.GetString("DEMOCSV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Devicenumber() As String
            Get
                Return ResourceManager.GetString("Devicenumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DiagrammBmp() As String
            Get
                Return ResourceManager.GetString("DiagrammBmp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Disconnect() As String
            Get
                Return ResourceManager.GetString("Disconnect", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DisconnectConnection() As String
            Get
                Return ResourceManager.GetString("DisconnectConnection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Disconnected() As String
            Get
                Return ResourceManager.GetString("Disconnected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Einheit1Index() As String
            Get
                Return ResourceManager.GetString("Einheit1Index", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EmptyMeasurementCount() As String
            Get
                Return ResourceManager.GetString("EmptyMeasurementCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EmptyMeasurements() As String
            Get
                Return ResourceManager.GetString("EmptyMeasurements", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EmptyValue() As String
            Get
                Return ResourceManager.GetString("EmptyValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Errorstatus() As String
            Get
                Return ResourceManager.GetString("Errorstatus", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrorString() As String
            Get
                Return ResourceManager.GetString("ErrorString", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Eta() As String
            Get
                Return ResourceManager.GetString("Eta", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EXCEL() As String
            Get
                Return ResourceManager.GetString("EXCEL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ExcelAllFilesFilter() As String
            Get
                Return ResourceManager.GetString("ExcelAllFilesFilter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ExcelExtension() As String
            Get
                Return ResourceManager.GetString("ExcelExtension", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Exists() As String
            Get
                Return ResourceManager.GetString("Exists", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FAT() As String
            Get
                Return ResourceManager.GetString("FAT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FatFilesystemRequest() As String
            Get
                Return ResourceManager.GetString("FatFilesystemRequest", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Fax() As String
            Get
                Return ResourceManager.GetString("Fax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FileAlreadyOpen() As String
            Get
                Return ResourceManager.GetString("FileAlreadyOpen", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Fileimport() As String
            Get
                Return ResourceManager.GetString("Fileimport", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FileNotFound() As String
            Get
                Return ResourceManager.GetString("FileNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FilesystemIncompatible() As String
            Get
                Return ResourceManager.GetString("FilesystemIncompatible", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Flow() As String
            Get
                Return ResourceManager.GetString("Flow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property From() As String
            Get
                Return ResourceManager.GetString("From", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FromString() As String
            Get
                Return ResourceManager.GetString("FromString", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GasMeasurement() As String
            Get
                Return ResourceManager.GetString("GasMeasurement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property H2() As String
            Get
                Return ResourceManager.GetString("H2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property H2Einheit1() As String
            Get
                Return ResourceManager.GetString("H2Einheit1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HELPPDF() As String
            Get
                Return ResourceManager.GetString("HELPPDF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property HPa() As String
            Get
                Return ResourceManager.GetString("HPa", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ID() As String
            Get
                Return ResourceManager.GetString("ID", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ImportFinished() As String
            Get
                Return ResourceManager.GetString("ImportFinished", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ImportSuccessful() As String
            Get
                Return ResourceManager.GetString("ImportSuccessful", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Information() As String
            Get
                Return ResourceManager.GetString("Information", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property J2KDL00CSV() As String
            Get
                Return ResourceManager.GetString("J2KDL00CSV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property J2KDVTXT() As String
            Get
                Return ResourceManager.GetString("J2KDVTXT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KUNDENID() As String
            Get
                Return ResourceManager.GetString("KUNDENID", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Lambda() As String
            Get
                Return ResourceManager.GetString("Lambda", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Length() As String
            Get
                Return ResourceManager.GetString("Length", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LogoBmp() As String
            Get
                Return ResourceManager.GetString("LogoBmp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LogoHtm() As String
            Get
                Return ResourceManager.GetString("LogoHtm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Luftdruck() As String
            Get
                Return ResourceManager.GetString("Luftdruck", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Measurement() As String
            Get
                Return ResourceManager.GetString("Measurement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MeasurementLength() As String
            Get
                Return ResourceManager.GetString("MeasurementLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MeasurementPoints() As String
            Get
                Return ResourceManager.GetString("MeasurementPoints", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MeasurementResult() As String
            Get
                Return ResourceManager.GetString("MeasurementResult", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Measurements() As String
            Get
                Return ResourceManager.GetString("Measurements", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MeasurementSite() As String
            Get
                Return ResourceManager.GetString("MeasurementSite", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MeasurementsStarttime() As String
            Get
                Return ResourceManager.GetString("MeasurementsStarttime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MeasurementStopped() As String
            Get
                Return ResourceManager.GetString("MeasurementStopped", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MeasuringSiteName() As String
            Get
                Return ResourceManager.GetString("MeasuringSiteName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MESSDATENID() As String
            Get
                Return ResourceManager.GetString("MESSDATENID", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MESSORTID() As String
            Get
                Return ResourceManager.GetString("MESSORTID", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MESSUNGID() As String
            Get
                Return ResourceManager.GetString("MESSUNGID", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MgKwh0() As String
            Get
                Return ResourceManager.GetString("MgKwh0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MgM3() As String
            Get
                Return ResourceManager.GetString("MgM3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MgM3String() As String
            Get
                Return ResourceManager.GetString("MgM3String", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MgMJ() As String
            Get
                Return ResourceManager.GetString("MgMJ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MgN() As String
            Get
                Return ResourceManager.GetString("MgN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MS() As String
            Get
                Return ResourceManager.GetString("MS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Name() As String
            Get
                Return ResourceManager.GetString("Name", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NameOfMeasurementQuestion() As String
            Get
                Return ResourceManager.GetString("NameOfMeasurementQuestion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Naming() As String
            Get
                Return ResourceManager.GetString("Naming", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NO() As String
            Get
                Return ResourceManager.GetString("NO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NO1() As String
            Get
                Return ResourceManager.GetString("NO1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NO2() As String
            Get
                Return ResourceManager.GetString("NO2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NO21() As String
            Get
                Return ResourceManager.GetString("NO21", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NO2Einheit1() As String
            Get
                Return ResourceManager.GetString("NO2Einheit1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoAccessOnFile() As String
            Get
                Return ResourceManager.GetString("NoAccessOnFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoConnection() As String
            Get
                Return ResourceManager.GetString("NoConnection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoConnectionToDevice() As String
            Get
                Return ResourceManager.GetString("NoConnectionToDevice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoCustomerAvailable() As String
            Get
                Return ResourceManager.GetString("NoCustomerAvailable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoCustomerSelected() As String
            Get
                Return ResourceManager.GetString("NoCustomerSelected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoCustomerWithThatId() As String
            Get
                Return ResourceManager.GetString("NoCustomerWithThatId", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOEinheit1() As String
            Get
                Return ResourceManager.GetString("NOEinheit1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoMeasuringPlace() As String
            Get
                Return ResourceManager.GetString("NoMeasuringPlace", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoMeasuringPlaceForCustomer() As String
            Get
                Return ResourceManager.GetString("NoMeasuringPlaceForCustomer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Normiert() As String
            Get
                Return ResourceManager.GetString("Normiert", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NotConnected() As String
            Get
                Return ResourceManager.GetString("NotConnected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOx() As String
            Get
                Return ResourceManager.GetString("NOx", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOX1() As String
            Get
                Return ResourceManager.GetString("NOX1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NOxEinheit1() As String
            Get
                Return ResourceManager.GetString("NOxEinheit1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NULL() As String
            Get
                Return ResourceManager.GetString("NULL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property O2() As String
            Get
                Return ResourceManager.GetString("O2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property O2Bezug() As String
            Get
                Return ResourceManager.GetString("O2Bezug", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property O2Ring() As String
            Get
                Return ResourceManager.GetString("O2Ring", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property oClock() As String
            Get
                Return ResourceManager.GetString("oClock", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OilDerivateNo() As String
            Get
                Return ResourceManager.GetString("OilDerivateNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OilDerivateYes() As String
            Get
                Return ResourceManager.GetString("OilDerivateYes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OnDeviceNumber() As String
            Get
                Return ResourceManager.GetString("OnDeviceNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Onlinemeasurement() As String
            Get
                Return ResourceManager.GetString("Onlinemeasurement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OpenMeasurementFile() As String
            Get
                Return ResourceManager.GetString("OpenMeasurementFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OperationFailed() As String
            Get
                Return ResourceManager.GetString("OperationFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OverwriteFileQuestion() As String
            Get
                Return ResourceManager.GetString("OverwriteFileQuestion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Page() As String
            Get
                Return ResourceManager.GetString("Page", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Pascal() As String
            Get
                Return ResourceManager.GetString("Pascal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Pause() As String
            Get
                Return ResourceManager.GetString("Pause", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PdfAllFilesFilter() As String
            Get
                Return ResourceManager.GetString("PdfAllFilesFilter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PdfExcelAllFilesFilter() As String
            Get
                Return ResourceManager.GetString("PdfExcelAllFilesFilter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PdfExtension() As String
            Get
                Return ResourceManager.GetString("PdfExtension", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Phone() As String
            Get
                Return ResourceManager.GetString("Phone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PointMeasurement() As String
            Get
                Return ResourceManager.GetString("PointMeasurement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PointMeasurementActive() As String
            Get
                Return ResourceManager.GetString("PointMeasurementActive", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PointmeasurementFrom() As String
            Get
                Return ResourceManager.GetString("PointmeasurementFrom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PointmeasurementReadAndAccounted() As String
            Get
                Return ResourceManager.GetString("PointmeasurementReadAndAccounted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Ppm() As String
            Get
                Return ResourceManager.GetString("Ppm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PpmN() As String
            Get
                Return ResourceManager.GetString("PpmN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PpmString() As String
            Get
                Return ResourceManager.GetString("PpmString", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Progress() As String
            Get
                Return ResourceManager.GetString("Progress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReallyWantToChangeLanguage() As String
            Get
                Return ResourceManager.GetString("ReallyWantToChangeLanguage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Reserved() As String
            Get
                Return ResourceManager.GetString("Reserved", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RestoreDatabase() As String
            Get
                Return ResourceManager.GetString("RestoreDatabase", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property S6() As String
            Get
                Return ResourceManager.GetString("S6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property S6Einheit1() As String
            Get
                Return ResourceManager.GetString("S6Einheit1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SaveDatabase() As String
            Get
                Return ResourceManager.GetString("SaveDatabase", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelectedFileNoAccess() As String
            Get
                Return ResourceManager.GetString("SelectedFileNoAccess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Serialnumber() As String
            Get
                Return ResourceManager.GetString("Serialnumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SerialNumberString() As String
            Get
                Return ResourceManager.GetString("SerialNumberString", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SO2() As String
            Get
                Return ResourceManager.GetString("SO2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SO21() As String
            Get
                Return ResourceManager.GetString("SO21", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SO2Einheit1() As String
            Get
                Return ResourceManager.GetString("SO2Einheit1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StandardMeasurementsiteCreated() As String
            Get
                Return ResourceManager.GetString("StandardMeasurementsiteCreated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StandardMeasuringsite() As String
            Get
                Return ResourceManager.GetString("StandardMeasuringsite", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StopMeasurement() As String
            Get
                Return ResourceManager.GetString("StopMeasurement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Street() As String
            Get
                Return ResourceManager.GetString("Street", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Taupunkt() As String
            Get
                Return ResourceManager.GetString("Taupunkt", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TempAir() As String
            Get
                Return ResourceManager.GetString("TempAir", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TempBoiler() As String
            Get
                Return ResourceManager.GetString("TempBoiler", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TempGas() As String
            Get
                Return ResourceManager.GetString("TempGas", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TempSensor() As String
            Get
                Return ResourceManager.GetString("TempSensor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TheFile() As String
            Get
                Return ResourceManager.GetString("TheFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ThereWere() As String
            Get
                Return ResourceManager.GetString("ThereWere", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TransferCustomer() As String
            Get
                Return ResourceManager.GetString("TransferCustomer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TransferSuccesfull() As String
            Get
                Return ResourceManager.GetString("TransferSuccesfull", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTAcknowledgeInterval() As String
            Get
                Return ResourceManager.GetString("TTAcknowledgeInterval", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTAddComment() As String
            Get
                Return ResourceManager.GetString("TTAddComment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTAddPoint() As String
            Get
                Return ResourceManager.GetString("TTAddPoint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTBackupInterval() As String
            Get
                Return ResourceManager.GetString("TTBackupInterval", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTChooseDevice() As String
            Get
                Return ResourceManager.GetString("TTChooseDevice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTChooseImage() As String
            Get
                Return ResourceManager.GetString("TTChooseImage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTChooseMeasurementtype() As String
            Get
                Return ResourceManager.GetString("TTChooseMeasurementtype", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTChooseOfflineFolder() As String
            Get
                Return ResourceManager.GetString("TTChooseOfflineFolder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTChoosePort() As String
            Get
                Return ResourceManager.GetString("TTChoosePort", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTChooseSavePath() As String
            Get
                Return ResourceManager.GetString("TTChooseSavePath", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTChooseSpeed() As String
            Get
                Return ResourceManager.GetString("TTChooseSpeed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTConnectToDevice() As String
            Get
                Return ResourceManager.GetString("TTConnectToDevice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTCreateImageProtocol() As String
            Get
                Return ResourceManager.GetString("TTCreateImageProtocol", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTCreateReport() As String
            Get
                Return ResourceManager.GetString("TTCreateReport", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTEndPoint() As String
            Get
                Return ResourceManager.GetString("TTEndPoint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTImage() As String
            Get
                Return ResourceManager.GetString("TTImage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTImagepath() As String
            Get
                Return ResourceManager.GetString("TTImagepath", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTMeasurementinterval() As String
            Get
                Return ResourceManager.GetString("TTMeasurementinterval", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTNewMeasurement() As String
            Get
                Return ResourceManager.GetString("TTNewMeasurement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTPauseOnline() As String
            Get
                Return ResourceManager.GetString("TTPauseOnline", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTRemoveFrame() As String
            Get
                Return ResourceManager.GetString("TTRemoveFrame", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTResetInput() As String
            Get
                Return ResourceManager.GetString("TTResetInput", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTRestoreDatabase() As String
            Get
                Return ResourceManager.GetString("TTRestoreDatabase", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTSaveDatabase() As String
            Get
                Return ResourceManager.GetString("TTSaveDatabase", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTSavepath() As String
            Get
                Return ResourceManager.GetString("TTSavepath", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTStartContinuous() As String
            Get
                Return ResourceManager.GetString("TTStartContinuous", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTStartDevicemanager() As String
            Get
                Return ResourceManager.GetString("TTStartDevicemanager", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTStopContinuous() As String
            Get
                Return ResourceManager.GetString("TTStopContinuous", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TTUseBluetooth() As String
            Get
                Return ResourceManager.GetString("TTUseBluetooth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TypMeasurement() As String
            Get
                Return ResourceManager.GetString("TypMeasurement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UntilString() As String
            Get
                Return ResourceManager.GetString("UntilString", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property V() As String
            Get
                Return ResourceManager.GetString("V", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value00() As String
            Get
                Return ResourceManager.GetString("Value00", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value01() As String
            Get
                Return ResourceManager.GetString("Value01", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value02() As String
            Get
                Return ResourceManager.GetString("Value02", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value03() As String
            Get
                Return ResourceManager.GetString("Value03", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value04() As String
            Get
                Return ResourceManager.GetString("Value04", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value05() As String
            Get
                Return ResourceManager.GetString("Value05", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value06() As String
            Get
                Return ResourceManager.GetString("Value06", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value07() As String
            Get
                Return ResourceManager.GetString("Value07", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value08() As String
            Get
                Return ResourceManager.GetString("Value08", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value09() As String
            Get
                Return ResourceManager.GetString("Value09", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value0A() As String
            Get
                Return ResourceManager.GetString("Value0A", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value0B() As String
            Get
                Return ResourceManager.GetString("Value0B", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value0C() As String
            Get
                Return ResourceManager.GetString("Value0C", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value0D() As String
            Get
                Return ResourceManager.GetString("Value0D", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value0E() As String
            Get
                Return ResourceManager.GetString("Value0E", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value0F() As String
            Get
                Return ResourceManager.GetString("Value0F", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value10() As String
            Get
                Return ResourceManager.GetString("Value10", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value11() As String
            Get
                Return ResourceManager.GetString("Value11", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value12() As String
            Get
                Return ResourceManager.GetString("Value12", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value21() As String
            Get
                Return ResourceManager.GetString("Value21", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value24() As String
            Get
                Return ResourceManager.GetString("Value24", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value27() As String
            Get
                Return ResourceManager.GetString("Value27", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value28() As String
            Get
                Return ResourceManager.GetString("Value28", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value29() As String
            Get
                Return ResourceManager.GetString("Value29", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value2A() As String
            Get
                Return ResourceManager.GetString("Value2A", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value2E() As String
            Get
                Return ResourceManager.GetString("Value2E", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value2F() As String
            Get
                Return ResourceManager.GetString("Value2F", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value30() As String
            Get
                Return ResourceManager.GetString("Value30", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value3D() As String
            Get
                Return ResourceManager.GetString("Value3D", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value4C() As String
            Get
                Return ResourceManager.GetString("Value4C", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value4D() As String
            Get
                Return ResourceManager.GetString("Value4D", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value4E() As String
            Get
                Return ResourceManager.GetString("Value4E", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value4F() As String
            Get
                Return ResourceManager.GetString("Value4F", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Value50() As String
            Get
                Return ResourceManager.GetString("Value50", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ValueBigDisplay() As String
            Get
                Return ResourceManager.GetString("ValueBigDisplay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ValueDraw() As String
            Get
                Return ResourceManager.GetString("ValueDraw", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ValueName() As String
            Get
                Return ResourceManager.GetString("ValueName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ValueUnit() As String
            Get
                Return ResourceManager.GetString("ValueUnit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ValueValue() As String
            Get
                Return ResourceManager.GetString("ValueValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Verluste() As String
            Get
                Return ResourceManager.GetString("Verluste", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VGas() As String
            Get
                Return ResourceManager.GetString("VGas", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Warning() As String
            Get
                Return ResourceManager.GetString("Warning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WarningExportContinuousMeasurementAndPointMeasurement() As String
            Get
                Return ResourceManager.GetString("WarningExportContinuousMeasurementAndPointMeasurement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WindowCloseMeasurementStopQuestion() As String
            Get
                Return ResourceManager.GetString("WindowCloseMeasurementStopQuestion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WithString() As String
            Get
                Return ResourceManager.GetString("WithString", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Zip() As String
            Get
                Return ResourceManager.GetString("Zip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Zug() As String
            Get
                Return ResourceManager.GetString("Zug", resourceCulture)
            End Get
        End Property
    End Module
End Namespace

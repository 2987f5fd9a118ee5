Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtGeneralSettingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
#If OTHER_VERSION Then
        Private columnlLastVersion As Global.System.Data.DataColumn
        
        Private columnlVocalCount As Global.System.Data.DataColumn
        
        Private columnlStartWindow As Global.System.Data.DataColumn
        
        Private columnlTransparency As Global.System.Data.DataColumn
        
        Private columnlSerialVoiceData As Global.System.Data.DataColumn
        
        Private columnsToken As Global.System.Data.DataColumn
        
        Private columnsVoiceList As Global.System.Data.DataColumn
        
        Private columnbIDillusions As Global.System.Data.DataColumn
        
        Private columnbAlerts As Global.System.Data.DataColumn
        
        Private columnbVoiceOn As Global.System.Data.DataColumn
        
        Private columnlEngineScale As Global.System.Data.DataColumn
        
        Private columnbPauseMultitasking As Global.System.Data.DataColumn
        
        Private columnlMenuColor As Global.System.Data.DataColumn
        
        Private columnbShowText As Global.System.Data.DataColumn
        
        Private columnlStartupTime As Global.System.Data.DataColumn
        
        Private columnbBroadcast As Global.System.Data.DataColumn
        
        Private columnsLanguage As Global.System.Data.DataColumn
        
        Private columnbAppear As Global.System.Data.DataColumn
        
        Private columnbIntrusive As Global.System.Data.DataColumn
        
        Private columnbShowIcon As Global.System.Data.DataColumn
        
        Private columnbStartWithWindows As Global.System.Data.DataColumn
        
        Private columnbLoop As Global.System.Data.DataColumn
        
        Private columndtGeneralSettings_Id As Global.System.Data.DataColumn
        
        Private columnbNoCapReq As Global.System.Data.DataColumn
        
        Private columnbPreview As Global.System.Data.DataColumn
        
        Private columnbAnim As Global.System.Data.DataColumn
        
        Private columnbVocalsOff As Global.System.Data.DataColumn
        
        Private columnlDownloadVoices As Global.System.Data.DataColumn
        
        Private columnbMono As Global.System.Data.DataColumn
        
        Private columnbSprites As Global.System.Data.DataColumn
        
        Private columnbNewSpeech As Global.System.Data.DataColumn
        
        Private columnbFeedIns As Global.System.Data.DataColumn
        
        Private columnbAutoUpdate As Global.System.Data.DataColumn
        
        Private columnbRandom As Global.System.Data.DataColumn
        
        Private columnlUserName As Global.System.Data.DataColumn
        
        Private columnsLineEnding As Global.System.Data.DataColumn
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnlLastVersion = New Global.System.Data.DataColumn("lLastVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlLastVersion)
            Me.columnlVocalCount = New Global.System.Data.DataColumn("lVocalCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlVocalCount)
            Me.columnlStartWindow = New Global.System.Data.DataColumn("lStartWindow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlStartWindow)
            Me.columnlTransparency = New Global.System.Data.DataColumn("lTransparency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlTransparency)
            Me.columnlSerialVoiceData = New Global.System.Data.DataColumn("lSerialVoiceData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlSerialVoiceData)
            Me.columnsToken = New Global.System.Data.DataColumn("sToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsToken)
            Me.columnsVoiceList = New Global.System.Data.DataColumn("sVoiceList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsVoiceList)
            Me.columnbIDillusions = New Global.System.Data.DataColumn("bIDillusions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbIDillusions)
            Me.columnbAlerts = New Global.System.Data.DataColumn("bAlerts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbAlerts)
            Me.columnbVoiceOn = New Global.System.Data.DataColumn("bVoiceOn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbVoiceOn)
            Me.columnlEngineScale = New Global.System.Data.DataColumn("lEngineScale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlEngineScale)
            Me.columnbPauseMultitasking = New Global.System.Data.DataColumn("bPauseMultitasking", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbPauseMultitasking)
            Me.columnlMenuColor = New Global.System.Data.DataColumn("lMenuColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlMenuColor)
            Me.columnbShowText = New Global.System.Data.DataColumn("bShowText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbShowText)
            Me.columnlStartupTime = New Global.System.Data.DataColumn("lStartupTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlStartupTime)
            Me.columnbBroadcast = New Global.System.Data.DataColumn("bBroadcast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbBroadcast)
            Me.columnsLanguage = New Global.System.Data.DataColumn("sLanguage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsLanguage)
            Me.columnbAppear = New Global.System.Data.DataColumn("bAppear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbAppear)
            Me.columnbIntrusive = New Global.System.Data.DataColumn("bIntrusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbIntrusive)
            Me.columnbShowIcon = New Global.System.Data.DataColumn("bShowIcon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbShowIcon)
            Me.columnbStartWithWindows = New Global.System.Data.DataColumn("bStartWithWindows", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbStartWithWindows)
            Me.columnbLoop = New Global.System.Data.DataColumn("bLoop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbLoop)
            Me.columndtGeneralSettings_Id = New Global.System.Data.DataColumn("dtGeneralSettings_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndtGeneralSettings_Id)
            Me.columnbNoCapReq = New Global.System.Data.DataColumn("bNoCapReq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbNoCapReq)
            Me.columnbPreview = New Global.System.Data.DataColumn("bPreview", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbPreview)
            Me.columnbAnim = New Global.System.Data.DataColumn("bAnim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbAnim)
            Me.columnbVocalsOff = New Global.System.Data.DataColumn("bVocalsOff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbVocalsOff)
            Me.columnlDownloadVoices = New Global.System.Data.DataColumn("lDownloadVoices", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlDownloadVoices)
            Me.columnbMono = New Global.System.Data.DataColumn("bMono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbMono)
            Me.columnbSprites = New Global.System.Data.DataColumn("bSprites", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbSprites)
            Me.columnbNewSpeech = New Global.System.Data.DataColumn("bNewSpeech", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbNewSpeech)
            Me.columnbFeedIns = New Global.System.Data.DataColumn("bFeedIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbFeedIns)
            Me.columnbAutoUpdate = New Global.System.Data.DataColumn("bAutoUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbAutoUpdate)
            Me.columnbRandom = New Global.System.Data.DataColumn("bRandom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbRandom)
            Me.columnlUserName = New Global.System.Data.DataColumn("lUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlUserName)
            Me.columnsLineEnding = New Global.System.Data.DataColumn("sLineEnding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsLineEnding)
            Me.columnlLastVersion.DefaultValue = ""
            Me.columnbIntrusive.DefaultValue = ""
            Me.columnbShowIcon.DefaultValue = ""
            Me.columnbStartWithWindows.DefaultValue = ""
            Me.columnbLoop.DefaultValue = ""
            Me.columndtGeneralSettings_Id.DefaultValue = ""
            Me.columnsLineEnding.DefaultValue = ""
        End Sub
#End If
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntbMagVar = New Global.System.Data.DataColumn("tbMagVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbMagVar)
            Me.columnrbMagVarEast = New Global.System.Data.DataColumn("rbMagVarEast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbMagVarEast)
            Me.columnrbMagVarWest = New Global.System.Data.DataColumn("rbMagVarWest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbMagVarWest)
            Me.columntbUTCoffset = New Global.System.Data.DataColumn("tbUTCoffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbUTCoffset)
            Me.columnrbNauticalMiles = New Global.System.Data.DataColumn("rbNauticalMiles", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbNauticalMiles)
            Me.columnrbKilometers = New Global.System.Data.DataColumn("rbKilometers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbKilometers)
            Me.columnrbVersion220 = New Global.System.Data.DataColumn("rbVersion220", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbVersion220)
            Me.columnrbVersion230 = New Global.System.Data.DataColumn("rbVersion230", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbVersion230)
            Me.columntbDiffAge = New Global.System.Data.DataColumn("tbDiffAge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDiffAge)
            Me.columntbDiffStation = New Global.System.Data.DataColumn("tbDiffStation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDiffStation)
            Me.columncmbLocalDatumCode = New Global.System.Data.DataColumn("cmbLocalDatumCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbLocalDatumCode)
            Me.columntbSubdivision = New Global.System.Data.DataColumn("tbSubdivision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSubdivision)
            Me.columncmbRefDatumCode = New Global.System.Data.DataColumn("cmbRefDatumCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbRefDatumCode)
            Me.columntbLatOffset = New Global.System.Data.DataColumn("tbLatOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLatOffset)
            Me.columncmbNS = New Global.System.Data.DataColumn("cmbNS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbNS)
            Me.columntbLonOffset = New Global.System.Data.DataColumn("tbLonOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLonOffset)
            Me.columncmbEW = New Global.System.Data.DataColumn("cmbEW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbEW)
            Me.columntbAltOffset = New Global.System.Data.DataColumn("tbAltOffset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbAltOffset)
            Me.columntbLogFilePath = New Global.System.Data.DataColumn("tbLogFilePath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLogFilePath)
            Me.columnudCCMaxVelocity = New Global.System.Data.DataColumn("udCCMaxVelocity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudCCMaxVelocity)
            Me.columnudCCMaxAltitude = New Global.System.Data.DataColumn("udCCMaxAltitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudCCMaxAltitude)
            Me.columnudCCMaxRudder = New Global.System.Data.DataColumn("udCCMaxRudder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudCCMaxRudder)
            Me.columnudInitRange = New Global.System.Data.DataColumn("udInitRange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudInitRange)
            Me.columntbInitLatPos = New Global.System.Data.DataColumn("tbInitLatPos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInitLatPos)
            Me.columntbInitLonPos = New Global.System.Data.DataColumn("tbInitLonPos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbInitLonPos)
            Me.columnrbSaveAlways = New Global.System.Data.DataColumn("rbSaveAlways", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbSaveAlways)
            Me.columnrbSaveNever = New Global.System.Data.DataColumn("rbSaveNever", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbSaveNever)
            Me.columnrbSaveAsk = New Global.System.Data.DataColumn("rbSaveAsk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrbSaveAsk)
            Me.columnchkLogDateTime = New Global.System.Data.DataColumn("chkLogDateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkLogDateTime)
            Me.columnchkLogObjectID = New Global.System.Data.DataColumn("chkLogObjectID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkLogObjectID)
            Me.columnchkLogPort = New Global.System.Data.DataColumn("chkLogPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkLogPort)
            Me.columnchkNGW1 = New Global.System.Data.DataColumn("chkNGW1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkNGW1)
            Me.columncmbNGW1Port = New Global.System.Data.DataColumn("cmbNGW1Port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbNGW1Port)
            Me.columnchkNGT1 = New Global.System.Data.DataColumn("chkNGT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchkNGT1)
            Me.columncmbNGT1Port = New Global.System.Data.DataColumn("cmbNGT1Port", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmbNGT1Port)
            Me.columnudNoOfDecimalsLatLon = New Global.System.Data.DataColumn("udNoOfDecimalsLatLon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnudNoOfDecimalsLatLon)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtGeneralSettingsRow() As dtGeneralSettingsRow
            Return CType(Me.NewRow,dtGeneralSettingsRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtGeneralSettingsRow(builder)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtGeneralSettingsRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtGeneralSettingsRowChanged(Me, New dtGeneralSettingsRowChangeEvent(CType(e.Row,dtGeneralSettingsRow), e.Action))
        End Sub
        
    End Class
    
End Class

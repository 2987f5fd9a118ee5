Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtGeneralSettingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
#If OTHER_VERSION Then
        Private NTXUCUKxH8 As Global.System.Data.DataColumn
        
        Private MJXURv8CbJ As Global.System.Data.DataColumn
        
        Private t7cUYWvRF2 As Global.System.Data.DataColumn
        
        Private aHkUUMkTD4 As Global.System.Data.DataColumn
        
        Private pYeUGeGJ1H As Global.System.Data.DataColumn
        
        Private ncVUksFE97 As Global.System.Data.DataColumn
        
        Private f7WUs3Zlyw As Global.System.Data.DataColumn
        
        Private sE8UQeq8Qg As Global.System.Data.DataColumn
        
        Private ShVUBxjMnI As Global.System.Data.DataColumn
        
        Private VHVUHWrTkn As Global.System.Data.DataColumn
        
        Private xjEUatmxi3 As Global.System.Data.DataColumn
        
        Private TMPU7Blj10 As Global.System.Data.DataColumn
        
        Private cVRUbtvlDq As Global.System.Data.DataColumn
        
        Private IA7Ut8H7wJ As Global.System.Data.DataColumn
        
        Private cImUmIxkV1 As Global.System.Data.DataColumn
        
        Private uLdU2XbWea As Global.System.Data.DataColumn
        
        Private YmLUgSYlrE As Global.System.Data.DataColumn
        
        Private DCCUM6xed3 As Global.System.Data.DataColumn
        
        Private AAjUPe8ONh As Global.System.Data.DataColumn
        
        Private vkCUv8GGXV As Global.System.Data.DataColumn
        
        Private X2SUOSJros As Global.System.Data.DataColumn
        
        Private sDSUXPmvZ5 As Global.System.Data.DataColumn
        
        Private VnKUjX1N1O As Global.System.Data.DataColumn
        
        Private Fa7UeFPqsb As Global.System.Data.DataColumn
        
        Private y5hUhjxsah As Global.System.Data.DataColumn
        
        Private vE7U4JaoRt As Global.System.Data.DataColumn
        
        Private ISQUcUIOoG As Global.System.Data.DataColumn
        
        Private sOfU35nBXT As Global.System.Data.DataColumn
        
        Private yrpUdZk2tY As Global.System.Data.DataColumn
        
        Private qL4U8whLP2 As Global.System.Data.DataColumn
        
        Private MjMUJQZFmj As Global.System.Data.DataColumn
        
        Private uDLUAQOxve As Global.System.Data.DataColumn
        
        Private cBYU0BaYpq As Global.System.Data.DataColumn
        
        Private N1VUfjHrW3 As Global.System.Data.DataColumn
        
        Private zsGUF4NHVR As Global.System.Data.DataColumn
        
        Private IgCUSK2yIp As Global.System.Data.DataColumn
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.NTXUCUKxH8 = New Global.System.Data.DataColumn("lLastVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.NTXUCUKxH8)
            Me.MJXURv8CbJ = New Global.System.Data.DataColumn("lVocalCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.MJXURv8CbJ)
            Me.t7cUYWvRF2 = New Global.System.Data.DataColumn("lStartWindow", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.t7cUYWvRF2)
            Me.aHkUUMkTD4 = New Global.System.Data.DataColumn("lTransparency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.aHkUUMkTD4)
            Me.pYeUGeGJ1H = New Global.System.Data.DataColumn("lSerialVoiceData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.pYeUGeGJ1H)
            Me.ncVUksFE97 = New Global.System.Data.DataColumn("sToken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.ncVUksFE97)
            Me.f7WUs3Zlyw = New Global.System.Data.DataColumn("sVoiceList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.f7WUs3Zlyw)
            Me.sE8UQeq8Qg = New Global.System.Data.DataColumn("bIDillusions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.sE8UQeq8Qg)
            Me.ShVUBxjMnI = New Global.System.Data.DataColumn("bAlerts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.ShVUBxjMnI)
            Me.VHVUHWrTkn = New Global.System.Data.DataColumn("bVoiceOn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.VHVUHWrTkn)
            Me.xjEUatmxi3 = New Global.System.Data.DataColumn("lEngineScale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.xjEUatmxi3)
            Me.TMPU7Blj10 = New Global.System.Data.DataColumn("bPauseMultitasking", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.TMPU7Blj10)
            Me.cVRUbtvlDq = New Global.System.Data.DataColumn("lMenuColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.cVRUbtvlDq)
            Me.IA7Ut8H7wJ = New Global.System.Data.DataColumn("bShowText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.IA7Ut8H7wJ)
            Me.cImUmIxkV1 = New Global.System.Data.DataColumn("lStartupTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.cImUmIxkV1)
            Me.uLdU2XbWea = New Global.System.Data.DataColumn("bBroadcast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.uLdU2XbWea)
            Me.YmLUgSYlrE = New Global.System.Data.DataColumn("sLanguage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.YmLUgSYlrE)
            Me.DCCUM6xed3 = New Global.System.Data.DataColumn("bAppear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.DCCUM6xed3)
            Me.AAjUPe8ONh = New Global.System.Data.DataColumn("bIntrusive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.AAjUPe8ONh)
            Me.vkCUv8GGXV = New Global.System.Data.DataColumn("bShowIcon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.vkCUv8GGXV)
            Me.X2SUOSJros = New Global.System.Data.DataColumn("bStartWithWindows", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.X2SUOSJros)
            Me.sDSUXPmvZ5 = New Global.System.Data.DataColumn("bLoop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.sDSUXPmvZ5)
            Me.VnKUjX1N1O = New Global.System.Data.DataColumn("dtGeneralSettings_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.VnKUjX1N1O)
            Me.Fa7UeFPqsb = New Global.System.Data.DataColumn("bNoCapReq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Fa7UeFPqsb)
            Me.y5hUhjxsah = New Global.System.Data.DataColumn("bPreview", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.y5hUhjxsah)
            Me.vE7U4JaoRt = New Global.System.Data.DataColumn("bAnim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.vE7U4JaoRt)
            Me.ISQUcUIOoG = New Global.System.Data.DataColumn("bVocalsOff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.ISQUcUIOoG)
            Me.sOfU35nBXT = New Global.System.Data.DataColumn("lDownloadVoices", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.sOfU35nBXT)
            Me.yrpUdZk2tY = New Global.System.Data.DataColumn("bMono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.yrpUdZk2tY)
            Me.qL4U8whLP2 = New Global.System.Data.DataColumn("bSprites", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.qL4U8whLP2)
            Me.MjMUJQZFmj = New Global.System.Data.DataColumn("bNewSpeech", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.MjMUJQZFmj)
            Me.uDLUAQOxve = New Global.System.Data.DataColumn("bFeedIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.uDLUAQOxve)
            Me.cBYU0BaYpq = New Global.System.Data.DataColumn("bAutoUpdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.cBYU0BaYpq)
            Me.N1VUfjHrW3 = New Global.System.Data.DataColumn("bRandom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.N1VUfjHrW3)
            Me.zsGUF4NHVR = New Global.System.Data.DataColumn("lUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.zsGUF4NHVR)
            Me.IgCUSK2yIp = New Global.System.Data.DataColumn("sLineEnding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.IgCUSK2yIp)
            Me.NTXUCUKxH8.DefaultValue = ""
            Me.AAjUPe8ONh.DefaultValue = ""
            Me.vkCUv8GGXV.DefaultValue = ""
            Me.X2SUOSJros.DefaultValue = ""
            Me.sDSUXPmvZ5.DefaultValue = ""
            Me.VnKUjX1N1O.DefaultValue = ""
            Me.IgCUSK2yIp.DefaultValue = ""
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

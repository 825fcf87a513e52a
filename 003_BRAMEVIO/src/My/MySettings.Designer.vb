Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "12.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "Funktion zum automatischen Speichern von My.Settings"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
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
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property BRAMEVIOConnectionString() As String
            Get
                Return CType(Me("BRAMEVIOConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ConfigConnectionString() As String
            Get
                Return CType(Me("ConfigConnectionString"),String)
            End Get
            Set
                Me("ConfigConnectionString") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("BRAMEVIO")>  _
        Public Property SQL_DATENBANK() As String
            Get
                Return CType(Me("SQL_DATENBANK"),String)
            End Get
            Set
                Me("SQL_DATENBANK") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SQL_SERVERNAME() As String
            Get
                Return CType(Me("SQL_SERVERNAME"),String)
            End Get
            Set
                Me("SQL_SERVERNAME") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("sa")>  _
        Public Property SQL_USER() As String
            Get
                Return CType(Me("SQL_USER"),String)
            End Get
            Set
                Me("SQL_USER") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SQL_PW() As String
            Get
                Return CType(Me("SQL_PW"),String)
            End Get
            Set
                Me("SQL_PW") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TBSTATUSDataGridView() As String
            Get
                Return CType(Me("TBSTATUSDataGridView"),String)
            End Get
            Set
                Me("TBSTATUSDataGridView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("308")>  _
        Public Property SpDGeraete() As Integer
            Get
                Return CType(Me("SpDGeraete"),Integer)
            End Get
            Set
                Me("SpDGeraete") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VWSUPPLIES_AKTUELLDataGridView() As String
            Get
                Return CType(Me("VWSUPPLIES_AKTUELLDataGridView"),String)
            End Get
            Set
                Me("VWSUPPLIES_AKTUELLDataGridView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("332")>  _
        Public Property SPDOrderGeraet() As Integer
            Get
                Return CType(Me("SPDOrderGeraet"),Integer)
            End Get
            Set
                Me("SPDOrderGeraet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VWSUPPLIES_TO_ORDERDataGridView() As String
            Get
                Return CType(Me("VWSUPPLIES_TO_ORDERDataGridView"),String)
            End Get
            Set
                Me("VWSUPPLIES_TO_ORDERDataGridView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Setting() As String
            Get
                Return CType(Me("Setting"),String)
            End Get
            Set
                Me("Setting") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3, 28")>  _
        Public Property spltGeraeteUebersicht() As Global.System.Drawing.Point
            Get
                Return CType(Me("spltGeraeteUebersicht"),Global.System.Drawing.Point)
            End Get
            Set
                Me("spltGeraeteUebersicht") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("224, 28")>  _
        Public Property spltSupplies() As Global.System.Drawing.Point
            Get
                Return CType(Me("spltSupplies"),Global.System.Drawing.Point)
            End Get
            Set
                Me("spltSupplies") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TBWH_STATUSFILTERDataGridView() As String
            Get
                Return CType(Me("TBWH_STATUSFILTERDataGridView"),String)
            End Get
            Set
                Me("TBWH_STATUSFILTERDataGridView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TBWH_MARKTDataGridView() As String
            Get
                Return CType(Me("TBWH_MARKTDataGridView"),String)
            End Get
            Set
                Me("TBWH_MARKTDataGridView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 56")>  _
        Public Property spltBestellungen() As Global.System.Drawing.Point
            Get
                Return CType(Me("spltBestellungen"),Global.System.Drawing.Point)
            End Get
            Set
                Me("spltBestellungen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TBSUPPLY_BESTELLUNGDataGridView() As String
            Get
                Return CType(Me("TBSUPPLY_BESTELLUNGDataGridView"),String)
            End Get
            Set
                Me("TBSUPPLY_BESTELLUNGDataGridView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TBSUPPLY_BESTELLUNGViewDataGridView() As String
            Get
                Return CType(Me("TBSUPPLY_BESTELLUNGViewDataGridView"),String)
            End Get
            Set
                Me("TBSUPPLY_BESTELLUNGViewDataGridView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DGTBWH_Markt_Bestellungen() As String
            Get
                Return CType(Me("DGTBWH_Markt_Bestellungen"),String)
            End Get
            Set
                Me("DGTBWH_Markt_Bestellungen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("111")>  _
        Public Property spltVerfolgung() As Integer
            Get
                Return CType(Me("spltVerfolgung"),Integer)
            End Get
            Set
                Me("spltVerfolgung") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("229")>  _
        Public Property spltGeraet_Supply() As Integer
            Get
                Return CType(Me("spltGeraet_Supply"),Integer)
            End Get
            Set
                Me("spltGeraet_Supply") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("469, 25")>  _
        Public Property splitterVerfolgung() As Global.System.Drawing.Point
            Get
                Return CType(Me("splitterVerfolgung"),Global.System.Drawing.Point)
            End Get
            Set
                Me("splitterVerfolgung") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VWGERAETE_VERFOLGUNGDataGridView() As String
            Get
                Return CType(Me("VWGERAETE_VERFOLGUNGDataGridView"),String)
            End Get
            Set
                Me("VWGERAETE_VERFOLGUNGDataGridView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VWSUPPLY_VERFOLGUNGDataGridView() As String
            Get
                Return CType(Me("VWSUPPLY_VERFOLGUNGDataGridView"),String)
            End Get
            Set
                Me("VWSUPPLY_VERFOLGUNGDataGridView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("266")>  _
        Public Property spltProduktVertrag() As Integer
            Get
                Return CType(Me("spltProduktVertrag"),Integer)
            End Get
            Set
                Me("spltProduktVertrag") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TBVERTRAEGEDataGridView() As String
            Get
                Return CType(Me("TBVERTRAEGEDataGridView"),String)
            End Get
            Set
                Me("TBVERTRAEGEDataGridView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TBPRODUKT_VERTRAGDataGridView() As String
            Get
                Return CType(Me("TBPRODUKT_VERTRAGDataGridView"),String)
            End Get
            Set
                Me("TBPRODUKT_VERTRAGDataGridView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("510, 3")>  _
        Public Property splitter_VertragProdukt() As Global.System.Drawing.Point
            Get
                Return CType(Me("splitter_VertragProdukt"),Global.System.Drawing.Point)
            End Get
            Set
                Me("splitter_VertragProdukt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TBSUPPLY_DEFINITIONDataGridView() As String
            Get
                Return CType(Me("TBSUPPLY_DEFINITIONDataGridView"),String)
            End Get
            Set
                Me("TBSUPPLY_DEFINITIONDataGridView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VWNotInListDataGridView() As String
            Get
                Return CType(Me("VWNotInListDataGridView"),String)
            End Get
            Set
                Me("VWNotInListDataGridView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TBVERTRAG_NOTEXISTDataGridView() As String
            Get
                Return CType(Me("TBVERTRAG_NOTEXISTDataGridView"),String)
            End Get
            Set
                Me("TBVERTRAG_NOTEXISTDataGridView") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property frmImport_Report() As Global.System.Drawing.Point
            Get
                Return CType(Me("frmImport_Report"),Global.System.Drawing.Point)
            End Get
            Set
                Me("frmImport_Report") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("RptOrder_Supplies")>  _
        Public Property SheetnameBestellung() As String
            Get
                Return CType(Me("SheetnameBestellung"),String)
            End Get
            Set
                Me("SheetnameBestellung") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("modReporting.xml")>  _
        Public Property conFile_Reporting() As String
            Get
                Return CType(Me("conFile_Reporting"),String)
            End Get
            Set
                Me("conFile_Reporting") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("errors@support.example")>  _
        Public ReadOnly Property FehlerEmail_to() As String
            Get
                Return CType(Me("FehlerEmail_to"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property verf_id() As Integer
            Get
                Return CType(Me("verf_id"),Integer)
            End Get
            Set
                Me("verf_id") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Mandant_ID() As String
            Get
                Return CType(Me("Mandant_ID"),String)
            End Get
            Set
                Me("Mandant_ID") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute( _
            "SELECT   " & vbCrLf & _
            "    '>=2013' ABGRENZUNG,      " & vbCrLf & _
            vbTab & "T.GERAETE_ID," & vbCrLf & _
            vbTab & "T.SERIENNR," & vbCrLf & _
            vbTab & "T.BEZEICHNUNG AS DEVICE, " & vbCrLf & _
            vbTab & "MIN(CONVERT(DATE, T.MELDEDATUM)) AS ERSTES_MELDEDATUM," & vbCrLf & _
            vbTab & "MAX(CONVERT(DATE, T.MELDEDATUM)) AS LETZTES_MELDEDATUM," & vbCrLf & _
            vbTab & "MIN(T.PAGE_COUNT) AS PAGECOUNT_MIN, " & vbCrLf & _
            vbTab & "MAX(T.PAGE_COUNT) AS PAGECOUNT_MAX, " & vbCrLf & _
            vbTab & "MAX(T.PAGE_COUNT) - MIN(T.PAGE_COUNT) AS PAGECOUNT_ALL, " & vbCrLf & _
            vbTab & "--A4Mono" & vbCrLf & _
            vbTab & "(CASE WHEN MAX(T.A4MONOTotalImpressions) IS NULL OR MAX(T.A4MONOTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MAX(T.A4MONOTotalImpressions) " & vbCrLf & _
            vbTab & vbTab & "END) - " & vbCrLf & _
            vbTab & vbTab & "CASE WHEN MIN(T.A4MONOTotalImpressions) IS NULL OR MIN(T.A4MONOTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MIN(T.A4MONOTotalImpressions) " & vbCrLf & _
            vbTab & vbTab & "END" & vbCrLf & _
            vbTab & "AS PAGECOUNT_A4MONO," & vbCrLf & _
            vbTab & "--A3Mono" & vbCrLf & _
            vbTab & "(CASE WHEN MAX(T.A3MONOTotalImpressions) IS NULL OR MAX(T.A3MONOTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MAX(T.A3MONOTotalImpressions) " & vbCrLf & _
            vbTab & vbTab & "END) - " & vbCrLf & _
            vbTab & vbTab & "CASE WHEN MIN(T.A3MONOTotalImpressions) IS NULL OR MIN(T.A3MONOTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MIN(T.A3MONOTotalImpressions) " & vbCrLf & _
            vbTab & vbTab & "END" & vbCrLf & _
            vbTab & "AS PAGECOUNT_A3MONO," & vbCrLf & _
            vbTab & "(CASE WHEN MAX(T.A4MONOTotalImpressions) IS NULL OR MAX(T.A4MONOTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MAX(T.A4MONOTotalImpressions) " & vbCrLf & _
            vbTab & vbTab & "END) - (CASE WHEN MIN(T.A4MONOTotalImpressions) IS NULL OR MIN(T.A4MONOTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & vbTab & vbTab & "THEN 0 ELSE MIN(T.A4MONOTotalImpressions) " & vbCrLf & _
            vbTab & vbTab & vbTab & vbTab & "END) " & vbCrLf & _
            vbTab & vbTab & "+ " & vbCrLf & _
            vbTab & vbTab & "(CASE WHEN MAX(T.A3MONOTotalImpressions) IS NULL OR MAX(T.A3MONOTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MAX(T.A3MONOTotalImpressions) " & vbCrLf & _
            vbTab & vbTab & "END) - (CASE WHEN MIN(T.A3MONOTotalImpressions) IS NULL OR MIN(T.A3MONOTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & vbTab & vbTab & "THEN 0 ELSE MIN(T.A3MONOTotalImpressions) " & vbCrLf & _
            vbTab & vbTab & vbTab & vbTab & "END) " & vbCrLf & _
            vbTab & "AS PAGECOUNT_MONO," & vbCrLf & _
            vbTab & "--A4Color" & vbCrLf & _
            vbTab & "(CASE WHEN MAX(T.A4ColorTotalImpressions) IS NULL OR MAX(T.A4ColorTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MAX(T.A4ColorTotalImpressions) " & vbCrLf & _
            vbTab & vbTab & "END) - " & vbTab & "(CASE WHEN MIN(T.A4ColorTotalImpressions) IS NULL OR MIN(T.A4ColorTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & vbTab & vbTab & "THEN 0 ELSE MIN(T.A4ColorTotalImpressions) END)" & vbCrLf & _
            vbTab & "AS PAGECOUNT_A4COLOR," & vbCrLf & _
            vbTab & "--A3COLOR" & vbCrLf & _
            vbTab & "(CASE WHEN MAX(T.A3COLORTotalImpressions) IS NULL OR MAX(T.A3COLORTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MAX(T.A3COLORTotalImpressions) " & vbCrLf & _
            vbTab & vbTab & "END) - (CASE WHEN MIN(T.A3COLORTotalImpressions) IS NULL OR MIN(T.A3COLORTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & vbTab & vbTab & "THEN 0 ELSE MIN(T.A3COLORTotalImpressions) END)" & vbCrLf & _
            vbTab & "AS PAGECOUNT_A3COLOR," & vbCrLf & _
            vbTab & "--PAGECOUNT COLOR MIN" & vbCrLf & _
            vbTab & "CASE WHEN MIN(T.A4ColorTotalImpressions) IS NULL OR MIN(T.A4ColorTotalImpressions) = 0" & vbCrLf & _
            vbTab & "THEN MIN(T.A4ColorTotalImpressions) " & vbCrLf & _
            vbTab & "ELSE" & vbCrLf & _
            vbTab & "(CASE WHEN MIN(T.A4ColorTotalImpressions) IS NULL OR MIN(T.A4ColorTotalImpressions) = 0 " & vbCrLf & _
            vbTab & "THEN 0 ELSE MIN(T.A4ColorTotalImpressions) END) +" & vbCrLf & _
            vbTab & "(CASE WHEN MIN(T.A3COLORTotalImpressions) IS NULL OR MIN(T.A3COLORTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MIN(T.A3COLORTotalImpressions) END)" & vbCrLf & _
            vbTab & "END" & vbCrLf & _
            vbTab & "AS PAGECOUNT_COLOR_MIN," & vbCrLf & _
            vbTab & "--PAGECOUNT COLOR MAX" & vbCrLf & _
            vbTab & "(CASE WHEN MAX(T.A4ColorTotalImpressions) IS NULL OR MAX(T.A4ColorTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MAX(T.A4ColorTotalImpressions) END) +" & vbCrLf & _
            vbTab & "(CASE WHEN MAX(T.A3COLORTotalImpressions) IS NULL OR MAX(T.A3COLORTotalImpressions) = 0 " & vbCrLf & _
            vbTab & "THEN 0 ELSE MAX(T.A3COLORTotalImpressions) END)" & vbCrLf & _
            vbTab & "AS PAGECOUNT_COLOR_MAX," & vbCrLf & _
            vbTab & "--PAGECOUNT COLOR ALL" & vbCrLf & _
            vbTab & "(CASE WHEN MAX(T.A4ColorTotalImpressions) IS NULL OR MAX(T.A4ColorTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MAX(T.A4ColorTotalImpressions) " & vbCrLf & _
            vbTab & vbTab & "END) - " & vbCrLf & _
            vbTab & "CASE WHEN YEAR(CONVERT(DATE, '@DATE_VON')) = 2012 THEN " & vbCrLf & _
            vbTab & vbTab & "CASE WHEN MIN(T.A4ColorTotalImpressions) IS NULL OR MIN(T.A4ColorTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MIN(T.A4ColorTotalImpressions) " & vbCrLf & _
            vbTab & vbTab & "END" & vbCrLf & _
            vbTab & "ELSE " & vbCrLf & _
            vbTab & vbTab & "CASE WHEN MIN(T.A4ColorTotalImpressions) IS NULL OR MIN(T.A4ColorTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MIN(T.A4ColorTotalImpressions) " & vbCrLf & _
            vbTab & vbTab & "END" & vbCrLf & _
            vbTab & "END" & vbCrLf & _
            vbTab & " + " & vbCrLf & _
            vbTab & "(CASE WHEN MAX(T.A3COLORTotalImpressions) IS NULL OR MAX(T.A3COLORTotalImpressions) = 0 " & vbCrLf & _
            vbTab & "THEN 0 ELSE MAX(T.A3COLORTotalImpressions) " & vbCrLf & _
            vbTab & "END) - " & vbCrLf & _
            vbTab & "CASE WHEN YEAR(CONVERT(DATE,'@DATE_VON')) = 2012 THEN" & vbCrLf & _
            vbTab & "CASE WHEN MIN(T.A3COLORTotalImpressions) IS NULL OR MIN(T.A3COLORTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MIN(T.A3COLORTotalImpressions) END" & vbCrLf & _
            vbTab & "ELSE " & vbCrLf & _
            vbTab & vbTab & "CASE WHEN MIN(T.A3COLORTotalImpressions) IS NULL OR MIN(T.A3COLORTotalImpressions) = 0 " & vbCrLf & _
            vbTab & vbTab & "THEN 0 ELSE MIN(T.A3COLORTotalImpressions) END" & vbCrLf & _
            vbTab & "END AS PAGECOUNT_COLOR_ALL" & vbCrLf & _
            "FROM" & vbCrLf & _
            vbTab & "MC2_SUPPLYWATCH_VERFOLGUNG.dbo.TBGERAETE_VERFOLGUNG AS T," & vbCrLf & _
            vbTab & "MC2_SUPPLYWATCH.dbo.TBGERAET AS T1" & vbCrLf & _
            "WHERE " & vbCrLf & _
            vbTab & "T.GERAETE_ID = T1.GUID AND " & vbCrLf & _
            vbTab & "--NOT EXISTS (SELECT GERAETE_ID FROM MC2_SUPPLYWATCH_VERFOLGUNG.dbo.TBGERAETE_VERFOLGUNG_bis2012 WHERE GERAETE_ID = T.GERAETE_ID) AND" & vbCrLf & _
            vbTab & "T.PAGE_COUNT > 0 AND T.GERAETE_ID IS NOT NULL AND" & vbCrLf & _
            vbTab & "REPLACE(T1.MARKT, ' ', '') = REPLACE('@MARKT', ' ', '') AND " & vbCrLf & _
            vbTab & "(CONVERT(DATE, T.MELDEDATUM) BETWEEN CONVERT(DATE,'@DATE_VON') AND CONVERT(DATE,'@DATE_BIS'))" & vbCrLf & _
            "GROUP BY " & vbCrLf & _
            vbTab & "T.GERAETE_ID, " & vbCrLf & _
            vbTab & "T.SERIENNR," & vbCrLf & _
            vbTab & "T.BEZEICHNUNG" & vbCrLf & _
            "ORDER BY ERSTES_MELDEDATUM")>  _
        Public ReadOnly Property selectATR() As String
            Get
                Return CType(Me("selectATR"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("746")>  _
        Public Property SplitContainerSupplies_SD() As Integer
            Get
                Return CType(Me("SplitContainerSupplies_SD"),Integer)
            End Get
            Set
                Me("SplitContainerSupplies_SD") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("743")>  _
        Public Property SplitContainerSupplyBestellungenSD() As Integer
            Get
                Return CType(Me("SplitContainerSupplyBestellungenSD"),Integer)
            End Get
            Set
                Me("SplitContainerSupplyBestellungenSD") = value
            End Set
        End Property
    End Class
End Namespace

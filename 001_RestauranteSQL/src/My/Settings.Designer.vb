Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.10.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property A4_Debug() As Boolean
            Get
                Return CType(Me("A4_Debug"),Boolean)
            End Get
            Set
                Me("A4_Debug") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property A4FormatCus() As Boolean
            Get
                Return CType(Me("A4FormatCus"),Boolean)
            End Get
            Set
                Me("A4FormatCus") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property A4PagButtom() As Decimal
            Get
                Return CType(Me("A4PagButtom"),Decimal)
            End Get
            Set
                Me("A4PagButtom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property A4PagCustomer() As Boolean
            Get
                Return CType(Me("A4PagCustomer"),Boolean)
            End Get
            Set
                Me("A4PagCustomer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property A4PagLeft() As Decimal
            Get
                Return CType(Me("A4PagLeft"),Decimal)
            End Get
            Set
                Me("A4PagLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property A4PagRight() As Decimal
            Get
                Return CType(Me("A4PagRight"),Decimal)
            End Get
            Set
                Me("A4PagRight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property A4PagTop() As Decimal
            Get
                Return CType(Me("A4PagTop"),Decimal)
            End Get
            Set
                Me("A4PagTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property A4PrinterName() As String
            Get
                Return CType(Me("A4PrinterName"),String)
            End Get
            Set
                Me("A4PrinterName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Adress() As String
            Get
                Return CType(Me("Adress"),String)
            End Get
            Set
                Me("Adress") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AllowMultiProc() As Boolean
            Get
                Return CType(Me("AllowMultiProc"),Boolean)
            End Get
            Set
                Me("AllowMultiProc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AlwaysShowCIF() As Boolean
            Get
                Return CType(Me("AlwaysShowCIF"),Boolean)
            End Get
            Set
                Me("AlwaysShowCIF") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ArrachTaxCheckOutInvoice() As Boolean
            Get
                Return CType(Me("ArrachTaxCheckOutInvoice"),Boolean)
            End Get
            Set
                Me("ArrachTaxCheckOutInvoice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AsianWokPer() As Boolean
            Get
                Return CType(Me("AsianWokPer"),Boolean)
            End Get
            Set
                Me("AsianWokPer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Attach() As Boolean
            Get
                Return CType(Me("Attach"),Boolean)
            End Get
            Set
                Me("Attach") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AutoLoginID() As String
            Get
                Return CType(Me("AutoLoginID"),String)
            End Get
            Set
                Me("AutoLoginID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AutoLoginPW() As String
            Get
                Return CType(Me("AutoLoginPW"),String)
            End Get
            Set
                Me("AutoLoginPW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Body() As Boolean
            Get
                Return CType(Me("Body"),Boolean)
            End Get
            Set
                Me("Body") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property CashDraerCom() As String
            Get
                Return CType(Me("CashDraerCom"),String)
            End Get
            Set
                Me("CashDraerCom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SPR-350")>  _
        Public Property CashDrawer() As String
            Get
                Return CType(Me("CashDrawer"),String)
            End Get
            Set
                Me("CashDrawer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CashDWhenImped() As Boolean
            Get
                Return CType(Me("CashDWhenImped"),Boolean)
            End Get
            Set
                Me("CashDWhenImped") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CatalogoPIC() As Boolean
            Get
                Return CType(Me("CatalogoPIC"),Boolean)
            End Get
            Set
                Me("CatalogoPIC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ChnTicketCusSpace() As Decimal
            Get
                Return CType(Me("ChnTicketCusSpace"),Decimal)
            End Get
            Set
                Me("ChnTicketCusSpace") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial")>  _
        Public Property ChnTicketDefaultFont() As String
            Get
                Return CType(Me("ChnTicketDefaultFont"),String)
            End Get
            Set
                Me("ChnTicketDefaultFont") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("CIF:")>  _
        Public Property CIF_text() As String
            Get
                Return CType(Me("CIF_text"),String)
            End Get
            Set
                Me("CIF_text") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property City() As String
            Get
                Return CType(Me("City"),String)
            End Get
            Set
                Me("City") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8")>  _
        Public Property ComBit() As Decimal
            Get
                Return CType(Me("ComBit"),Decimal)
            End Get
            Set
                Me("ComBit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ComInicio() As Boolean
            Get
                Return CType(Me("ComInicio"),Boolean)
            End Get
            Set
                Me("ComInicio") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CompanyName() As String
            Get
                Return CType(Me("CompanyName"),String)
            End Get
            Set
                Me("CompanyName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CompanyName2() As String
            Get
                Return CType(Me("CompanyName2"),String)
            End Get
            Set
                Me("CompanyName2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CompanyNameChn() As String
            Get
                Return CType(Me("CompanyNameChn"),String)
            End Get
            Set
                Me("CompanyNameChn") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.\SQLEXPRESS,1433;Initial Catalog=res_data;User ID=sa;Password=YOUR_SA_PASSWORD")>  _
        Public ReadOnly Property ConnectionString() As String
            Get
                Return CType(Me("ConnectionString"),String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CookChnName() As Boolean
            Get
                Return CType(Me("CookChnName"),Boolean)
            End Get
            Set
                Me("CookChnName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CookCode() As Boolean
            Get
                Return CType(Me("CookCode"),Boolean)
            End Get
            Set
                Me("CookCode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CookFontB() As Boolean
            Get
                Return CType(Me("CookFontB"),Boolean)
            End Get
            Set
                Me("CookFontB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property CookFontSize() As Decimal
            Get
                Return CType(Me("CookFontSize"),Decimal)
            End Get
            Set
                Me("CookFontSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CookName() As Boolean
            Get
                Return CType(Me("CookName"),Boolean)
            End Get
            Set
                Me("CookName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CookPrn() As Boolean
            Get
                Return CType(Me("CookPrn"),Boolean)
            End Get
            Set
                Me("CookPrn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CookPrn2() As Boolean
            Get
                Return CType(Me("CookPrn2"),Boolean)
            End Get
            Set
                Me("CookPrn2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("42")>  _
        Public Property CookSplitNumber() As Decimal
            Get
                Return CType(Me("CookSplitNumber"),Decimal)
            End Get
            Set
                Me("CookSplitNumber") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CustomerPayDelay() As Boolean
            Get
                Return CType(Me("CustomerPayDelay"),Boolean)
            End Get
            Set
                Me("CustomerPayDelay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Cut() As Boolean
            Get
                Return CType(Me("Cut"),Boolean)
            End Get
            Set
                Me("Cut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DateFormat() As Integer
            Get
                Return CType(Me("DateFormat"),Integer)
            End Get
            Set
                Me("DateFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property day_report_fill_FID() As Boolean
            Get
                Return CType(Me("day_report_fill_FID"),Boolean)
            End Get
            Set
                Me("day_report_fill_FID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property day_report_fill_OID() As Boolean
            Get
                Return CType(Me("day_report_fill_OID"),Boolean)
            End Get
            Set
                Me("day_report_fill_OID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DayReportPrnDetalles() As Boolean
            Get
                Return CType(Me("DayReportPrnDetalles"),Boolean)
            End Get
            Set
                Me("DayReportPrnDetalles") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DayReportPrnDouble() As Boolean
            Get
                Return CType(Me("DayReportPrnDouble"),Boolean)
            End Get
            Set
                Me("DayReportPrnDouble") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DayShowPersentFac() As Boolean
            Get
                Return CType(Me("DayShowPersentFac"),Boolean)
            End Get
            Set
                Me("DayShowPersentFac") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DDNS_Active() As Boolean
            Get
                Return CType(Me("DDNS_Active"),Boolean)
            End Get
            Set
                Me("DDNS_Active") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DDNS_HostName() As String
            Get
                Return CType(Me("DDNS_HostName"),String)
            End Get
            Set
                Me("DDNS_HostName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DDNS_Password() As String
            Get
                Return CType(Me("DDNS_Password"),String)
            End Get
            Set
                Me("DDNS_Password") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DDNS_Username() As String
            Get
                Return CType(Me("DDNS_Username"),String)
            End Get
            Set
                Me("DDNS_Username") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Debug() As Boolean
            Get
                Return CType(Me("Debug"),Boolean)
            End Get
            Set
                Me("Debug") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Debug2() As Boolean
            Get
                Return CType(Me("Debug2"),Boolean)
            End Get
            Set
                Me("Debug2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property DelayHour() As Integer
            Get
                Return CType(Me("DelayHour"),Integer)
            End Get
            Set
                Me("DelayHour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property DelOrdersDetails() As Boolean
            Get
                Return CType(Me("DelOrdersDetails"),Boolean)
            End Get
            Set
                Me("DelOrdersDetails") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DirectPrint_Port() As String
            Get
                Return CType(Me("DirectPrint_Port"),String)
            End Get
            Set
                Me("DirectPrint_Port") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Fax() As String
            Get
                Return CType(Me("Fax"),String)
            End Get
            Set
                Me("Fax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FinishOrderUnderPrint() As Boolean
            Get
                Return CType(Me("FinishOrderUnderPrint"),Boolean)
            End Get
            Set
                Me("FinishOrderUnderPrint") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property foot_txt() As String
            Get
                Return CType(Me("foot_txt"),String)
            End Get
            Set
                Me("foot_txt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property foot_txt2() As String
            Get
                Return CType(Me("foot_txt2"),String)
            End Get
            Set
                Me("foot_txt2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property foot_txt3() As String
            Get
                Return CType(Me("foot_txt3"),String)
            End Get
            Set
                Me("foot_txt3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property FootLine() As Decimal
            Get
                Return CType(Me("FootLine"),Decimal)
            End Get
            Set
                Me("FootLine") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FormatTableBig() As Boolean
            Get
                Return CType(Me("FormatTableBig"),Boolean)
            End Get
            Set
                Me("FormatTableBig") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property GerenteDtoLimit() As Boolean
            Get
                Return CType(Me("GerenteDtoLimit"),Boolean)
            End Get
            Set
                Me("GerenteDtoLimit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property GerenteDtoLimitValue() As Decimal
            Get
                Return CType(Me("GerenteDtoLimitValue"),Decimal)
            End Get
            Set
                Me("GerenteDtoLimitValue") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HistoryPrnDetailsIVA() As Boolean
            Get
                Return CType(Me("HistoryPrnDetailsIVA"),Boolean)
            End Get
            Set
                Me("HistoryPrnDetailsIVA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HistoryPrnDetailsPayMode() As Boolean
            Get
                Return CType(Me("HistoryPrnDetailsPayMode"),Boolean)
            End Get
            Set
                Me("HistoryPrnDetailsPayMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IamLanderix() As Boolean
            Get
                Return CType(Me("IamLanderix"),Boolean)
            End Get
            Set
                Me("IamLanderix") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IamSuke() As Boolean
            Get
                Return CType(Me("IamSuke"),Boolean)
            End Get
            Set
                Me("IamSuke") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IGIC() As Boolean
            Get
                Return CType(Me("IGIC"),Boolean)
            End Get
            Set
                Me("IGIC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ImpDtoDescri() As Boolean
            Get
                Return CType(Me("ImpDtoDescri"),Boolean)
            End Get
            Set
                Me("ImpDtoDescri") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ImpPicNoPrnTitle1() As Boolean
            Get
                Return CType(Me("ImpPicNoPrnTitle1"),Boolean)
            End Get
            Set
                Me("ImpPicNoPrnTitle1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property INVOICE_PERCENT() As Single
            Get
                Return CType(Me("INVOICE_PERCENT"),Single)
            End Get
            Set
                Me("INVOICE_PERCENT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("es-ES")>  _
        Public Property Language() As String
            Get
                Return CType(Me("Language"),String)
            End Get
            Set
                Me("Language") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mailID() As String
            Get
                Return CType(Me("mailID"),String)
            End Get
            Set
                Me("mailID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mailPW() As String
            Get
                Return CType(Me("mailPW"),String)
            End Get
            Set
                Me("mailPW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mailSmtp() As String
            Get
                Return CType(Me("mailSmtp"),String)
            End Get
            Set
                Me("mailSmtp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MainAlwaysRefesh() As Boolean
            Get
                Return CType(Me("MainAlwaysRefesh"),Boolean)
            End Get
            Set
                Me("MainAlwaysRefesh") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property MainRefreshSlient() As Boolean
            Get
                Return CType(Me("MainRefreshSlient"),Boolean)
            End Get
            Set
                Me("MainRefreshSlient") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property Mod2_CataloFontSize() As Decimal
            Get
                Return CType(Me("Mod2_CataloFontSize"),Decimal)
            End Get
            Set
                Me("Mod2_CataloFontSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property Mod2_PnameFontSize() As Decimal
            Get
                Return CType(Me("Mod2_PnameFontSize"),Decimal)
            End Get
            Set
                Me("Mod2_PnameFontSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property Mod2_PnameWords() As Decimal
            Get
                Return CType(Me("Mod2_PnameWords"),Decimal)
            End Get
            Set
                Me("Mod2_PnameWords") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property NAME() As String
            Get
                Return CType(Me("NAME"),String)
            End Get
            Set
                Me("NAME") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NewHWFingerPrinterMacAdress() As Boolean
            Get
                Return CType(Me("NewHWFingerPrinterMacAdress"),Boolean)
            End Get
            Set
                Me("NewHWFingerPrinterMacAdress") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property NewMainEmptyPic() As Boolean
            Get
                Return CType(Me("NewMainEmptyPic"),Boolean)
            End Get
            Set
                Me("NewMainEmptyPic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoCashPC() As Boolean
            Get
                Return CType(Me("NoCashPC"),Boolean)
            End Get
            Set
                Me("NoCashPC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property NoCashTerminal() As Boolean
            Get
                Return CType(Me("NoCashTerminal"),Boolean)
            End Get
            Set
                Me("NoCashTerminal") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property noFacturaNoTitle() As Boolean
            Get
                Return CType(Me("noFacturaNoTitle"),Boolean)
            End Get
            Set
                Me("noFacturaNoTitle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("99999")>  _
        Public Property NoPrnCookTable() As Decimal
            Get
                Return CType(Me("NoPrnCookTable"),Decimal)
            End Get
            Set
                Me("NoPrnCookTable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property noShowDel() As Boolean
            Get
                Return CType(Me("noShowDel"),Boolean)
            End Get
            Set
                Me("noShowDel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property notify_dayreport() As Boolean
            Get
                Return CType(Me("notify_dayreport"),Boolean)
            End Get
            Set
                Me("notify_dayreport") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property notify_delOrder() As Boolean
            Get
                Return CType(Me("notify_delOrder"),Boolean)
            End Get
            Set
                Me("notify_delOrder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property notify_delOrder2() As Boolean
            Get
                Return CType(Me("notify_delOrder2"),Boolean)
            End Get
            Set
                Me("notify_delOrder2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property notify_dto() As Boolean
            Get
                Return CType(Me("notify_dto"),Boolean)
            End Get
            Set
                Me("notify_dto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property notify_mounthreport() As Boolean
            Get
                Return CType(Me("notify_mounthreport"),Boolean)
            End Get
            Set
                Me("notify_mounthreport") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property notify_syserror() As Boolean
            Get
                Return CType(Me("notify_syserror"),Boolean)
            End Get
            Set
                Me("notify_syserror") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property OrderBackTime() As Integer
            Get
                Return CType(Me("OrderBackTime"),Integer)
            End Get
            Set
                Me("OrderBackTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property OrderBackTime2() As Decimal
            Get
                Return CType(Me("OrderBackTime2"),Decimal)
            End Get
            Set
                Me("OrderBackTime2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderDelLineLock() As Boolean
            Get
                Return CType(Me("OrderDelLineLock"),Boolean)
            End Get
            Set
                Me("OrderDelLineLock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderDtoAndDelLock() As Boolean
            Get
                Return CType(Me("OrderDtoAndDelLock"),Boolean)
            End Get
            Set
                Me("OrderDtoAndDelLock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property OrderDtoAndDelLockTimeOut() As Decimal
            Get
                Return CType(Me("OrderDtoAndDelLockTimeOut"),Decimal)
            End Get
            Set
                Me("OrderDtoAndDelLockTimeOut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property OrderESCQuit() As Boolean
            Get
                Return CType(Me("OrderESCQuit"),Boolean)
            End Get
            Set
                Me("OrderESCQuit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property OrderLastLineEnterQuit() As Boolean
            Get
                Return CType(Me("OrderLastLineEnterQuit"),Boolean)
            End Get
            Set
                Me("OrderLastLineEnterQuit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderMultiAntiLock() As Boolean
            Get
                Return CType(Me("OrderMultiAntiLock"),Boolean)
            End Get
            Set
                Me("OrderMultiAntiLock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderNoShowDetails() As Boolean
            Get
                Return CType(Me("OrderNoShowDetails"),Boolean)
            End Get
            Set
                Me("OrderNoShowDetails") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderPayMode4() As Boolean
            Get
                Return CType(Me("OrderPayMode4"),Boolean)
            End Get
            Set
                Me("OrderPayMode4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderReadOnly() As Boolean
            Get
                Return CType(Me("OrderReadOnly"),Boolean)
            End Get
            Set
                Me("OrderReadOnly") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Orders_varios() As Boolean
            Get
                Return CType(Me("Orders_varios"),Boolean)
            End Get
            Set
                Me("Orders_varios") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderSerchMenuSQL_IncUC() As Boolean
            Get
                Return CType(Me("OrderSerchMenuSQL_IncUC"),Boolean)
            End Get
            Set
                Me("OrderSerchMenuSQL_IncUC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderSerchMenuSQLall() As Boolean
            Get
                Return CType(Me("OrderSerchMenuSQLall"),Boolean)
            End Get
            Set
                Me("OrderSerchMenuSQLall") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property OrdersNewLine() As Boolean
            Get
                Return CType(Me("OrdersNewLine"),Boolean)
            End Get
            Set
                Me("OrdersNewLine") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderStay() As Boolean
            Get
                Return CType(Me("OrderStay"),Boolean)
            End Get
            Set
                Me("OrderStay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersUnitPrice_OrdersReadOnlyFalse() As Boolean
            Get
                Return CType(Me("OrdersUnitPrice_OrdersReadOnlyFalse"),Boolean)
            End Get
            Set
                Me("OrdersUnitPrice_OrdersReadOnlyFalse") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrdersUseNumeric() As Boolean
            Get
                Return CType(Me("OrdersUseNumeric"),Boolean)
            End Get
            Set
                Me("OrdersUseNumeric") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property OrdersWindowPOS() As Global.System.Drawing.Point
            Get
                Return CType(Me("OrdersWindowPOS"),Global.System.Drawing.Point)
            End Get
            Set
                Me("OrdersWindowPOS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("768")>  _
        Public Property OrdersWindowSizeH() As Decimal
            Get
                Return CType(Me("OrdersWindowSizeH"),Decimal)
            End Get
            Set
                Me("OrdersWindowSizeH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("768")>  _
        Public Property OrdersWindowSizeMainH() As Integer
            Get
                Return CType(Me("OrdersWindowSizeMainH"),Integer)
            End Get
            Set
                Me("OrdersWindowSizeMainH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1024")>  _
        Public Property OrdersWindowSizeMainW() As Integer
            Get
                Return CType(Me("OrdersWindowSizeMainW"),Integer)
            End Get
            Set
                Me("OrdersWindowSizeMainW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1024")>  _
        Public Property OrdersWindowSizeW() As Decimal
            Get
                Return CType(Me("OrdersWindowSizeW"),Decimal)
            End Get
            Set
                Me("OrdersWindowSizeW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderTicketPrintedCannotCancel() As Boolean
            Get
                Return CType(Me("OrderTicketPrintedCannotCancel"),Boolean)
            End Get
            Set
                Me("OrderTicketPrintedCannotCancel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderUseMultiPay() As Boolean
            Get
                Return CType(Me("OrderUseMultiPay"),Boolean)
            End Get
            Set
                Me("OrderUseMultiPay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderWinMax() As Boolean
            Get
                Return CType(Me("OrderWinMax"),Boolean)
            End Get
            Set
                Me("OrderWinMax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property pay_delay_details() As Boolean
            Get
                Return CType(Me("pay_delay_details"),Boolean)
            End Get
            Set
                Me("pay_delay_details") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PayFormStay() As Boolean
            Get
                Return CType(Me("PayFormStay"),Boolean)
            End Get
            Set
                Me("PayFormStay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property PayFormStaySec() As Decimal
            Get
                Return CType(Me("PayFormStaySec"),Decimal)
            End Get
            Set
                Me("PayFormStaySec") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PcName() As String
            Get
                Return CType(Me("PcName"),String)
            End Get
            Set
                Me("PcName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Phone() As String
            Get
                Return CType(Me("Phone"),String)
            End Get
            Set
                Me("Phone") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PN2() As Boolean
            Get
                Return CType(Me("PN2"),Boolean)
            End Get
            Set
                Me("PN2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PostalCode() As String
            Get
                Return CType(Me("PostalCode"),String)
            End Get
            Set
                Me("PostalCode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PRINT_PREVIEW() As Boolean
            Get
                Return CType(Me("PRINT_PREVIEW"),Boolean)
            End Get
            Set
                Me("PRINT_PREVIEW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintDayDetailsNoIncIva() As Boolean
            Get
                Return CType(Me("PrintDayDetailsNoIncIva"),Boolean)
            End Get
            Set
                Me("PrintDayDetailsNoIncIva") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintedNoChgOrdersDetails() As Boolean
            Get
                Return CType(Me("PrintedNoChgOrdersDetails"),Boolean)
            End Get
            Set
                Me("PrintedNoChgOrdersDetails") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintedNoChgOrdersDetailsInDayReport() As Boolean
            Get
                Return CType(Me("PrintedNoChgOrdersDetailsInDayReport"),Boolean)
            End Get
            Set
                Me("PrintedNoChgOrdersDetailsInDayReport") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterCookName() As String
            Get
                Return CType(Me("PrinterCookName"),String)
            End Get
            Set
                Me("PrinterCookName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterCookName2() As String
            Get
                Return CType(Me("PrinterCookName2"),String)
            End Get
            Set
                Me("PrinterCookName2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterForNetwork() As String
            Get
                Return CType(Me("PrinterForNetwork"),String)
            End Get
            Set
                Me("PrinterForNetwork") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterName() As String
            Get
                Return CType(Me("PrinterName"),String)
            End Get
            Set
                Me("PrinterName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterPiSerial() As String
            Get
                Return CType(Me("PrinterPiSerial"),String)
            End Get
            Set
                Me("PrinterPiSerial") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintNoLine() As Boolean
            Get
                Return CType(Me("PrintNoLine"),Boolean)
            End Get
            Set
                Me("PrintNoLine") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PrintOrderDayDirectTranHistoria() As Boolean
            Get
                Return CType(Me("PrintOrderDayDirectTranHistoria"),Boolean)
            End Get
            Set
                Me("PrintOrderDayDirectTranHistoria") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PrintTakeAwayFeekback() As Boolean
            Get
                Return CType(Me("PrintTakeAwayFeekback"),Boolean)
            End Get
            Set
                Me("PrintTakeAwayFeekback") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintTaxDetails() As Boolean
            Get
                Return CType(Me("PrintTaxDetails"),Boolean)
            End Get
            Set
                Me("PrintTaxDetails") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PrintTicket() As Boolean
            Get
                Return CType(Me("PrintTicket"),Boolean)
            End Get
            Set
                Me("PrintTicket") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PrintTicketLang1() As Integer
            Get
                Return CType(Me("PrintTicketLang1"),Integer)
            End Get
            Set
                Me("PrintTicketLang1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property printTime() As Boolean
            Get
                Return CType(Me("printTime"),Boolean)
            End Get
            Set
                Me("printTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property printTomeTakeAway() As Boolean
            Get
                Return CType(Me("printTomeTakeAway"),Boolean)
            End Get
            Set
                Me("printTomeTakeAway") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property prn_LPTFont() As String
            Get
                Return CType(Me("prn_LPTFont"),String)
            End Get
            Set
                Me("prn_LPTFont") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property prn_LPTFont2() As String
            Get
                Return CType(Me("prn_LPTFont2"),String)
            End Get
            Set
                Me("prn_LPTFont2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrnDto() As Boolean
            Get
                Return CType(Me("PrnDto"),Boolean)
            End Get
            Set
                Me("PrnDto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property prnLPT() As Boolean
            Get
                Return CType(Me("prnLPT"),Boolean)
            End Get
            Set
                Me("prnLPT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("42")>  _
        Public Property PrnOneLineWords() As Integer
            Get
                Return CType(Me("PrnOneLineWords"),Integer)
            End Get
            Set
                Me("PrnOneLineWords") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrnTicketSplit() As Boolean
            Get
                Return CType(Me("PrnTicketSplit"),Boolean)
            End Get
            Set
                Me("PrnTicketSplit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property Punto_1() As Decimal
            Get
                Return CType(Me("Punto_1"),Decimal)
            End Get
            Set
                Me("Punto_1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Punto_Enable() As Boolean
            Get
                Return CType(Me("Punto_Enable"),Boolean)
            End Get
            Set
                Me("Punto_Enable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Punto_Only1() As Boolean
            Get
                Return CType(Me("Punto_Only1"),Boolean)
            End Get
            Set
                Me("Punto_Only1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Punto_Only_VIP_Enable() As Boolean
            Get
                Return CType(Me("Punto_Only_VIP_Enable"),Boolean)
            End Get
            Set
                Me("Punto_Only_VIP_Enable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RecLineSpacing() As Boolean
            Get
                Return CType(Me("RecLineSpacing"),Boolean)
            End Get
            Set
                Me("RecLineSpacing") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property REG() As String
            Get
                Return CType(Me("REG"),String)
            End Get
            Set
                Me("REG") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Region() As String
            Get
                Return CType(Me("Region"),String)
            End Get
            Set
                Me("Region") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("15")>  _
        Public Property RemoteConnectTimeOut() As Decimal
            Get
                Return CType(Me("RemoteConnectTimeOut"),Decimal)
            End Get
            Set
                Me("RemoteConnectTimeOut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RemotePort() As Decimal
            Get
                Return CType(Me("RemotePort"),Decimal)
            End Get
            Set
                Me("RemotePort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property reportEmail() As String
            Get
                Return CType(Me("reportEmail"),String)
            End Get
            Set
                Me("reportEmail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Restaurant() As Boolean
            Get
                Return CType(Me("Restaurant"),Boolean)
            End Get
            Set
                Me("Restaurant") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property REUSEFACTURA() As Boolean
            Get
                Return CType(Me("REUSEFACTURA"),Boolean)
            End Get
            Set
                Me("REUSEFACTURA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("RES_DATA")>  _
        Public Property SQLDB_name() As String
            Get
                Return CType(Me("SQLDB_name"),String)
            End Get
            Set
                Me("SQLDB_name") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property sqlMain() As Boolean
            Get
                Return CType(Me("sqlMain"),Boolean)
            End Get
            Set
                Me("sqlMain") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(".\SQLEXPRESS")>  _
        Public Property SQLServerName() As String
            Get
                Return CType(Me("SQLServerName"),String)
            End Get
            Set
                Me("SQLServerName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Stock() As Boolean
            Get
                Return CType(Me("Stock"),Boolean)
            End Get
            Set
                Me("Stock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property StockAlert() As Decimal
            Get
                Return CType(Me("StockAlert"),Decimal)
            End Get
            Set
                Me("StockAlert") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Sty2() As Boolean
            Get
                Return CType(Me("Sty2"),Boolean)
            End Get
            Set
                Me("Sty2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Sty3() As Boolean
            Get
                Return CType(Me("Sty3"),Boolean)
            End Get
            Set
                Me("Sty3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SysConfigTakeAwayPersent() As Decimal
            Get
                Return CType(Me("SysConfigTakeAwayPersent"),Decimal)
            End Get
            Set
                Me("SysConfigTakeAwayPersent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property Table() As Integer
            Get
                Return CType(Me("Table"),Integer)
            End Get
            Set
                Me("Table") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LargeIcon")>  _
        Public Property TableLayout() As String
            Get
                Return CType(Me("TableLayout"),String)
            End Get
            Set
                Me("TableLayout") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LargeIcon")>  _
        Public Property TableLayoutSelectMenu() As String
            Get
                Return CType(Me("TableLayoutSelectMenu"),String)
            End Get
            Set
                Me("TableLayoutSelectMenu") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TakeAwayDirectPAY() As Boolean
            Get
                Return CType(Me("TakeAwayDirectPAY"),Boolean)
            End Get
            Set
                Me("TakeAwayDirectPAY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TakeAwayNOAttach() As Boolean
            Get
                Return CType(Me("TakeAwayNOAttach"),Boolean)
            End Get
            Set
                Me("TakeAwayNOAttach") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("IVA")>  _
        Public Property TaxName() As String
            Get
                Return CType(Me("TaxName"),String)
            End Get
            Set
                Me("TaxName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TaxNo() As String
            Get
                Return CType(Me("TaxNo"),String)
            End Get
            Set
                Me("TaxNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property TaxPesent() As Decimal
            Get
                Return CType(Me("TaxPesent"),Decimal)
            End Get
            Set
                Me("TaxPesent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Test2() As Boolean
            Get
                Return CType(Me("Test2"),Boolean)
            End Get
            Set
                Me("Test2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Test3() As Boolean
            Get
                Return CType(Me("Test3"),Boolean)
            End Get
            Set
                Me("Test3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property ticket_qty_length() As Decimal
            Get
                Return CType(Me("ticket_qty_length"),Decimal)
            End Get
            Set
                Me("ticket_qty_length") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TicketChn() As Boolean
            Get
                Return CType(Me("TicketChn"),Boolean)
            End Get
            Set
                Me("TicketChn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property TicketNew() As Boolean
            Get
                Return CType(Me("TicketNew"),Boolean)
            End Get
            Set
                Me("TicketNew") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Touch() As Boolean
            Get
                Return CType(Me("Touch"),Boolean)
            End Get
            Set
                Me("Touch") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property TouchMainShow1() As Boolean
            Get
                Return CType(Me("TouchMainShow1"),Boolean)
            End Get
            Set
                Me("TouchMainShow1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property TouchMainShow2() As Boolean
            Get
                Return CType(Me("TouchMainShow2"),Boolean)
            End Get
            Set
                Me("TouchMainShow2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TouchOrderingStayMem() As Boolean
            Get
                Return CType(Me("TouchOrderingStayMem"),Boolean)
            End Get
            Set
                Me("TouchOrderingStayMem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property UseFormPayHotkey() As Boolean
            Get
                Return CType(Me("UseFormPayHotkey"),Boolean)
            End Get
            Set
                Me("UseFormPayHotkey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseGDI_MenuSelector() As Boolean
            Get
                Return CType(Me("UseGDI_MenuSelector"),Boolean)
            End Get
            Set
                Me("UseGDI_MenuSelector") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseGDI_MenuSelector2() As Boolean
            Get
                Return CType(Me("UseGDI_MenuSelector2"),Boolean)
            End Get
            Set
                Me("UseGDI_MenuSelector2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property VIP1() As Decimal
            Get
                Return CType(Me("VIP1"),Decimal)
            End Get
            Set
                Me("VIP1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property VIP1_dto() As Integer
            Get
                Return CType(Me("VIP1_dto"),Integer)
            End Get
            Set
                Me("VIP1_dto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property VIP2() As Decimal
            Get
                Return CType(Me("VIP2"),Decimal)
            End Get
            Set
                Me("VIP2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property VIP2_dto() As Integer
            Get
                Return CType(Me("VIP2_dto"),Integer)
            End Get
            Set
                Me("VIP2_dto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property VIP3() As Decimal
            Get
                Return CType(Me("VIP3"),Decimal)
            End Get
            Set
                Me("VIP3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property VIP3_dto() As Integer
            Get
                Return CType(Me("VIP3_dto"),Integer)
            End Get
            Set
                Me("VIP3_dto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VIP_Dto() As Boolean
            Get
                Return CType(Me("VIP_Dto"),Boolean)
            End Get
            Set
                Me("VIP_Dto") = value
            End Set
        End Property

    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.RestauranteSQL.My.MySettings
            Get
                Return Global.RestauranteSQL.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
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
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbserver.example\SQLEXPRESS;Database=POSDATABASE.MDF;User ID=sa;Password=YOUR_PASSWORD;Tr"& _ 
            "usted_Connection=False"),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)>  _
        Public ReadOnly Property twinPosDatabaseConnectionString() As String
            Get
                Return CType(Me("twinPosDatabaseConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbserver.example\SQLEXPRESS;Database=POSDATABASE.MDF;User ID=sa;Password=YOUR_PASSWORD;Tr"& _ 
            "usted_Connection=False")>  _
        Public Property stringConnection() As String
            Get
                Return CType(Me("stringConnection"),String)
            End Get
            Set
                Me("stringConnection") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumberOfDecimals() As Integer
            Get
                Return CType(Me("NumberOfDecimals"),Integer)
            End Get
            Set
                Me("NumberOfDecimals") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxRate1() As Decimal
            Get
                Return CType(Me("TaxRate1"),Decimal)
            End Get
            Set
                Me("TaxRate1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxRate2() As Decimal
            Get
                Return CType(Me("TaxRate2"),Decimal)
            End Get
            Set
                Me("TaxRate2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxRate3() As Decimal
            Get
                Return CType(Me("TaxRate3"),Decimal)
            End Get
            Set
                Me("TaxRate3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DefaultLanguage() As String
            Get
                Return CType(Me("DefaultLanguage"),String)
            End Get
            Set
                Me("DefaultLanguage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblbusy() As Integer
            Get
                Return CType(Me("tblbusy"),Integer)
            End Get
            Set
                Me("tblbusy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property KitchenPrinter1() As String
            Get
                Return CType(Me("KitchenPrinter1"),String)
            End Get
            Set
                Me("KitchenPrinter1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property KitchenPrinter2() As String
            Get
                Return CType(Me("KitchenPrinter2"),String)
            End Get
            Set
                Me("KitchenPrinter2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BarPrinter() As String
            Get
                Return CType(Me("BarPrinter"),String)
            End Get
            Set
                Me("BarPrinter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ReportPrinter() As String
            Get
                Return CType(Me("ReportPrinter"),String)
            End Get
            Set
                Me("ReportPrinter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ReceiptPrinterType() As String
            Get
                Return CType(Me("ReceiptPrinterType"),String)
            End Get
            Set
                Me("ReceiptPrinterType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property KitchenPrinter1Type() As String
            Get
                Return CType(Me("KitchenPrinter1Type"),String)
            End Get
            Set
                Me("KitchenPrinter1Type") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property KitchenPrinter2Type() As String
            Get
                Return CType(Me("KitchenPrinter2Type"),String)
            End Get
            Set
                Me("KitchenPrinter2Type") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BarPrinterType() As String
            Get
                Return CType(Me("BarPrinterType"),String)
            End Get
            Set
                Me("BarPrinterType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("15")>  _
        Public Property MessageBoxAutoCloseTime() As Integer
            Get
                Return CType(Me("MessageBoxAutoCloseTime"),Integer)
            End Get
            Set
                Me("MessageBoxAutoCloseTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ReceiptFootNote1() As String
            Get
                Return CType(Me("ReceiptFootNote1"),String)
            End Get
            Set
                Me("ReceiptFootNote1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ReceiptFootNote2() As String
            Get
                Return CType(Me("ReceiptFootNote2"),String)
            End Get
            Set
                Me("ReceiptFootNote2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoPrintReceipt() As Boolean
            Get
                Return CType(Me("AutoPrintReceipt"),Boolean)
            End Get
            Set
                Me("AutoPrintReceipt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoPrintKitchen() As Boolean
            Get
                Return CType(Me("AutoPrintKitchen"),Boolean)
            End Get
            Set
                Me("AutoPrintKitchen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ReceiptHeaderNote() As String
            Get
                Return CType(Me("ReceiptHeaderNote"),String)
            End Get
            Set
                Me("ReceiptHeaderNote") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StationNumber() As Integer
            Get
                Return CType(Me("StationNumber"),Integer)
            End Get
            Set
                Me("StationNumber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsRegisterOpen() As Boolean
            Get
                Return CType(Me("IsRegisterOpen"),Boolean)
            End Get
            Set
                Me("IsRegisterOpen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Tax1Alias() As String
            Get
                Return CType(Me("Tax1Alias"),String)
            End Get
            Set
                Me("Tax1Alias") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Tax2Alias() As String
            Get
                Return CType(Me("Tax2Alias"),String)
            End Get
            Set
                Me("Tax2Alias") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StoreName() As String
            Get
                Return CType(Me("StoreName"),String)
            End Get
            Set
                Me("StoreName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StoreAddress() As String
            Get
                Return CType(Me("StoreAddress"),String)
            End Get
            Set
                Me("StoreAddress") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StoreCity() As String
            Get
                Return CType(Me("StoreCity"),String)
            End Get
            Set
                Me("StoreCity") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StorePostalCode() As String
            Get
                Return CType(Me("StorePostalCode"),String)
            End Get
            Set
                Me("StorePostalCode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StorePhoneNumber() As String
            Get
                Return CType(Me("StorePhoneNumber"),String)
            End Get
            Set
                Me("StorePhoneNumber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StoreState() As String
            Get
                Return CType(Me("StoreState"),String)
            End Get
            Set
                Me("StoreState") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DBServer() As String
            Get
                Return CType(Me("DBServer"),String)
            End Get
            Set
                Me("DBServer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PictureLogoPath() As String
            Get
                Return CType(Me("PictureLogoPath"),String)
            End Get
            Set
                Me("PictureLogoPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ReceiptTotalFontSize() As Integer
            Get
                Return CType(Me("ReceiptTotalFontSize"),Integer)
            End Get
            Set
                Me("ReceiptTotalFontSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DefaultBackupFolder() As String
            Get
                Return CType(Me("DefaultBackupFolder"),String)
            End Get
            Set
                Me("DefaultBackupFolder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastBackupDate() As String
            Get
                Return CType(Me("LastBackupDate"),String)
            End Get
            Set
                Me("LastBackupDate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutomaticBackup() As Boolean
            Get
                Return CType(Me("AutomaticBackup"),Boolean)
            End Get
            Set
                Me("AutomaticBackup") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AutomaticBackupTime() As String
            Get
                Return CType(Me("AutomaticBackupTime"),String)
            End Get
            Set
                Me("AutomaticBackupTime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AskPasswordForPayments() As Boolean
            Get
                Return CType(Me("AskPasswordForPayments"),Boolean)
            End Get
            Set
                Me("AskPasswordForPayments") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AskPasswordForMenuEntry() As Boolean
            Get
                Return CType(Me("AskPasswordForMenuEntry"),Boolean)
            End Get
            Set
                Me("AskPasswordForMenuEntry") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CurrentCashierID() As Integer
            Get
                Return CType(Me("CurrentCashierID"),Integer)
            End Get
            Set
                Me("CurrentCashierID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CurrentCashierName() As String
            Get
                Return CType(Me("CurrentCashierName"),String)
            End Get
            Set
                Me("CurrentCashierName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ReceiptPrinter() As String
            Get
                Return CType(Me("ReceiptPrinter"),String)
            End Get
            Set
                Me("ReceiptPrinter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowPopup() As Boolean
            Get
                Return CType(Me("ShowPopup"),Boolean)
            End Get
            Set
                Me("ShowPopup") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintOptionsPriceOnCustReceipt() As Boolean
            Get
                Return CType(Me("PrintOptionsPriceOnCustReceipt"),Boolean)
            End Get
            Set
                Me("PrintOptionsPriceOnCustReceipt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UsePoleDisplay() As Boolean
            Get
                Return CType(Me("UsePoleDisplay"),Boolean)
            End Get
            Set
                Me("UsePoleDisplay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PoleDisplaySettings() As String
            Get
                Return CType(Me("PoleDisplaySettings"),String)
            End Get
            Set
                Me("PoleDisplaySettings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DefaultDisplayMsgLine1() As String
            Get
                Return CType(Me("DefaultDisplayMsgLine1"),String)
            End Get
            Set
                Me("DefaultDisplayMsgLine1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DefaultDisplayMsgLine2() As String
            Get
                Return CType(Me("DefaultDisplayMsgLine2"),String)
            End Get
            Set
                Me("DefaultDisplayMsgLine2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RequiresManagerToDeleteItem() As Boolean
            Get
                Return CType(Me("RequiresManagerToDeleteItem"),Boolean)
            End Get
            Set
                Me("RequiresManagerToDeleteItem") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RequiresManagerToApplyDiscount() As Boolean
            Get
                Return CType(Me("RequiresManagerToApplyDiscount"),Boolean)
            End Get
            Set
                Me("RequiresManagerToApplyDiscount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RequiresManagerPermissionForTaxExempt() As Boolean
            Get
                Return CType(Me("RequiresManagerPermissionForTaxExempt"),Boolean)
            End Get
            Set
                Me("RequiresManagerPermissionForTaxExempt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RequiresManagerPermissionForManualOrder() As Boolean
            Get
                Return CType(Me("RequiresManagerPermissionForManualOrder"),Boolean)
            End Get
            Set
                Me("RequiresManagerPermissionForManualOrder") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RequiresManagerPermissionToChangePrice() As Boolean
            Get
                Return CType(Me("RequiresManagerPermissionToChangePrice"),Boolean)
            End Get
            Set
                Me("RequiresManagerPermissionToChangePrice") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ReceiptNumberOfCopies() As Integer
            Get
                Return CType(Me("ReceiptNumberOfCopies"),Integer)
            End Get
            Set
                Me("ReceiptNumberOfCopies") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Kitchen1NumberOfCopies() As Integer
            Get
                Return CType(Me("Kitchen1NumberOfCopies"),Integer)
            End Get
            Set
                Me("Kitchen1NumberOfCopies") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Kitchen2NumberOfCopies() As Integer
            Get
                Return CType(Me("Kitchen2NumberOfCopies"),Integer)
            End Get
            Set
                Me("Kitchen2NumberOfCopies") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Tax3Alias() As String
            Get
                Return CType(Me("Tax3Alias"),String)
            End Get
            Set
                Me("Tax3Alias") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HideTax3() As Boolean
            Get
                Return CType(Me("HideTax3"),Boolean)
            End Get
            Set
                Me("HideTax3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RetailMode() As Boolean
            Get
                Return CType(Me("RetailMode"),Boolean)
            End Get
            Set
                Me("RetailMode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CashDrawerType() As String
            Get
                Return CType(Me("CashDrawerType"),String)
            End Get
            Set
                Me("CashDrawerType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RoundingValue() As Decimal
            Get
                Return CType(Me("RoundingValue"),Decimal)
            End Get
            Set
                Me("RoundingValue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RoundingMode() As Boolean
            Get
                Return CType(Me("RoundingMode"),Boolean)
            End Get
            Set
                Me("RoundingMode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintGratuityLine() As Boolean
            Get
                Return CType(Me("PrintGratuityLine"),Boolean)
            End Get
            Set
                Me("PrintGratuityLine") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PayOutTotal() As Decimal
            Get
                Return CType(Me("PayOutTotal"),Decimal)
            End Get
            Set
                Me("PayOutTotal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RefundTotal() As Decimal
            Get
                Return CType(Me("RefundTotal"),Decimal)
            End Get
            Set
                Me("RefundTotal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowDineInButton() As Boolean
            Get
                Return CType(Me("ShowDineInButton"),Boolean)
            End Get
            Set
                Me("ShowDineInButton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowManualOrderButton() As Boolean
            Get
                Return CType(Me("ShowManualOrderButton"),Boolean)
            End Get
            Set
                Me("ShowManualOrderButton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowPriceChangeButton() As Boolean
            Get
                Return CType(Me("ShowPriceChangeButton"),Boolean)
            End Get
            Set
                Me("ShowPriceChangeButton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowNoTaxButton() As Boolean
            Get
                Return CType(Me("ShowNoTaxButton"),Boolean)
            End Get
            Set
                Me("ShowNoTaxButton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowOpenCashDrawerButton() As Boolean
            Get
                Return CType(Me("ShowOpenCashDrawerButton"),Boolean)
            End Get
            Set
                Me("ShowOpenCashDrawerButton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DineInTaxExempt() As Boolean
            Get
                Return CType(Me("DineInTaxExempt"),Boolean)
            End Get
            Set
                Me("DineInTaxExempt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ToGoInTaxExempt() As Boolean
            Get
                Return CType(Me("ToGoInTaxExempt"),Boolean)
            End Get
            Set
                Me("ToGoInTaxExempt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DeliveryTaxExempt() As Boolean
            Get
                Return CType(Me("DeliveryTaxExempt"),Boolean)
            End Get
            Set
                Me("DeliveryTaxExempt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PickupTaxExempt() As Boolean
            Get
                Return CType(Me("PickupTaxExempt"),Boolean)
            End Get
            Set
                Me("PickupTaxExempt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PrintLiabilityReport() As Boolean
            Get
                Return CType(Me("PrintLiabilityReport"),Boolean)
            End Get
            Set
                Me("PrintLiabilityReport") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowCustomersButton() As Boolean
            Get
                Return CType(Me("ShowCustomersButton"),Boolean)
            End Get
            Set
                Me("ShowCustomersButton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowTimeCardButton() As Boolean
            Get
                Return CType(Me("ShowTimeCardButton"),Boolean)
            End Get
            Set
                Me("ShowTimeCardButton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowGiftCardButton() As Boolean
            Get
                Return CType(Me("ShowGiftCardButton"),Boolean)
            End Get
            Set
                Me("ShowGiftCardButton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnableMerchantWareServices() As Boolean
            Get
                Return CType(Me("EnableMerchantWareServices"),Boolean)
            End Get
            Set
                Me("EnableMerchantWareServices") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MerchatWareName() As String
            Get
                Return CType(Me("MerchatWareName"),String)
            End Get
            Set
                Me("MerchatWareName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MerchantWareSiteID() As String
            Get
                Return CType(Me("MerchantWareSiteID"),String)
            End Get
            Set
                Me("MerchantWareSiteID") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MerchantWareKey() As String
            Get
                Return CType(Me("MerchantWareKey"),String)
            End Get
            Set
                Me("MerchantWareKey") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintCreditCardAgreement() As Boolean
            Get
                Return CType(Me("PrintCreditCardAgreement"),Boolean)
            End Get
            Set
                Me("PrintCreditCardAgreement") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.google.com/")>  _
        Public ReadOnly Property TestUrl() As String
            Get
                Return CType(Me("TestUrl"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintCreditCardAgreementAll() As Boolean
            Get
                Return CType(Me("PrintCreditCardAgreementAll"),Boolean)
            End Get
            Set
                Me("PrintCreditCardAgreementAll") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://transport.merchantware.net/v4/transportweb.aspx")>  _
        Public ReadOnly Property TransportWebUrl() As String
            Get
                Return CType(Me("TransportWebUrl"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://transport.merchantware.net/v4/Processed.aspx?")>  _
        Public ReadOnly Property TransportWebUrl2() As String
            Get
                Return CType(Me("TransportWebUrl2"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property DefaultTransType() As String
            Get
                Return CType(Me("DefaultTransType"),String)
            End Get
            Set
                Me("DefaultTransType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property RemindProcessGratuities() As Boolean
            Get
                Return CType(Me("RemindProcessGratuities"),Boolean)
            End Get
            Set
                Me("RemindProcessGratuities") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IsClientServerMode() As Boolean
            Get
                Return CType(Me("IsClientServerMode"),Boolean)
            End Get
            Set
                Me("IsClientServerMode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HideOrderNumberOnReceipt() As Boolean
            Get
                Return CType(Me("HideOrderNumberOnReceipt"),Boolean)
            End Get
            Set
                Me("HideOrderNumberOnReceipt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HideTicketNumberOnReceipt() As Boolean
            Get
                Return CType(Me("HideTicketNumberOnReceipt"),Boolean)
            End Get
            Set
                Me("HideTicketNumberOnReceipt") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property AskForCreditCardRefNumber() As Boolean
            Get
                Return CType(Me("AskForCreditCardRefNumber"),Boolean)
            End Get
            Set
                Me("AskForCreditCardRefNumber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property PrintTimeCardSlip() As Boolean
            Get
                Return CType(Me("PrintTimeCardSlip"),Boolean)
            End Get
            Set
                Me("PrintTimeCardSlip") = value
            End Set
        End Property
        
        Public WriteOnly Property RunTimeConnectionString() As String
            Set
                My.Settings("twinPosDatabaseConnectionString") = value
            End Set
        End Property
        
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
        End Sub
        
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            Me("twinPosDatabaseConnectionString") = My.Settings.stringConnection
        End Sub
    End Class
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.POS.My.MySettings
            Get
                Return Global.POS.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

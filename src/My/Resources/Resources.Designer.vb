Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("EVNODOR.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _Error() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_Error", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Attention() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Attention", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Check() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Check", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please completely close MS Excel and all windows opened by this application before you change the font size..
        '''</summary>
        Friend ReadOnly Property checkFontSize_1() As String
            Get
                Return ResourceManager.GetString("checkFontSize_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Warning: Changing the font size will remove all current changes in EVNODOR Editor..
        '''</summary>
        Friend ReadOnly Property checkFontSize_2() As String
            Get
                Return ResourceManager.GetString("checkFontSize_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Do you really want to continue?.
        '''</summary>
        Friend ReadOnly Property checkFontSize_3() As String
            Get
                Return ResourceManager.GetString("checkFontSize_3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {0}{1}If you change the font size now, the font size of all worksheets in the EVNODOR Editor will be changed, not only the current worksheet..
        '''</summary>
        Friend ReadOnly Property checkFontSize_4() As String
            Get
                Return ResourceManager.GetString("checkFontSize_4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Font size still has to be adjusted in all sheets.{0}{0}No attempt was made to change the font size..
        '''</summary>
        Friend ReadOnly Property checkFontSize_5() As String
            Get
                Return ResourceManager.GetString("checkFontSize_5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Font size was not adjusted in all sheets.{0}{0}Caution macros are no longer displayed correctly..
        '''</summary>
        Friend ReadOnly Property checkFontSize_6() As String
            Get
                Return ResourceManager.GetString("checkFontSize_6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to EVNODOR Editor - Change font size.
        '''</summary>
        Friend ReadOnly Property checkFontSize_Caption() As String
            Get
                Return ResourceManager.GetString("checkFontSize_Caption", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {0} - {1} request authorisation code.
        '''</summary>
        Friend ReadOnly Property Email_RequestAuthorisationCodeFor() As String
            Get
                Return ResourceManager.GetString("Email_RequestAuthorisationCode"& _ 
                        "For", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to REQUEST.
        '''</summary>
        Friend ReadOnly Property Email_RequestCode() As String
            Get
                Return ResourceManager.GetString("Email_RequestCode", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to EVNODOR Register.
        '''</summary>
        Friend ReadOnly Property frmContactEmailSubjectSales() As String
            Get
                Return ResourceManager.GetString("frmContactEmailSubjectSales", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to EVNODOR-Error.
        '''</summary>
        Friend ReadOnly Property frmContactEmailSubjectTechnic() As String
            Get
                Return ResourceManager.GetString("frmContactEmailSubjectTechnic", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmContactWeblink() As String
            Get
                Return ResourceManager.GetString("frmContactWeblink", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmMain_MainTitel() As String
            Get
                Return ResourceManager.GetString("frmMain_MainTitel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to This authorization-key is expired..
        '''</summary>
        Friend ReadOnly Property frmSplash_IsExpired() As String
            Get
                Return ResourceManager.GetString("frmSplash_IsExpired", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to This authorisation code is already expired.{0}Please request an authorisation-code..
        '''</summary>
        Friend ReadOnly Property frmSplashRegistration_Msg_thisAuthorisationCodeIsExpired() As String
            Get
                Return ResourceManager.GetString("frmSplashRegistration_Msg_thisAuthorisationCodeIsExpired", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon.
        '''</summary>
        Friend ReadOnly Property Dalnono() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("Dalnono", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dalnono_32x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dalnono_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dalnono_Logo_New_Contact() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dalnono_Logo_New_Contact", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property evnodor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("evnodor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EVNODOR_About() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EVNODOR_About", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EVNODOR_About_PL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EVNODOR_About_PL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Information() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Information", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Information32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Information32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Input field is empty..
        '''</summary>
        Friend ReadOnly Property Msg_ActivationInputFieldEmpty() As String
            Get
                Return ResourceManager.GetString("Msg_ActivationInputFieldEmpty", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to MS Excel Framework is required before MS Excel can be started!{0}{0}You can download and install &quot;MicroSoft .NET Framework Version 3.x Redistributable&quot; free for MicroSoft Office from our download area..
        '''</summary>
        Friend ReadOnly Property Msg_Framework_3_required_0() As String
            Get
                Return ResourceManager.GetString("Msg_Framework_3_required_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to MS Excel Framework is required before MS Excel can be started{0}{0}You have to install &quot;MicroSoft .NET Framework Version 3.x Redistributable&quot; for MicroSoft Office first.{0}{0}MicroSoft Office provides an online product activation and a customer service where you can request the CD via the web or by phone..
        '''</summary>
        Friend ReadOnly Property Msg_Framework_3_required_1() As String
            Get
                Return ResourceManager.GetString("Msg_Framework_3_required_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to MS Office Framework is required before MS Excel can be started{0}{0}You can install &quot;MicroSoft .NET Framework Version 3.x Redistributable&quot; from the MicroSoft Office CD that you have installed before..
        '''</summary>
        Friend ReadOnly Property Msg_Framework_3_required_2() As String
            Get
                Return ResourceManager.GetString("Msg_Framework_3_required_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to If you are still having problems with MS Office, we recommend that you contact Microsoft Support Center for bulk software licensing issues..
        '''</summary>
        Friend ReadOnly Property Msg_Framework_3_required_3() As String
            Get
                Return ResourceManager.GetString("Msg_Framework_3_required_3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to www.microsoft.com/globaldev/contact.mspx.
        '''</summary>
        Friend ReadOnly Property Msg_Framework_3_required_4() As String
            Get
                Return ResourceManager.GetString("Msg_Framework_3_required_4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to You can install the &quot;MicroSoft .NET Framework Version 3.x Redistributable&quot; redistributable package from a previously installed MicroSoft Office CD. Do this the next time you uninstall or reinstall &quot;MicroSoft Office&quot;..
        '''</summary>
        Friend ReadOnly Property Msg_Framework_3_required_5() As String
            Get
                Return ResourceManager.GetString("Msg_Framework_3_required_5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to .NET Framework Redistributable must be installed to continue.
        '''</summary>
        Friend ReadOnly Property Msg_Framework_3_required_6() As String
            Get
                Return ResourceManager.GetString("Msg_Framework_3_required_6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to .NET Framework Redistributable must be installed to continue.
        '''</summary>
        Friend ReadOnly Property Msg_Framework_3_required_Caption() As String
            Get
                Return ResourceManager.GetString("Msg_Framework_3_required_Caption", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Unable to open new email with your register information..
        '''</summary>
        Friend ReadOnly Property Msg_NoEmailClient_0() As String
            Get
                Return ResourceManager.GetString("Msg_NoEmailClient_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please make sure you have an email client such as Outlook Express or The Bat! installed and that it is configured correctly. Without an email client, you stun Register via webpage and request a code. {0}You can reach it here..
        '''</summary>
        Friend ReadOnly Property Msg_NoEmailClient_1() As String
            Get
                Return ResourceManager.GetString("Msg_NoEmailClient_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Msg_NoEmailClient_2() As String
            Get
                Return ResourceManager.GetString("Msg_NoEmailClient_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Msg_NoEmailClient_3() As String
            Get
                Return ResourceManager.GetString("Msg_NoEmailClient_3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Problems while changing the culture..
        '''</summary>
        Friend ReadOnly Property Msg_SplashScreen_Problem_ChangingCulture() As String
            Get
                Return ResourceManager.GetString("Msg_SplashScreen_Problem_ChangingCulture", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The current system language does not support.{0}When you start the application again in English, the language options can be changed via &quot;Options&quot;..
        '''</summary>
        Friend ReadOnly Property Msg_SplashScreen_Problem_Culture() As String
            Get
                Return ResourceManager.GetString("Msg_SplashScreen_Problem_Culture", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Problems wirh languages combobox..
        '''</summary>
        Friend ReadOnly Property Msg_SplashScreen_Problem_LanguageCombo() As String
            Get
                Return ResourceManager.GetString("Msg_SplashScreen_Problem_LanguageCombo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to MS Excel Workbook is already closed..
        '''</summary>
        Friend ReadOnly Property Msg_TheExcelWorkbookWasClosed() As String
            Get
                Return ResourceManager.GetString("Msg_TheExcelWorkbookWasClosed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The authorisation key entered has expired..
        '''</summary>
        Friend ReadOnly Property Msg_thisAuthorisationCodeIsExpired() As String
            Get
                Return ResourceManager.GetString("Msg_thisAuthorisationCodeIsExpired", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The application cannot be started because the necessary registry key could not be made..
        '''</summary>
        Friend ReadOnly Property msgApplicationCannotBeStarted() As String
            Get
                Return ResourceManager.GetString("msgApplicationCannotBeStarted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Software Registration.
        '''</summary>
        Friend ReadOnly Property msgCaptionSoftwareRegistration() As String
            Get
                Return ResourceManager.GetString("msgCaptionSoftwareRegistration", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Could not start the email client!.
        '''</summary>
        Friend ReadOnly Property msgCouldNotStartEMailClient() As String
            Get
                Return ResourceManager.GetString("msgCouldNotStartEMailClient", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {0}{0}You have to renew your demo password by {1}{0}.
        '''</summary>
        Friend ReadOnly Property msgDisplayExpiresWarning() As String
            Get
                Return ResourceManager.GetString("msgDisplayExpiresWarning", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Error during the verification of the authorisation code..
        '''</summary>
        Friend ReadOnly Property msgErrorDuringVerify() As String
            Get
                Return ResourceManager.GetString("msgErrorDuringVerify", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to An error has occured {0}.
        '''</summary>
        Friend ReadOnly Property msgErrorHasOccurred() As String
            Get
                Return ResourceManager.GetString("msgErrorHasOccurred", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Excel Workbook seems to be damaged!.
        '''</summary>
        Friend ReadOnly Property msgExcelWorkbookDamaged() As String
            Get
                Return ResourceManager.GetString("msgExcelWorkbookDamaged", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Not all of the required information was given..
        '''</summary>
        Friend ReadOnly Property msgMissingRequiredInformation() As String
            Get
                Return ResourceManager.GetString("msgMissingRequiredInformation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Please note that the installation of this application may have been corrupted. Reinstalling this application will repair the error..
        '''</summary>
        Friend ReadOnly Property msgPleaseReinstallThisApplication() As String
            Get
                Return ResourceManager.GetString("msgPleaseReinstallThisApplication", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property msgSplashRegKeyNotValid() As String
            Get
                Return ResourceManager.GetString("msgSplashRegKeyNotValid", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property msgStartUP_APreviousInstanceOfThisApplicationIsAlreadyOpen() As String
            Get
                Return ResourceManager.GetString("msgStartUP_APreviousInstanceOfThisApplicationIsAlreadyOpen", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property msgStartUP_EVNODORApplicationPreInstanceDetected() As String
            Get
                Return ResourceManager.GetString("msgStartUP_EVNODORApplicationPreInstanceDetected", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The required application &quot;Microsoft Excel&quot; is not found..
        '''</summary>
        Friend ReadOnly Property msgTheRequiredApplicationMicrosoftExcelIsNotFound() As String
            Get
                Return ResourceManager.GetString("msgTheRequiredApplicationMicrosoftExcelIsNotFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Unable to open the link that was clicked..
        '''</summary>
        Friend ReadOnly Property msgUnableToOpenLinkThatWasClicked() As String
            Get
                Return ResourceManager.GetString("msgUnableToOpenLinkThatWasClicked", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Note_BETA_DE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Note_BETA_DE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Register_White() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Register_White", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SplashHeaderText() As String
            Get
                Return ResourceManager.GetString("SplashHeaderText", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Start EVNODOR.
        '''</summary>
        Friend ReadOnly Property SplashStartButtonText() As String
            Get
                Return ResourceManager.GetString("SplashStartButtonText", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {0}{0}The Application will now be closed..
        '''</summary>
        Friend ReadOnly Property StatusMsg_ApplicationWillShutDown() As String
            Get
                Return ResourceManager.GetString("StatusMsg_ApplicationWillShutDown", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Microsoft Excel ist already open..
        '''</summary>
        Friend ReadOnly Property StatusMsg_ExcelIsRunning() As String
            Get
                Return ResourceManager.GetString("StatusMsg_ExcelIsRunning", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Click &quot;Start&quot; button to start the application..
        '''</summary>
        Friend ReadOnly Property StatusMsg_PleaseClickTheStartButton() As String
            Get
                Return ResourceManager.GetString("StatusMsg_PleaseClickTheStartButton", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to No required application &quot;Microsoft Excel&quot; was found..
        '''</summary>
        Friend ReadOnly Property StatusMsg_ProblemExcelNotFound() As String
            Get
                Return ResourceManager.GetString("StatusMsg_ProblemExcelNotFound", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Unable to open the link that was clicked. 
        '''.
        '''</summary>
        Friend ReadOnly Property UnableToOpenWeblink() As String
            Get
                Return ResourceManager.GetString("UnableToOpenWeblink", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Update_48x48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Update_48x48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Unable to open the link that was clicked.
        ''' .
        '''</summary>
        Friend ReadOnly Property WebLink_UnableToOpenLinkThatWasClicked() As String
            Get
                Return ResourceManager.GetString("WebLink_UnableToOpenLinkThatWasClicked", resourceCulture)
            End Get
        End Property
    End Module
End Namespace

Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class Msg_Software_Registration
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("EVNODOR.Msg_Software_Registration", GetType(Msg_Software_Registration).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Software-Registration.
        '''</summary>
        Friend Shared ReadOnly Property frmRegistration_Caption() As String
            Get
                Return ResourceManager.GetString("frmRegistration_Caption", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Authorisation-code could not be requested. {0}{0}E-Mail-client is not adjusted correctly if no window of an e-mail is opened in default mail program. {0}{0}Outlook Express, The Bat or alike is recommended. Make sure the mail program is remotely correctly adjusted. {0}{0}You put all the necessary information in the e-mail.. 
        '''  {0}.
        '''</summary>
        Friend Shared ReadOnly Property Msg_MessageUserPermissionFailed_0() As String
            Get
                Return ResourceManager.GetString("Msg_MessageUserPermissionFailed_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to {0}{1}Otherwise, contact the EVNODOR hotline. {1}{1}Contact details at EVNODOR Settings - Options - Contact. {0}.
        '''</summary>
        Friend Shared ReadOnly Property Msg_MessageUserPermissionFailed_1() As String
            Get
                Return ResourceManager.GetString("Msg_MessageUserPermissionFailed_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to For the use of EVNODOR with user rights of the current user for whom the Web key is requested, all information needs to be inserted in the mail. These are:{0}{1}Registry key of the subsystem.{0} Key for registration.{0}{1}Command Prompt: &quot;evnodor.exe REG_HWM&quot;.
        '''</summary>
        Friend Shared ReadOnly Property Msg_MessageUserPermissionFailed_2() As String
            Get
                Return ResourceManager.GetString("Msg_MessageUserPermissionFailed_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to or for use of EVNODOR with elevated admin rights all information needs to be inserted. These are:{0}{1}Registry key of the subsystem.{0}{1} Key for registration.{0}{1} Command Prompt: &quot;evnodor.exe REG_HKLM&quot;.
        '''</summary>
        Friend Shared ReadOnly Property Msg_MessageUserPermissionFailed_3() As String
            Get
                Return ResourceManager.GetString("Msg_MessageUserPermissionFailed_3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Msg_MessageUserPermissionFailed_4() As String
            Get
                Return ResourceManager.GetString("Msg_MessageUserPermissionFailed_4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to This expired verification code is the last remining period to use the EVNODOR plus tools free of charge. The expire period will be extended for third days now..
        '''</summary>
        Friend Shared ReadOnly Property Msg_PlusTools_FutherPeriodOf3Days_0() As String
            Get
                Return ResourceManager.GetString("Msg_PlusTools_FutherPeriodOf3Days_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to code will expire as described in Settings / Options / Registration, unless you have EVNODOR full version after this period..
        '''</summary>
        Friend Shared ReadOnly Property Msg_PlusTools_FutherPeriodOf3Days_1() As String
            Get
                Return ResourceManager.GetString("Msg_PlusTools_FutherPeriodOf3Days_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to This expired verification code has already been used. This Plus tools free we hope that you have chosen the right to give. 
        '''.
        '''</summary>
        Friend Shared ReadOnly Property Msg_PlusTools_FutherPeriodOf3Days_2() As String
            Get
                Return ResourceManager.GetString("Msg_PlusTools_FutherPeriodOf3Days_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to This expired verification code has already been used. This Plus tools free we hope that you have chosen the right to give. 
        '''.
        '''</summary>
        Friend Shared ReadOnly Property Msg_PlusTools_TheAuthorisationCodeHasBeenReset_0() As String
            Get
                Return ResourceManager.GetString("Msg_PlusTools_TheAuthorisationCodeHasBeenReset_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to code will expire as described in Settings / Options / Registration, unless you have EVNODOR full version after this period..
        '''</summary>
        Friend Shared ReadOnly Property Msg_PlusTools_TheAuthorisationCodeHasBeenReset_1() As String
            Get
                Return ResourceManager.GetString("Msg_PlusTools_TheAuthorisationCodeHasBeenReset_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to You can use EVNODOR Plus tools for free on this PC for third days without restrictions. Authorisation code will expire as described in Settings / Options / Registration, unless you have EVNODOR full version after this period.
        '''</summary>
        Friend Shared ReadOnly Property Msg_PlusTools_TheAuthorisationCodeHasBeenReset_2() As String
            Get
                Return ResourceManager.GetString("Msg_PlusTools_TheAuthorisationCodeHasBeenReset_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The key you entered is not valid.
        '''</summary>
        Friend Shared ReadOnly Property Msg_Reg_EnteredMasterKeyNotValid() As String
            Get
                Return ResourceManager.GetString("Msg_Reg_EnteredMasterKeyNotValid", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to You use the non-registered demo version of EVNODOR. Use of the demo version is limited by the loss of the project, restrictions in reinforcement steel, the modification of sensitive data, the attainment and calculation of the Render-Surface Area: but you can not create CAD drawings or export sneaky dimensions..
        '''</summary>
        Friend Shared ReadOnly Property Msg_Reg_IsDemoVersion_0() As String
            Get
                Return ResourceManager.GetString("Msg_Reg_IsDemoVersion_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to You have EVNODOR with the concession for used windows user account {0}.
        '''.
        '''</summary>
        Friend Shared ReadOnly Property Msg_Reg_IsDemoVersion_1() As String
            Get
                Return ResourceManager.GetString("Msg_Reg_IsDemoVersion_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The EVNODOR is not anymore free license. All its functions cannot be used where you have to purchase an authorization code..
        '''</summary>
        Friend Shared ReadOnly Property Msg_Reg_IsExpired_0() As String
            Get
                Return ResourceManager.GetString("Msg_Reg_IsExpired_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to With the purchase of the license 
        '''   for full version of EVNODOR -  Includes 12-month service contract, telephone hotline, no restrictions in the use of EVNODOR and is perfectly safe project.
        '''</summary>
        Friend Shared ReadOnly Property Msg_Reg_IsExpired_1() As String
            Get
                Return ResourceManager.GetString("Msg_Reg_IsExpired_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to You use the registered version of EVNODOR. Version in the US and GB, with Office 2007 / 2008, available in English and German only, you can use and restrictions without further demo _{2}to recover_{3}{1}.
        '''</summary>
        Friend Shared ReadOnly Property Msg_Reg_IsFullVersion_0() As String
            Get
                Return ResourceManager.GetString("Msg_Reg_IsFullVersion_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to To recover the calculation weights and masses by cutting lines also has a smaller volume.{0}..
        '''</summary>
        Friend Shared ReadOnly Property Msg_Reg_IsFullVersion_1() As String
            Get
                Return ResourceManager.GetString("Msg_Reg_IsFullVersion_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Registration key is not checkdigit siged..
        '''</summary>
        Friend Shared ReadOnly Property Msg_SoftReg_Check_CheckDigit_0() As String
            Get
                Return ResourceManager.GetString("Msg_SoftReg_Check_CheckDigit_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to It uses a non-valid authorization key. This key may not exist, or was created for the used version of EVNODOR..
        '''</summary>
        Friend Shared ReadOnly Property Msg_SoftReg_Check_CheckDigit_1() As String
            Get
                Return ResourceManager.GetString("Msg_SoftReg_Check_CheckDigit_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The full version must be registered. Registration test function was changed to update all the registrations with the apps as they are from this date on..
        '''</summary>
        Friend Shared ReadOnly Property Msg_SoftReg_Check_Expired_0() As String
            Get
                Return ResourceManager.GetString("Msg_SoftReg_Check_Expired_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The Full version must be prepared before a new key through the wizard, this is done twice by registering in the menu Tools to register..
        '''</summary>
        Friend Shared ReadOnly Property Msg_SoftReg_Check_Expired_1() As String
            Get
                Return ResourceManager.GetString("Msg_SoftReg_Check_Expired_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The Full version must be prepared before a new key through the wizard, this is done twice by registering in the menu Tools to register..
        '''</summary>
        Friend Shared ReadOnly Property Msg_SoftReg_Check_Expired_2() As String
            Get
                Return ResourceManager.GetString("Msg_SoftReg_Check_Expired_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Registration key does not match the machine..
        '''</summary>
        Friend Shared ReadOnly Property Msg_SoftReg_Check_Failed() As String
            Get
                Return ResourceManager.GetString("Msg_SoftReg_Check_Failed", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Msg_TheRequestedSiteCouldNotBeOpened() As String
            Get
                Return ResourceManager.GetString("Msg_TheRequestedSiteCouldNotBeOpened", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

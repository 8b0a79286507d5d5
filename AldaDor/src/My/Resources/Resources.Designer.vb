Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("AldaDor.Resources", GetType(Resources).Assembly)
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
        Friend ReadOnly Property EN_Associate_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Associate_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Associate_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Associate_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Audit_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Audit_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Audit_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Audit_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_ChangeRTI_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_ChangeRTI_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_ChangeRTI_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_ChangeRTI_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_ChangeSKU_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_ChangeSKU_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_ChangeSKU_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_ChangeSKU_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_CheckStatus_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_CheckStatus_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_CheckStatus_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_CheckStatus_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_ClearRTIFlag_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_ClearRTIFlag_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_ClearRTIFlag_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_ClearRTIFlag_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Commission_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Commission_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Commission_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Commission_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Compliance_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Compliance_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Compliance_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Compliance_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_FlagRTI_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_FlagRTI_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_FlagRTI_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_FlagRTI_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_GoBack() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_GoBack", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_MoreFunctions() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_MoreFunctions", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Receive_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Receive_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Receive_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Receive_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Service_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Service_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Service_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Service_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Ship_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Ship_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Ship_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Ship_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Tickets_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Tickets_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EN_Tickets_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EN_Tickets_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Associate_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Associate_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Associate_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Associate_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Audit_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Audit_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Audit_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Audit_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_ChangeRTI_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_ChangeRTI_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_ChangeRTI_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_ChangeRTI_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_ChangeSKU_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_ChangeSKU_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_ChangeSKU_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_ChangeSKU_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_CheckStatus_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_CheckStatus_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_CheckStatus_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_CheckStatus_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_ClearRTIFlag_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_ClearRTIFlag_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_ClearRTIFlag_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_ClearRTIFlag_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Commission_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Commission_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Commission_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Commission_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Compliance_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Compliance_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Compliance_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Compliance_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_FlagRTI_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_FlagRTI_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_FlagRTI_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_FlagRTI_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_GoBack() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_GoBack", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_MoreFunctions() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_MoreFunctions", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Receive_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Receive_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Receive_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Receive_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Service_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Service_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Service_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Service_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Ship_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Ship_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Ship_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Ship_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Tickets_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Tickets_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FR_Tickets_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FR_Tickets_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Associate_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Associate_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Associate_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Associate_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Audit_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Audit_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Audit_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Audit_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_ChangeRTI_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_ChangeRTI_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_ChangeRTI_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_ChangeRTI_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_ChangeSKU_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_ChangeSKU_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_ChangeSKU_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_ChangeSKU_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_CheckStatus_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_CheckStatus_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_CheckStatus_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_CheckStatus_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_ClearRTIFlag_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_ClearRTIFlag_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_ClearRTIFlag_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_ClearRTIFlag_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Commission_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Commission_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Commission_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Commission_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Compliance_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Compliance_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Compliance_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Compliance_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_FlagRTI_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_FlagRTI_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_FlagRTI_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_FlagRTI_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_GoBack() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_GoBack", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_MoreFunctions() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_MoreFunctions", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Receive_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Receive_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Receive_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Receive_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Service_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Service_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Service_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Service_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Ship_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Ship_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Ship_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Ship_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Tickets_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Tickets_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GE_Tickets_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GE_Tickets_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property [NonSerialized]() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NonSerialized", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Associate_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Associate_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Associate_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Associate_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Audit_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Audit_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Audit_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Audit_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_ChangeRTI_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_ChangeRTI_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_ChangeRTI_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_ChangeRTI_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_ChangeSKU_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_ChangeSKU_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_ChangeSKU_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_ChangeSKU_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_CheckStatus_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_CheckStatus_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_CheckStatus_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_CheckStatus_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_ClearRTIFlag_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_ClearRTIFlag_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_ClearRTIFlag_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_ClearRTIFlag_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Commission_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Commission_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Commission_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Commission_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Compliance_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Compliance_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Compliance_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Compliance_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_FlagRTI_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_FlagRTI_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_FlagRTI_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_FlagRTI_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_GoBack() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_GoBack", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_MoreFunctions() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_MoreFunctions", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Receive_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Receive_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Receive_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Receive_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Service_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Service_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Service_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Service_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Ship_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Ship_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Ship_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Ship_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Tickets_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Tickets_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PO_Tickets_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PO_Tickets_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Serialized() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Serialized", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Associate_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Associate_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Associate_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Associate_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Audit_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Audit_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Audit_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Audit_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_ChangeRTI_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_ChangeRTI_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_ChangeRTI_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_ChangeRTI_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_ChangeSKU_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_ChangeSKU_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_ChangeSKU_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_ChangeSKU_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_CheckStatus_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_CheckStatus_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_CheckStatus_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_CheckStatus_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_ClearRTIFlag_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_ClearRTIFlag_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_ClearRTIFlag_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_ClearRTIFlag_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Commission_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Commission_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Commission_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Commission_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Compliance_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Compliance_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Compliance_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Compliance_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_FlagRTI_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_FlagRTI_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_FlagRTI_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_FlagRTI_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_GoBack() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_GoBack", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_MoreFunctions() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_MoreFunctions", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Receive_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Receive_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Receive_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Receive_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Service_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Service_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Service_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Service_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Ship_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Ship_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Ship_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Ship_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Tickets_DISABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Tickets_DISABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SP_Tickets_ENABLED() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SP_Tickets_ENABLED", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Symbol_Check() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Symbol_Check", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Symbol_Error() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Symbol_Error", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

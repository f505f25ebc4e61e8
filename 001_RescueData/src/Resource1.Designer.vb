Option Strict On
Option Explicit On



'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Friend Class Resource1
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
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
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("RescueData.Resource1", GetType(Resource1).Assembly)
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
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property _262e3a9f491af6c30ed91e4263bd19b8() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("_262e3a9f491af6c30ed91e4263bd19b8", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property _8puiO() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("_8puiO", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property _stop() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("stop", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property about() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("about", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property aboutus_black_25x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("aboutus_black_25x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property aboutus_black_round_25x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("aboutus_black_round_25x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property aboutus_black_round25x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("aboutus_black_round25x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Activate_now40x142() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Activate_now40x142", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property activate_yellow() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("activate_yellow", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Activates() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Activates", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Activates_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Activates_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Active() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Active", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property arrow() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("arrow", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property back() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("back", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Back_arrow_blue20x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Back_arrow_blue20x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property back_arrow_curved() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("back_arrow_curved", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property back_arrow_curved_white() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("back_arrow_curved_white", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Back_Arrow_white20x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Back_Arrow_white20x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property back_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("back_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Backonhoverwithnameround_shadow() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Backonhoverwithnameround_shadow", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Backonhoverwithnameround_shadow2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Backonhoverwithnameround_shadow2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property backwhiteround() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("backwhiteround", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Blank_create_blue() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Blank_create_blue", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property blue_Activate115x30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("blue_Activate115x30", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property blue_background_200x99() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("blue_background_200x99", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property blue_background_223x111() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("blue_background_223x111", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property blue_background_with_scan_223x111() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("blue_background_with_scan_223x111", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property blue_background_with_white_border_223x111() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("blue_background_with_white_border_223x111", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property blue_backgroundwithspace() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("blue_backgroundwithspace", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property blue_key40() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("blue_key40", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property blueprogressbar() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("blueprogressbar", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property burger17x17() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("burger17x17", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property burger2_27x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("burger2_27x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property burger20x20() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("burger20x20", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property burger25x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("burger25x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property burger29x29() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("burger29x29", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property BuyNow120x40() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("BuyNow120x40", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property cancel() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cancel", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property cancel_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cancel_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Cancel20x24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Cancel20x24", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property cart() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cart", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property cart_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cart_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property CDrive_icon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("CDrive_icon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Cdrive_icon_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Cdrive_icon_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property CDrive2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("CDrive2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Check15x27() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Check15x27", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property close() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("close", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property close_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("close_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property close_Orange() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("close_Orange", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property cross() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cross", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property data_recovery() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("data_recovery", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property DDrive_icon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("DDrive_icon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Ddrive_icon_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Ddrive_icon_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property desktop() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("desktop", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Desktop_icon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Desktop_icon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property destop_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("destop_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property destop_icon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("destop_icon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property destop_icon_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("destop_icon_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Docu() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Docu", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property download() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("download", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property download_icon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("download_icon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property download_icon_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("download_icon_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Drivescan_step_1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Drivescan_step_1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property excel_logo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("excel_logo", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property exel() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("exel", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property eye() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eye", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property eye_closed() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eye_closed", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property eye_closed_high() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("eye_closed_high", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property facebook() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("facebook", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property facebook2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("facebook2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property FAQ() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("FAQ", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property fivecolorload() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("fivecolorload", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Folder_icon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Folder_icon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Footer() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Footer", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property footer_223x111() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("footer_223x111", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property full_Helpp_black() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("full_Helpp_black", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Gear() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Gear", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Gearicon43x38() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Gearicon43x38", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Getitnow87x20() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Getitnow87x20", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property GetKey80x19() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("GetKey80x19", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property gotophuket_loading_icon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("gotophuket_loading_icon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Gray_cart() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Gray_cart", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Grey_refresh() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Grey_refresh", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Grey_support30x102() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Grey_support30x102", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Greycross15x15() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Greycross15x15", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Help_Blue_25x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Help_Blue_25x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Helpp_black_25x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Helpp_black_25x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Helpp_black25x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Helpp_black25x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property home() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property home_black_25x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home_black_25x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property home_blue_25x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home_blue_25x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property home_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property home_icon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home_icon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property home_icon_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home_icon_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property home_page() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home_page", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property home_page_white() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("home_page_white", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Home27x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Home27x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Home32x30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Home32x30", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Horizontal_blue_lines() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Horizontal_blue_lines", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property horizontal_Greyline() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("horizontal_Greyline", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Horizontal_OrangeLine() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Horizontal_OrangeLine", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property HorizontalLine() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("HorizontalLine", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property horrizontals_Line() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("horrizontals_Line", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property icon_down() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("icon_down", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property icon_right() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("icon_right", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property instagram() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("instagram", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Instant_Delivery30x33() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Instant_Delivery30x33", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property key_blue_25x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("key_blue_25x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property key_Orange() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("key_Orange", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property language() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("language", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property line() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("line", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property line_1012() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("line_1012", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Linktel() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Linktel", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Linktel_White() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Linktel_White", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property list() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("list", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property list_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("list_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property load1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("load1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property load2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("load2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property loader() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("loader", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property loader2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("loader2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property loading() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("loading", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property logo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("logo", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property lowradious_menulist270x173() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("lowradious_menulist270x173", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Maximize() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Maximize", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property maximize_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("maximize_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property menu() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("menu", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property menu_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("menu_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property microsoft_word_microsoft_office_2016_microsoft_excel_microsoft() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("microsoft_word_microsoft_office_2016_microsoft_excel_microsoft", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property mini() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("mini", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property mini_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("mini_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Minimize_Orange() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Minimize_Orange", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Minus() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Minus", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property no_image() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("no_image", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property nopreview() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("nopreview", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property o_Activate72x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("o_Activate72x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property o_hoverActivate72x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("o_hoverActivate72x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ok() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ok", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property ok_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ok_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property orange_act281x33() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("orange_act281x33", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property orange_blank281x44() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("orange_blank281x44", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property orange_blank281x44small() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("orange_blank281x44small", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Orange_cart() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Orange_cart", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Orange_Fill_activate30x124() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Orange_Fill_activate30x124", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property orange_Folder61x75() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("orange_Folder61x75", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property orange_Folder72x92() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("orange_Folder72x92", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Orange_Light_Activate30x124() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Orange_Light_Activate30x124", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Orange_Start99x40() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Orange_Start99x40", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Orange_support30x102() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Orange_support30x102", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property pause() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pause", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property pause_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pause_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property pc() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pc", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property pc2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pc2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property pdficon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pdficon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property pdico() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pdico", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property play() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("play", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property pptf() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("pptf", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property preview__1_() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("preview__1_", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property preview_trans() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("preview_trans", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property preview_White() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("preview_White", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property purchase() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("purchase", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property radar() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("radar", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Recover() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Recover", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property recover_bt() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("recover_bt", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property recover_bt_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("recover_bt_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Recover_File99x30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Recover_File99x30", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Recover_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Recover_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Recoverfile91x30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Recoverfile91x30", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Recoverfile94x30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Recoverfile94x30", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property recycle_bin() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("recycle_bin", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Recycle_bin_icon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Recycle_bin_icon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property recycle_icon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("recycle_icon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property recycle_icon_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("recycle_icon_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property RedCross() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("RedCross", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property refresh() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("refresh", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Refresh_20x20() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Refresh_20x20", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property refresh_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("refresh_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property refresh25x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("refresh25x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property refreshing() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("refreshing", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property refreshing_white() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("refreshing_white", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Register_25x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Register_25x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Register_now_107x30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Register_now_107x30", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Register_now_Corp107x30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Register_now_Corp107x30", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Registernow129x30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Registernow129x30", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property RescuData_logo() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("RescuData_logo", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Return_payment30x33() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Return_payment30x33", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Right() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Right", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property right_cut_BuyNow142x28() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("right_cut_BuyNow142x28", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property right_cut_BuyNow142x40() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("right_cut_BuyNow142x40", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property round_orange() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("round_orange", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property roundgreycross18x19() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("roundgreycross18x19", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property royal_blue_BuyNow142x40() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("royal_blue_BuyNow142x40", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property royal_blue_BuyNow150x42() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("royal_blue_BuyNow150x42", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Scam_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Scam_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property scan() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("scan", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Scan_blue() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Scan_blue", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Scan_blue_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Scan_blue_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property scan_bt() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("scan_bt", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property scan_bt_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("scan_bt_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Scan_create_blue() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Scan_create_blue", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Scan_Create_LiteBLue() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Scan_Create_LiteBLue", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property scan_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("scan_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Scan_orange() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Scan_orange", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Scan_orange_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Scan_orange_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Scan91x30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Scan91x30", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Scan94x30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Scan94x30", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property scana101x30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("scana101x30", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property scandrive_step_2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("scandrive_step_2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Scans_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Scans_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property screensort1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("screensort1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property screensort2() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("screensort2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property screensort3png() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("screensort3png", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property screensort4() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("screensort4", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property search_bt() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("search_bt", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property search_bt_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("search_bt_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property search_icon_blue_h18() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("search_icon_blue-h18", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property search_icon_h18() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("search_icon_h18", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property search_icon_h20() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("search_icon_h20", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Search80x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Search80x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Search91x26() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Search91x26", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Search91x27() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Search91x27", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Search91x30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Search91x30", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property setting_Blue_25x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("setting_Blue_25x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property share() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("share", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property share_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("share_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Sky_Activate115x30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Sky_Activate115x30", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property skyActive30x102() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("skyActive30x102", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property splase_screen() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("splase-screen", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Start_orange() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Start_orange", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property start35x130() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("start35x130", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property stop_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("stop_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property support() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("support", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property support_gray() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("support_gray", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Support_how() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Support_how", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property support30x33() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("support30x33", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property supportgrey76x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("supportgrey76x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property tenor() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tenor", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property tick() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("tick", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property twiter() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("twiter", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property twitter() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("twitter", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property txtbackground33x280() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("txtbackground33x280", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property txtbluebackground33x280() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("txtbluebackground33x280", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property updates() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("updates", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property user_guide() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("user_guide", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Vertical_GreyLine() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Vertical_GreyLine", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Vertical_Line_1px() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Vertical_Line_1px", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Vertical_Line_3px() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Vertical_Line_3px", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Vertical_Line5px() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Vertical_Line5px", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property Vertical_OrangeLine() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Vertical_OrangeLine", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property White_backgrounds() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("White_backgrounds", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property White_backgrounds1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("White_backgrounds1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property White_MenuList260x175() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("White_MenuList260x175", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property White_MenuList270x175() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("White_MenuList270x175", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property White_MenuList270x183() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("White_MenuList270x183", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property White_search_icon_h18() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("White_search_icon_h18", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property win_black225x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("win_black225x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property win_blue225x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("win_blue225x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property win_blueblack23x23() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("win_blueblack23x23", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property win_orange225x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("win_orange225x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property window25x27() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("window25x27", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property winorangeblack25x25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("winorangeblack25x25", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property word() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("word", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property world_wide_search() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("world_wide_search", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property wrongway() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("wrongway", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
End Class

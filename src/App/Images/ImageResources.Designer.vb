Option Strict On
Option Explicit On


Imports MfgControl.AdvancedHMI
Namespace Global.App.Images
'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module ImageResources

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(StringTable.GetString(0), GetType(ImageResources).Assembly)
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

    Friend ReadOnly Property BitmapResource01() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(68), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource02() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(74), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource03() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(82), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource04() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(94), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource05() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(124), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource06() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(142), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource07() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(158), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property About() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(172), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource08() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(186), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Connect() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(216), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource09() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(234), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Disable() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(254), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource10() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(272), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource11() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(296), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource12() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(322), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource13() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(348), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Enable() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(374), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource14() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(390), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource15() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(410), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(440), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Help() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(456), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource17() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(468), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource18() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(494), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource19() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(506), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource20() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(522), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource21() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(582), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Inverse() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(614), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Load() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(632), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource22() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(644), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource23() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(664), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(680), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(690), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource26() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(716), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource27() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(744), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource28() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(760), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource29() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(778), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(800), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource31() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(818), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(834), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource33() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(868), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource34() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(908), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource35() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(926), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource36() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(938), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource37() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(952), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource38() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(982), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Settings() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(1006), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource39() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(1026), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource40() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(1052), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource41() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(1070), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource42() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(1086), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property SR300P() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(1102), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource43() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(1118), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property BitmapResource44() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject(StringTable.GetString(1138), resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
    Friend ReadOnly Property PicRtu() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("PicRtu", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property A5100() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("A5100", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property ConnectButtonImage() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ConnectButtonImage", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property _4984_ProgramUserSystemuserprogramuseraddaccount_icon__1_() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("_4984_ProgramUserSystemuserprogramuseraddaccount_icon__1_", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
End Module
End Namespace

Option Strict On
Option Explicit On


Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("LorriLix.Resources", GetType(Resources).Assembly)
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

        '''<summary>
        '''  The calls list's traffic light for a call with a quarter or more of its SLA time left.
        '''</summary>
        Friend ReadOnly Property BALL_GREEN_() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("BALL_GREEN_", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  The calls list's traffic light for a call past its SLA time, or with no SLA hours.
        '''</summary>
        Friend ReadOnly Property BALL_RED_() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("BALL_RED_", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  The calls list's traffic light for a call with less than a quarter of its SLA time left.
        '''</summary>
        Friend ReadOnly Property BALL_YELLOW_() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("BALL_YELLOW_", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  The schema script; its first line carries the database version.
        '''</summary>
        Friend ReadOnly Property CreateDatabase() As String
            Get
                Return ResourceManager.GetString("CreateDatabase", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  The reassign menus' mark for an analyst who is logged on.
        '''</summary>
        Friend ReadOnly Property LED_Square_Green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED_Square_Green", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  The reassign menus' mark for an analyst who is not logged on.
        '''</summary>
        Friend ReadOnly Property LED_Square_Red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LED_Square_Red", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  The default Name=Value settings merged under settings.txt.
        '''</summary>
        Friend ReadOnly Property settings() As String
            Get
                Return ResourceManager.GetString("settings", resourceCulture)
            End Get
        End Property
    End Module
End Namespace

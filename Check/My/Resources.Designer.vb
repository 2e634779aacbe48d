Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Check.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  The print buttons' picture: a blank placeholder (the resource set holds no image, so this is Nothing).
        '''</summary>
        Friend ReadOnly Property PrintIcon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PrintIcon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  The search boxes' picture: a blank placeholder (the resource set holds no image, so this is Nothing).
        '''</summary>
        Friend ReadOnly Property Search_Pic() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Search_Pic", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("CheckPrint.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  The default CheckPrint.Data: an empty DSCheckPrint.
        '''</summary>
        Friend ReadOnly Property CheckPrint() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("CheckPrint", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  The cheque picture shown where a template has none: a blank placeholder. The resource holds the PNG file's bytes.
        '''</summary>
        Friend ReadOnly Property CheckTemp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CheckTemp", resourceCulture)
                Return New System.Drawing.Bitmap(New Global.System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property

        '''<summary>
        '''  The print button's arrow: a blank placeholder. The resource holds the PNG file's bytes.
        '''</summary>
        Friend ReadOnly Property DropDown() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DropDown", resourceCulture)
                Return New System.Drawing.Bitmap(New Global.System.IO.MemoryStream(CType(obj, Byte())))
            End Get
        End Property
    End Module
End Namespace

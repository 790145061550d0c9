Option Strict On
Option Explicit On


Namespace My.Resources

    'Strongly typed access to Resources.resx. The pictures are blank placeholders in src/Resources.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("strbctrl_8.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Folders_OS_Default_Metro_icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Folders_OS_Default_Metro_icon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sc_dancefloor_chrome() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sc_dancefloor_chrome", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sc_dancefloor_glass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sc_dancefloor_glass", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sc_dancefloor_plastic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sc_dancefloor_plastic", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sc_songid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sc_songid", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SC8_BI1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SC8_BI1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SC8_BI2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SC8_BI2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SC8_BI3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SC8_BI3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SC8_BI4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SC8_BI4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
